<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    Friend WithEvents Open As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFindPlayer As System.Windows.Forms.TextBox
    Friend WithEvents GeneralTeam_Box As System.Windows.Forms.ComboBox
    Friend WithEvents PlayerList As System.Windows.Forms.ListBox
    Friend WithEvents lblItem As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ID As System.Windows.Forms.Label
    Friend WithEvents Pos As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblTeamWork As System.Windows.Forms.Label
    Friend WithEvents lblKeeperSkill As System.Windows.Forms.Label
    Friend WithEvents lblTenacity As System.Windows.Forms.Label
    Friend WithEvents lblBallControl As System.Windows.Forms.Label
    Friend WithEvents lblJump As System.Windows.Forms.Label
    Friend WithEvents lblHeadAcc As System.Windows.Forms.Label
    Friend WithEvents lblSwerve As System.Windows.Forms.Label
    Friend WithEvents lblFreeKickAcc As System.Windows.Forms.Label
    Friend WithEvents lblKickingPwr As System.Windows.Forms.Label
    Friend WithEvents lblShotAcc As System.Windows.Forms.Label
    Friend WithEvents lblLongPassSpd As System.Windows.Forms.Label
    Friend WithEvents lblLongPassAcc As System.Windows.Forms.Label
    Friend WithEvents lblShortPassSpd As System.Windows.Forms.Label
    Friend WithEvents lblShortPassAcc As System.Windows.Forms.Label
    Friend WithEvents lblDribbleSpd As System.Windows.Forms.Label
    Friend WithEvents lblDribbleAcc As System.Windows.Forms.Label
    Friend WithEvents lblExplosive As System.Windows.Forms.Label
    Friend WithEvents lblRespons As System.Windows.Forms.Label
    Friend WithEvents lblTopSpeed As System.Windows.Forms.Label
    Friend WithEvents lblStamina As System.Windows.Forms.Label
    Friend WithEvents lblBodyBalance As System.Windows.Forms.Label
    Friend WithEvents lblDefence As System.Windows.Forms.Label
    Friend WithEvents lblAttack As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Open = New System.Windows.Forms.OpenFileDialog()
        Me.Save = New System.Windows.Forms.SaveFileDialog()
        Me.OpenTeam = New System.Windows.Forms.OpenFileDialog()
        Me.SaveTeam = New System.Windows.Forms.SaveFileDialog()
        Me.SaveUsePLList = New System.Windows.Forms.SaveFileDialog()
        Me.SaveUseTEAMList = New System.Windows.Forms.SaveFileDialog()
        Me.SaveUseTeam_Player = New System.Windows.Forms.SaveFileDialog()
        Me.tmrLoad = New System.Windows.Forms.Timer(Me.components)
        Me.MainProgress = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TeamLoad = New System.ComponentModel.BackgroundWorker()
        Me.StadiumWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.LeagueWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.League_StadiumWorker = New System.ComponentModel.BackgroundWorker()
        Me.DataWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TeamSave = New System.ComponentModel.BackgroundWorker()
        Me.BGWorkerSP = New System.ComponentModel.BackgroundWorker()
        Me.LoadWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.About = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutOFManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupporterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyFaceBookPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GALTETOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MODDINGWAYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Transfer1_Menu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddTo2nd_Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Remove_PL_FromTeam1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransferTo2nd_Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RemoveAllPlayers_FromTeam1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Refresh1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Transfer2_Menu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RemovePL_2_FromTeam2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddTo1st_Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransferTo1st_Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveAllPlayers_FromTeam2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Refresh2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblPlayerCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblTeamCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblDatapack = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PB = New System.Windows.Forms.ProgressBar()
        Me.lblLoadingInfo = New System.Windows.Forms.Label()
        Me.Proccessing = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtFindPlayer = New System.Windows.Forms.TextBox()
        Me.cmdSearch = New System.Windows.Forms.Button()
        Me.btn_SortPL = New System.Windows.Forms.CheckBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.GeneralTeam_Box = New System.Windows.Forms.ComboBox()
        Me.PlayerList = New System.Windows.Forms.ListBox()
        Me.lblItem = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ID = New System.Windows.Forms.Label()
        Me.PL_ID = New System.Windows.Forms.Label()
        Me.Pos = New System.Windows.Forms.Label()
        Me.lbl_Pos = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNationality = New System.Windows.Forms.TextBox()
        Me.NationCode = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblAttack = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblDefence = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblBodyBalance = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblStamina = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblTopSpeed = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblRespons = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblExplosive = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lblDribbleAcc = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lblDribbleSpd = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblShortPassAcc = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblShortPassSpd = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblLongPassAcc = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblLongPassSpd = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblShotAcc = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblKickingPwr = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblFreeKickAcc = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lblSwerve = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.lblHeadAcc = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblJump = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblBallControl = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblTenacity = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblKeeperSkill = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblTeamWork = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.lblPL_Boot = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.lblPl_Slots = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.lblPL_Foot = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.lblPL_Injury = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.lblPL_Age = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.CF_Pos = New System.Windows.Forms.PictureBox()
        Me.LWF_Pos = New System.Windows.Forms.PictureBox()
        Me.RWF_Pos = New System.Windows.Forms.PictureBox()
        Me.SS_Pos = New System.Windows.Forms.PictureBox()
        Me.AMF_Pos = New System.Windows.Forms.PictureBox()
        Me.LMF_Pos = New System.Windows.Forms.PictureBox()
        Me.RMF_Pos = New System.Windows.Forms.PictureBox()
        Me.CMF_Pos = New System.Windows.Forms.PictureBox()
        Me.DMF_Pos = New System.Windows.Forms.PictureBox()
        Me.LB_Pos = New System.Windows.Forms.PictureBox()
        Me.RB_Pos = New System.Windows.Forms.PictureBox()
        Me.CB_Pos = New System.Windows.Forms.PictureBox()
        Me.CWP_Pos = New System.Windows.Forms.PictureBox()
        Me.GK_Pos = New System.Windows.Forms.PictureBox()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.GK = New System.Windows.Forms.CheckBox()
        Me.CWP = New System.Windows.Forms.CheckBox()
        Me.CB = New System.Windows.Forms.CheckBox()
        Me.LB = New System.Windows.Forms.CheckBox()
        Me.RB = New System.Windows.Forms.CheckBox()
        Me.DMF = New System.Windows.Forms.CheckBox()
        Me.CMF = New System.Windows.Forms.CheckBox()
        Me.LMF = New System.Windows.Forms.CheckBox()
        Me.RMF = New System.Windows.Forms.CheckBox()
        Me.AMF = New System.Windows.Forms.CheckBox()
        Me.LWF = New System.Windows.Forms.CheckBox()
        Me.RWF = New System.Windows.Forms.CheckBox()
        Me.SS = New System.Windows.Forms.CheckBox()
        Me.CF = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lst_RegisterPos = New System.Windows.Forms.ComboBox()
        Me.Face_ID_bx = New System.Windows.Forms.ComboBox()
        Me.Hair_ID_bx = New System.Windows.Forms.ComboBox()
        Me.InjuryI = New System.Windows.Forms.ComboBox()
        Me.StrongerFootCmb = New System.Windows.Forms.ComboBox()
        Me.Age = New System.Windows.Forms.NumericUpDown()
        Me.PL_Boot_bx = New System.Windows.Forms.ComboBox()
        Me.Nationality = New System.Windows.Forms.ComboBox()
        Me.Dribble = New System.Windows.Forms.ComboBox()
        Me.Dropkick = New System.Windows.Forms.ComboBox()
        Me.Penalty = New System.Windows.Forms.ComboBox()
        Me.FreeKick = New System.Windows.Forms.ComboBox()
        Me.MarketP_bx = New System.Windows.Forms.ComboBox()
        Me.ComboRegPost_Temp = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.lst_PlayerID = New System.Windows.Forms.ListBox()
        Me.lstPlayer_Temp = New System.Windows.Forms.ListBox()
        Me.Search_temp = New System.Windows.Forms.ListBox()
        Me.Need_Find = New System.Windows.Forms.Label()
        Me.Player_Edit_Run = New System.Windows.Forms.Label()
        Me.lblIndexPL = New System.Windows.Forms.Label()
        Me.lblProcessKIND_Data = New System.Windows.Forms.Label()
        Me.lbl_CData = New System.Windows.Forms.Label()
        Me.PL_BootLists = New System.Windows.Forms.ListBox()
        Me.NationIdList = New System.Windows.Forms.ListBox()
        Me.IndexTmp_List = New System.Windows.Forms.ListBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.temp_pl_team = New System.Windows.Forms.ListBox()
        Me.txtTemp = New System.Windows.Forms.TextBox()
        Me.txtTemPING = New System.Windows.Forms.TextBox()
        Me.cfg_OK = New System.Windows.Forms.CheckBox()
        Me.TeamIDDataList = New System.Windows.Forms.ListBox()
        Me.TeamListSorted = New System.Windows.Forms.ListBox()
        Me.lst_TeamTemp = New System.Windows.Forms.ListBox()
        Me.Genral_IDList = New System.Windows.Forms.ListBox()
        Me.OffsetTransfer = New System.Windows.Forms.ListBox()
        Me.OffsetKit = New System.Windows.Forms.ListBox()
        Me.OffsetStrategy = New System.Windows.Forms.ListBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.TeamA_Box = New System.Windows.Forms.ComboBox()
        Me.lblSlot1 = New System.Windows.Forms.Label()
        Me.ListView_Team1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.EditData_Num1_Team1 = New System.Windows.Forms.TextBox()
        Me.btn_SubmitNum1 = New System.Windows.Forms.Button()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.TeamB_Box = New System.Windows.Forms.ComboBox()
        Me.lblSlot2 = New System.Windows.Forms.Label()
        Me.ListView_Team2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.EditData_Num2_Team2 = New System.Windows.Forms.TextBox()
        Me.btn_SubmitNum2 = New System.Windows.Forms.Button()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.ListTeam1 = New System.Windows.Forms.ListBox()
        Me.ListTeam2 = New System.Windows.Forms.ListBox()
        Me.Team_NumList1 = New System.Windows.Forms.ListBox()
        Me.Team_NumList2 = New System.Windows.Forms.ListBox()
        Me.lst_Team1Number = New System.Windows.Forms.ListBox()
        Me.lst_Team2Number = New System.Windows.Forms.ListBox()
        Me.Team1_IDList = New System.Windows.Forms.ListBox()
        Me.Team2_IDList = New System.Windows.Forms.ListBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.TeamTreeView = New System.Windows.Forms.TreeView()
        Me.btn_RefreshTree = New System.Windows.Forms.Button()
        Me.btn_LeagueStructureEdit = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ListView_LineUp = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.btn_Lineup_Up = New System.Windows.Forms.Button()
        Me.btn_Lineup_Down = New System.Windows.Forms.Button()
        Me.TeamLineUp = New System.Windows.Forms.ListBox()
        Me.TeamLineUp_NumBox = New System.Windows.Forms.ListBox()
        Me.LineUp_IdList = New System.Windows.Forms.ListBox()
        Me.TeamLineUpPos = New System.Windows.Forms.ListBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtTeamFind = New System.Windows.Forms.TextBox()
        Me.Chk_DirectTeamSearch = New System.Windows.Forms.CheckBox()
        Me.cmdSearchTeam = New System.Windows.Forms.Button()
        Me.TeamList = New System.Windows.Forms.ListBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTeamIndex = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTeamIdHexCode = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtTeamIdDecimal = New System.Windows.Forms.TextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.cmd_ExportTeamSetting = New System.Windows.Forms.Button()
        Me.cmd_ImportPLSetting = New System.Windows.Forms.Button()
        Me.cmdApplyTeam = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtAllTeamName = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtShortName = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtEnglish = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtFrench = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtGerman = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtItalian = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSpanish = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtJapanese = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtKorean = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtChinese = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtEnUsa = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtPolish = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtPortoguse = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtSpanMexico = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtRussian = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtGreek = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtSwedish = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtDutch = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtPortugBrazil = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtTurkish = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.UN_1 = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.UN_2 = New System.Windows.Forms.TextBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.Team_Y_Strategy = New System.Windows.Forms.ComboBox()
        Me.Team_X_Strategy = New System.Windows.Forms.ComboBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Team_B_Strategy = New System.Windows.Forms.ComboBox()
        Me.Team_A_Strategy = New System.Windows.Forms.ComboBox()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.CB_Over_Strategy = New System.Windows.Forms.ComboBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Captian_Box = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.LongFK = New System.Windows.Forms.ComboBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.ShortFK = New System.Windows.Forms.ComboBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.FK2 = New System.Windows.Forms.ComboBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.LeftCK = New System.Windows.Forms.ComboBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.RightCK = New System.Windows.Forms.ComboBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.PKTaker = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.PL_Join1 = New System.Windows.Forms.ComboBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.PL_Join2 = New System.Windows.Forms.ComboBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.PL_Join3 = New System.Windows.Forms.ComboBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.KitTextureID = New System.Windows.Forms.ComboBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.KitIDList = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Refresh_Face_HairBox = New System.Windows.Forms.Button()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FaceID_Temp_Manager = New System.Windows.Forms.ListBox()
        Me.HairID_Temp_Manager = New System.Windows.Forms.ListBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.GK_KitStyle_cmb = New System.Windows.Forms.ComboBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.GK_KitModel_Numer = New System.Windows.Forms.NumericUpDown()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GK_Name_OnOff = New System.Windows.Forms.CheckBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.GK_NameY = New System.Windows.Forms.NumericUpDown()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.GK_NameS = New System.Windows.Forms.NumericUpDown()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.GK_NameC = New System.Windows.Forms.NumericUpDown()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.GK_BackNumberY = New System.Windows.Forms.NumericUpDown()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GK_BackNumberS = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.GK_FrontNumber_OnOff = New System.Windows.Forms.CheckBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.GK_FrontNumberX = New System.Windows.Forms.NumericUpDown()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.GK_FrontNumberY = New System.Windows.Forms.NumericUpDown()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.GK_FrontNumberS = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.GK_ShorNum_Side = New System.Windows.Forms.ComboBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.GK_ShorNumX = New System.Windows.Forms.NumericUpDown()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.GK_ShorNumY = New System.Windows.Forms.NumericUpDown()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.GK_ShorNumS = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.PL1_KitStyle_cmb = New System.Windows.Forms.ComboBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.PL1_KitModel_Numer = New System.Windows.Forms.NumericUpDown()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.PL1_Name_OnOff = New System.Windows.Forms.CheckBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.PL1_NameY = New System.Windows.Forms.NumericUpDown()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.PL1_NameS = New System.Windows.Forms.NumericUpDown()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.PL1_NameC = New System.Windows.Forms.NumericUpDown()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.PL1_BackNumberY = New System.Windows.Forms.NumericUpDown()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.PL1_BackNumberS = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.PL1_FrontNumber_OnOff = New System.Windows.Forms.CheckBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.PL1_FrontNumberX = New System.Windows.Forms.NumericUpDown()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.PL1_FrontNumberY = New System.Windows.Forms.NumericUpDown()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.PL1_FrontNumberS = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.PL1_ShorNum_Side = New System.Windows.Forms.ComboBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.PL1_ShorNumX = New System.Windows.Forms.NumericUpDown()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.PL1_ShorNumY = New System.Windows.Forms.NumericUpDown()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.PL1_ShorNumS = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.PL2_KitStyle_cmb = New System.Windows.Forms.ComboBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.PL2_KitModel_Numer = New System.Windows.Forms.NumericUpDown()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.PL2_Name_OnOff = New System.Windows.Forms.CheckBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.PL2_NameY = New System.Windows.Forms.NumericUpDown()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.PL2_NameS = New System.Windows.Forms.NumericUpDown()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.PL2_NameC = New System.Windows.Forms.NumericUpDown()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.PL2_BackNumberY = New System.Windows.Forms.NumericUpDown()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.PL2_BackNumberS = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.PL2_FrontNumber_OnOff = New System.Windows.Forms.CheckBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.PL2_FrontNumberX = New System.Windows.Forms.NumericUpDown()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.PL2_FrontNumberY = New System.Windows.Forms.NumericUpDown()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.PL2_FrontNumberS = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.PL2_ShorNum_Side = New System.Windows.Forms.ComboBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.PL2_ShorNumX = New System.Windows.Forms.NumericUpDown()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.PL2_ShorNumY = New System.Windows.Forms.NumericUpDown()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.PL2_ShorNumS = New System.Windows.Forms.NumericUpDown()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.FuncLanguageTeam = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.FuncKindTeam = New System.Windows.Forms.ComboBox()
        Me.cmdApplyTeamNameFunc = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.StylePlayerNameFunc = New System.Windows.Forms.ComboBox()
        Me.cmdApplyPlayerNameFunc = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Attack = New System.Windows.Forms.NumericUpDown()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Defence = New System.Windows.Forms.NumericUpDown()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.BodyBalance = New System.Windows.Forms.NumericUpDown()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Stamina = New System.Windows.Forms.NumericUpDown()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.TopSpeed = New System.Windows.Forms.NumericUpDown()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Responsiveness = New System.Windows.Forms.NumericUpDown()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.ExplosivePower = New System.Windows.Forms.NumericUpDown()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.DribbleAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.DribbleSpeed = New System.Windows.Forms.NumericUpDown()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.ShortPassAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.ShortPassSpeed = New System.Windows.Forms.NumericUpDown()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.LongPassAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.LongPassSpeed = New System.Windows.Forms.NumericUpDown()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.ShotAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.KickingPower = New System.Windows.Forms.NumericUpDown()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.FreeKickAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Swerve = New System.Windows.Forms.NumericUpDown()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.HeaderAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Jump = New System.Windows.Forms.NumericUpDown()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.BallControl = New System.Windows.Forms.NumericUpDown()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Tenacity = New System.Windows.Forms.NumericUpDown()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.KepeerSkills = New System.Windows.Forms.NumericUpDown()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.TeamWork = New System.Windows.Forms.NumericUpDown()
        Me.cmd_ApplyAllAbility = New System.Windows.Forms.Button()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.PL_Age = New System.Windows.Forms.NumericUpDown()
        Me.cmd_ApplayAllAge = New System.Windows.Forms.Button()
        Me.datapackVersion = New System.Windows.Forms.ComboBox()
        Me.btn_SubmitOfVersionChange = New System.Windows.Forms.Button()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.btn_CreatePLList = New System.Windows.Forms.Button()
        Me.GroupBox42 = New System.Windows.Forms.GroupBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.btn_CreateTeamList = New System.Windows.Forms.Button()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Team_PLUS_PL_USE = New System.Windows.Forms.ComboBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.btn_CreateTeam_PLList = New System.Windows.Forms.Button()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.Rbtn_JustS = New System.Windows.Forms.RadioButton()
        Me.Rbtn_JustP = New System.Windows.Forms.RadioButton()
        Me.Rbtn_Both = New System.Windows.Forms.RadioButton()
        Me.P = New System.Windows.Forms.GroupBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.P01 = New System.Windows.Forms.CheckBox()
        Me.P02 = New System.Windows.Forms.CheckBox()
        Me.P03 = New System.Windows.Forms.CheckBox()
        Me.P04 = New System.Windows.Forms.CheckBox()
        Me.P05 = New System.Windows.Forms.CheckBox()
        Me.P06 = New System.Windows.Forms.CheckBox()
        Me.P07 = New System.Windows.Forms.CheckBox()
        Me.P08 = New System.Windows.Forms.CheckBox()
        Me.P09 = New System.Windows.Forms.CheckBox()
        Me.P10 = New System.Windows.Forms.CheckBox()
        Me.P11 = New System.Windows.Forms.CheckBox()
        Me.P12 = New System.Windows.Forms.CheckBox()
        Me.P13 = New System.Windows.Forms.CheckBox()
        Me.P14 = New System.Windows.Forms.CheckBox()
        Me.P15 = New System.Windows.Forms.CheckBox()
        Me.P16 = New System.Windows.Forms.CheckBox()
        Me.P17 = New System.Windows.Forms.CheckBox()
        Me.P18 = New System.Windows.Forms.CheckBox()
        Me.P19 = New System.Windows.Forms.CheckBox()
        Me.lblBtn_SelectAllP = New System.Windows.Forms.LinkLabel()
        Me.S = New System.Windows.Forms.GroupBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.S01 = New System.Windows.Forms.CheckBox()
        Me.S02 = New System.Windows.Forms.CheckBox()
        Me.S03 = New System.Windows.Forms.CheckBox()
        Me.S04 = New System.Windows.Forms.CheckBox()
        Me.S05 = New System.Windows.Forms.CheckBox()
        Me.S06 = New System.Windows.Forms.CheckBox()
        Me.S07 = New System.Windows.Forms.CheckBox()
        Me.S08 = New System.Windows.Forms.CheckBox()
        Me.S09 = New System.Windows.Forms.CheckBox()
        Me.S10 = New System.Windows.Forms.CheckBox()
        Me.S11 = New System.Windows.Forms.CheckBox()
        Me.S12 = New System.Windows.Forms.CheckBox()
        Me.S13 = New System.Windows.Forms.CheckBox()
        Me.S14 = New System.Windows.Forms.CheckBox()
        Me.S15 = New System.Windows.Forms.CheckBox()
        Me.S16 = New System.Windows.Forms.CheckBox()
        Me.S17 = New System.Windows.Forms.CheckBox()
        Me.S18 = New System.Windows.Forms.CheckBox()
        Me.S19 = New System.Windows.Forms.CheckBox()
        Me.S20 = New System.Windows.Forms.CheckBox()
        Me.S21 = New System.Windows.Forms.CheckBox()
        Me.S22 = New System.Windows.Forms.CheckBox()
        Me.S23 = New System.Windows.Forms.CheckBox()
        Me.lblBtn_SelectAllS = New System.Windows.Forms.LinkLabel()
        Me.btn_ApplySP = New System.Windows.Forms.Button()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.txtLogBox = New System.Windows.Forms.RichTextBox()
        Me.lblBtn_ClearLogBox = New System.Windows.Forms.LinkLabel()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.LeagueList = New System.Windows.Forms.ListBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.txtIDLeagues = New System.Windows.Forms.TextBox()
        Me.btn_ReloadLeagues = New System.Windows.Forms.Button()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.txtLeagueNameShw = New System.Windows.Forms.TextBox()
        Me.txtLeagueNameEdit = New System.Windows.Forms.TextBox()
        Me.cmdChangeLeagueNames = New System.Windows.Forms.Button()
        Me.cmd_LeaguesDefault = New System.Windows.Forms.Button()
        Me.StadiumLists = New System.Windows.Forms.ListBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.txtIDStadiums = New System.Windows.Forms.TextBox()
        Me.btn_ReloadStadiums = New System.Windows.Forms.Button()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.txtStadiumNameShw = New System.Windows.Forms.TextBox()
        Me.txtStadiumNameEdit = New System.Windows.Forms.TextBox()
        Me.cmdChangeStadiumName = New System.Windows.Forms.Button()
        Me.cmd_StadiumDefault = New System.Windows.Forms.Button()
        Me.cmd_AcceptLeagueStadium = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.Transfer1_Menu.SuspendLayout()
        Me.Transfer2_Menu.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.CF_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LWF_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RWF_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SS_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AMF_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LMF_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RMF_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMF_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DMF_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LB_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RB_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CB_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CWP_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GK_Pos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Age, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.GK_KitModel_Numer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GK_NameY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GK_NameS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GK_NameC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GK_BackNumberY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GK_BackNumberS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.GK_FrontNumberX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GK_FrontNumberY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GK_FrontNumberS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.GK_ShorNumX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GK_ShorNumY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GK_ShorNumS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.PL1_KitModel_Numer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL1_NameY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL1_NameS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL1_NameC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL1_BackNumberY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL1_BackNumberS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.PL1_FrontNumberX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL1_FrontNumberY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL1_FrontNumberS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.PL1_ShorNumX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL1_ShorNumY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL1_ShorNumS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        CType(Me.PL2_KitModel_Numer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL2_NameY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL2_NameS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL2_NameC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL2_BackNumberY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL2_BackNumberS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        CType(Me.PL2_FrontNumberX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL2_FrontNumberY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL2_FrontNumberS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.PL2_ShorNumX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL2_ShorNumY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL2_ShorNumS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.Attack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Defence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BodyBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stamina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Responsiveness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExplosivePower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DribbleAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DribbleSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShortPassAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShortPassSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongPassAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongPassSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShotAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KickingPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FreeKickAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Swerve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jump, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BallControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tenacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KepeerSkills, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeamWork, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        CType(Me.PL_Age, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.P.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.S.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.SuspendLayout()
        '
        'Open
        '
        Me.Open.Filter = "Option File|*.*"
        '
        'Save
        '
        Me.Save.Filter = "Option File|*.*"
        '
        'OpenTeam
        '
        Me.OpenTeam.Filter = "Team Data|*.txt|All Files|*.*"
        '
        'SaveTeam
        '
        Me.SaveTeam.Filter = "Team Data|*.txt|All Files|*.*"
        '
        'SaveUsePLList
        '
        Me.SaveUsePLList.Filter = "Text File|*.txt"
        '
        'SaveUseTEAMList
        '
        Me.SaveUseTEAMList.Filter = "Text File|*.txt"
        '
        'SaveUseTeam_Player
        '
        Me.SaveUseTeam_Player.Filter = "Text File|*.txt"
        '
        'tmrLoad
        '
        Me.tmrLoad.Interval = 20
        '
        'MainProgress
        '
        Me.MainProgress.Interval = 20
        '
        'LoadWorker1
        '
        Me.LoadWorker1.WorkerReportsProgress = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = System.Drawing.SystemIcons.Application
        Me.NotifyIcon1.Text = "OF Manager 12"
        Me.NotifyIcon1.Visible = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.About})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1000, 24)
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem1, Me.SaveToolStripMenuItem, Me.ReloadToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Text = "Open ..."
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.Text = "Save"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Text = "Save As ..."
        '
        'ReloadToolStripMenuItem
        '
        Me.ReloadToolStripMenuItem.Name = "ReloadToolStripMenuItem"
        Me.ReloadToolStripMenuItem.Text = "Reload"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'About
        '
        Me.About.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutOFManagerToolStripMenuItem, Me.SupporterToolStripMenuItem})
        Me.About.Name = "About"
        Me.About.Text = "About"
        '
        'AboutOFManagerToolStripMenuItem
        '
        Me.AboutOFManagerToolStripMenuItem.Name = "AboutOFManagerToolStripMenuItem"
        Me.AboutOFManagerToolStripMenuItem.Text = "About OF Manager 12"
        '
        'SupporterToolStripMenuItem
        '
        Me.SupporterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyFaceBookPageToolStripMenuItem, Me.GALTETOToolStripMenuItem, Me.MODDINGWAYToolStripMenuItem})
        Me.SupporterToolStripMenuItem.Name = "SupporterToolStripMenuItem"
        Me.SupporterToolStripMenuItem.Text = "Supporters"
        '
        'MyFaceBookPageToolStripMenuItem
        '
        Me.MyFaceBookPageToolStripMenuItem.Name = "MyFaceBookPageToolStripMenuItem"
        Me.MyFaceBookPageToolStripMenuItem.Text = "Fans Page"
        '
        'GALTETOToolStripMenuItem
        '
        Me.GALTETOToolStripMenuItem.Name = "GALTETOToolStripMenuItem"
        Me.GALTETOToolStripMenuItem.Text = "Galteto"
        '
        'MODDINGWAYToolStripMenuItem
        '
        Me.MODDINGWAYToolStripMenuItem.Name = "MODDINGWAYToolStripMenuItem"
        Me.MODDINGWAYToolStripMenuItem.Text = "Modding Way"
        '
        'Transfer1_Menu
        '
        Me.Transfer1_Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddTo2nd_Menu, Me.Remove_PL_FromTeam1, Me.TransferTo2nd_Menu, Me.ToolStripSeparator2, Me.RemoveAllPlayers_FromTeam1, Me.ToolStripSeparator3, Me.Refresh1})
        Me.Transfer1_Menu.Name = "Transfer1_Menu"
        Me.Transfer1_Menu.Size = New System.Drawing.Size(200, 126)
        '
        'AddTo2nd_Menu
        '
        Me.AddTo2nd_Menu.Name = "AddTo2nd_Menu"
        Me.AddTo2nd_Menu.Text = "Add To 2nd Team"
        '
        'Remove_PL_FromTeam1
        '
        Me.Remove_PL_FromTeam1.Name = "Remove_PL_FromTeam1"
        Me.Remove_PL_FromTeam1.Text = "Remove Player"
        '
        'TransferTo2nd_Menu
        '
        Me.TransferTo2nd_Menu.Name = "TransferTo2nd_Menu"
        Me.TransferTo2nd_Menu.Text = "Transfer To 2nd Team"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'RemoveAllPlayers_FromTeam1
        '
        Me.RemoveAllPlayers_FromTeam1.Name = "RemoveAllPlayers_FromTeam1"
        Me.RemoveAllPlayers_FromTeam1.Text = "Remove All Players"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'Refresh1
        '
        Me.Refresh1.Name = "Refresh1"
        Me.Refresh1.Text = "Refresh"
        '
        'Transfer2_Menu
        '
        Me.Transfer2_Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemovePL_2_FromTeam2, Me.ToolStripSeparator5, Me.AddTo1st_Menu, Me.TransferTo1st_Menu, Me.RemoveAllPlayers_FromTeam2, Me.ToolStripSeparator4, Me.Refresh2})
        Me.Transfer2_Menu.Name = "Transfer2_Menu"
        Me.Transfer2_Menu.Size = New System.Drawing.Size(200, 126)
        '
        'RemovePL_2_FromTeam2
        '
        Me.RemovePL_2_FromTeam2.Name = "RemovePL_2_FromTeam2"
        Me.RemovePL_2_FromTeam2.Text = "Remove Player"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'AddTo1st_Menu
        '
        Me.AddTo1st_Menu.Name = "AddTo1st_Menu"
        Me.AddTo1st_Menu.Text = "Add To 1st Team"
        '
        'TransferTo1st_Menu
        '
        Me.TransferTo1st_Menu.Name = "TransferTo1st_Menu"
        Me.TransferTo1st_Menu.Text = "Transfer To 1st Team"
        '
        'RemoveAllPlayers_FromTeam2
        '
        Me.RemoveAllPlayers_FromTeam2.Name = "RemoveAllPlayers_FromTeam2"
        Me.RemoveAllPlayers_FromTeam2.Text = "Remove All Players"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'Refresh2
        '
        Me.Refresh2.Name = "Refresh2"
        Me.Refresh2.Text = "Refresh"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblPlayerCount, Me.lblTeamCount, Me.ToolStripStatusLabel2, Me.lblDatapack, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 638)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1000, 22)
        '
        'lblPlayerCount
        '
        Me.lblPlayerCount.Name = "lblPlayerCount"
        Me.lblPlayerCount.Text = "0 - Player Loaded &"
        '
        'lblTeamCount
        '
        Me.lblTeamCount.Name = "lblTeamCount"
        Me.lblTeamCount.Text = "0 - Team Loaded"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Text = "|"
        '
        'lblDatapack
        '
        Me.lblDatapack.Name = "lblDatapack"
        Me.lblDatapack.Text = "OF Version Is : -"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Text = "|"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.IsLink = True
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "Fans Page"
        '
        'PB
        '
        Me.PB.Location = New System.Drawing.Point(8, 614)
        Me.PB.Maximum = 50
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(600, 16)
        Me.PB.TabIndex = 0
        '
        'lblLoadingInfo
        '
        Me.lblLoadingInfo.AutoSize = True
        Me.lblLoadingInfo.Location = New System.Drawing.Point(615, 615)
        Me.lblLoadingInfo.Name = "lblLoadingInfo"
        Me.lblLoadingInfo.TabIndex = 1
        Me.lblLoadingInfo.Text = ""
        Me.lblLoadingInfo.Visible = False
        '
        'Proccessing
        '
        Me.Proccessing.AutoSize = True
        Me.Proccessing.Location = New System.Drawing.Point(800, 615)
        Me.Proccessing.Name = "Proccessing"
        Me.Proccessing.TabIndex = 2
        Me.Proccessing.Text = "Proccessing ..."
        Me.Proccessing.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Enabled = False
        Me.TabControl1.Location = New System.Drawing.Point(0, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1000, 582)
        Me.TabControl1.TabIndex = 3
        InitializePlayersTab()
        InitializeTransferAndTeamTabs()
        InitializeKitsTab()
        InitializeToolsTab()
        InitializeLeaguesAndStadiumsTab()
        InitializeFormLayout()

    End Sub

End Class
