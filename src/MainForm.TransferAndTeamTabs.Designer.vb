Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents PL2_ShorNumX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents PL2_ShorNumY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents PL2_ShorNumS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents PL2_ShorNum_Side As System.Windows.Forms.ComboBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents PL2_FrontNumberX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents PL2_FrontNumberY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents PL2_FrontNumberS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents PL2_FrontNumber_OnOff As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents PL2_BackNumberS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents PL2_BackNumberY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents PL2_NameC As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents PL2_NameS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents PL2_NameY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents PL2_Name_OnOff As System.Windows.Forms.CheckBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents PL2_KitModel_Numer As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents PL2_KitStyle_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents PL1_ShorNumX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents PL1_ShorNumY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents PL1_ShorNumS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents PL1_ShorNum_Side As System.Windows.Forms.ComboBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents PL1_FrontNumberX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents PL1_FrontNumberY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents PL1_FrontNumberS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents PL1_FrontNumber_OnOff As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents PL1_BackNumberS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents PL1_BackNumberY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents PL1_NameC As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents PL1_NameS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents PL1_NameY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents PL1_Name_OnOff As System.Windows.Forms.CheckBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents PL1_KitModel_Numer As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents PL1_KitStyle_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents cmd_AcceptLeagueStadium As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BallControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Tenacity As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents KepeerSkills As System.Windows.Forms.NumericUpDown


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTransferAndTeamTabs()
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel12)
        Me.TabPage2.Controls.Add(Me.Panel13)
        Me.TabPage2.Controls.Add(Me.GroupBox44)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(992, 556)
        Me.TabPage2.Text = "Transfer"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.TeamA_Box)
        Me.Panel12.Controls.Add(Me.lblSlot1)
        Me.Panel12.Controls.Add(Me.ListView_Team1)
        Me.Panel12.Controls.Add(Me.GroupBox35)
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(6, 6)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(484, 540)
        Me.Panel12.TabIndex = 0
        '
        'TeamA_Box
        '
        Me.TeamA_Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeamA_Box.FormattingEnabled = True
        Me.TeamA_Box.Location = New System.Drawing.Point(6, 6)
        Me.TeamA_Box.Name = "TeamA_Box"
        Me.TeamA_Box.Size = New System.Drawing.Size(300, 21)
        Me.TeamA_Box.TabIndex = 0
        '
        'lblSlot1
        '
        Me.lblSlot1.AutoSize = True
        Me.lblSlot1.Location = New System.Drawing.Point(315, 9)
        Me.lblSlot1.Name = "lblSlot1"
        Me.lblSlot1.TabIndex = 1
        Me.lblSlot1.Text = "32 - Free Slot"
        '
        'ListView_Team1
        '
        Me.ListView_Team1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8})
        Me.ListView_Team1.ContextMenuStrip = Me.Transfer1_Menu
        Me.ListView_Team1.FullRowSelect = True
        Me.ListView_Team1.Location = New System.Drawing.Point(6, 33)
        Me.ListView_Team1.MultiSelect = False
        Me.ListView_Team1.Name = "ListView_Team1"
        Me.ListView_Team1.Size = New System.Drawing.Size(470, 440)
        Me.ListView_Team1.TabIndex = 2
        Me.ListView_Team1.UseCompatibleStateImageBehavior = False
        Me.ListView_Team1.View = System.Windows.Forms.View.Details
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label142)
        Me.GroupBox35.Controls.Add(Me.EditData_Num1_Team1)
        Me.GroupBox35.Controls.Add(Me.btn_SubmitNum1)
        Me.GroupBox35.Location = New System.Drawing.Point(6, 478)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(470, 55)
        Me.GroupBox35.TabIndex = 3
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Shirt Number"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(10, 24)
        Me.Label142.Name = "Label142"
        Me.Label142.TabIndex = 0
        Me.Label142.Text = "Number :"
        '
        'EditData_Num1_Team1
        '
        Me.EditData_Num1_Team1.Location = New System.Drawing.Point(70, 21)
        Me.EditData_Num1_Team1.Name = "EditData_Num1_Team1"
        Me.EditData_Num1_Team1.Size = New System.Drawing.Size(60, 20)
        Me.EditData_Num1_Team1.TabIndex = 1
        '
        'btn_SubmitNum1
        '
        Me.btn_SubmitNum1.Location = New System.Drawing.Point(140, 19)
        Me.btn_SubmitNum1.Name = "btn_SubmitNum1"
        Me.btn_SubmitNum1.Size = New System.Drawing.Size(75, 23)
        Me.btn_SubmitNum1.TabIndex = 2
        Me.btn_SubmitNum1.Text = "Submit"
        Me.btn_SubmitNum1.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.TeamB_Box)
        Me.Panel13.Controls.Add(Me.lblSlot2)
        Me.Panel13.Controls.Add(Me.ListView_Team2)
        Me.Panel13.Controls.Add(Me.GroupBox31)
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(496, 6)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(484, 540)
        Me.Panel13.TabIndex = 1
        '
        'TeamB_Box
        '
        Me.TeamB_Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeamB_Box.FormattingEnabled = True
        Me.TeamB_Box.Location = New System.Drawing.Point(6, 6)
        Me.TeamB_Box.Name = "TeamB_Box"
        Me.TeamB_Box.Size = New System.Drawing.Size(300, 21)
        Me.TeamB_Box.TabIndex = 0
        '
        'lblSlot2
        '
        Me.lblSlot2.AutoSize = True
        Me.lblSlot2.Location = New System.Drawing.Point(315, 9)
        Me.lblSlot2.Name = "lblSlot2"
        Me.lblSlot2.TabIndex = 1
        Me.lblSlot2.Text = "32 - Free Slot"
        '
        'ListView_Team2
        '
        Me.ListView_Team2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.ColumnHeader10})
        Me.ListView_Team2.ContextMenuStrip = Me.Transfer2_Menu
        Me.ListView_Team2.FullRowSelect = True
        Me.ListView_Team2.Location = New System.Drawing.Point(6, 33)
        Me.ListView_Team2.MultiSelect = False
        Me.ListView_Team2.Name = "ListView_Team2"
        Me.ListView_Team2.Size = New System.Drawing.Size(470, 440)
        Me.ListView_Team2.TabIndex = 2
        Me.ListView_Team2.UseCompatibleStateImageBehavior = False
        Me.ListView_Team2.View = System.Windows.Forms.View.Details
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label139)
        Me.GroupBox31.Controls.Add(Me.EditData_Num2_Team2)
        Me.GroupBox31.Controls.Add(Me.btn_SubmitNum2)
        Me.GroupBox31.Location = New System.Drawing.Point(6, 478)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(470, 55)
        Me.GroupBox31.TabIndex = 3
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Shirt Number"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(10, 24)
        Me.Label139.Name = "Label139"
        Me.Label139.TabIndex = 0
        Me.Label139.Text = "Number :"
        '
        'EditData_Num2_Team2
        '
        Me.EditData_Num2_Team2.Location = New System.Drawing.Point(70, 21)
        Me.EditData_Num2_Team2.Name = "EditData_Num2_Team2"
        Me.EditData_Num2_Team2.Size = New System.Drawing.Size(60, 20)
        Me.EditData_Num2_Team2.TabIndex = 1
        '
        'btn_SubmitNum2
        '
        Me.btn_SubmitNum2.Location = New System.Drawing.Point(140, 19)
        Me.btn_SubmitNum2.Name = "btn_SubmitNum2"
        Me.btn_SubmitNum2.Size = New System.Drawing.Size(75, 23)
        Me.btn_SubmitNum2.TabIndex = 2
        Me.btn_SubmitNum2.Text = "Submit"
        Me.btn_SubmitNum2.UseVisualStyleBackColor = True
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.ListTeam1)
        Me.GroupBox44.Controls.Add(Me.ListTeam2)
        Me.GroupBox44.Controls.Add(Me.Team_NumList1)
        Me.GroupBox44.Controls.Add(Me.Team_NumList2)
        Me.GroupBox44.Controls.Add(Me.lst_Team1Number)
        Me.GroupBox44.Controls.Add(Me.lst_Team2Number)
        Me.GroupBox44.Controls.Add(Me.Team1_IDList)
        Me.GroupBox44.Controls.Add(Me.Team2_IDList)
        Me.GroupBox44.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(300, 120)
        Me.GroupBox44.TabIndex = 2
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Rosters"
        Me.GroupBox44.Visible = False
        '
        'ListTeam1
        '
        Me.ListTeam1.ContextMenuStrip = Me.Transfer1_Menu
        Me.ListTeam1.FormattingEnabled = True
        Me.ListTeam1.Location = New System.Drawing.Point(6, 19)
        Me.ListTeam1.Name = "ListTeam1"
        Me.ListTeam1.Size = New System.Drawing.Size(60, 95)
        Me.ListTeam1.TabIndex = 0
        Me.ListTeam1.Visible = False
        '
        'ListTeam2
        '
        Me.ListTeam2.ContextMenuStrip = Me.Transfer2_Menu
        Me.ListTeam2.FormattingEnabled = True
        Me.ListTeam2.Location = New System.Drawing.Point(70, 19)
        Me.ListTeam2.Name = "ListTeam2"
        Me.ListTeam2.Size = New System.Drawing.Size(60, 95)
        Me.ListTeam2.TabIndex = 1
        Me.ListTeam2.Visible = False
        '
        'Team_NumList1
        '
        Me.Team_NumList1.FormattingEnabled = True
        Me.Team_NumList1.Location = New System.Drawing.Point(134, 19)
        Me.Team_NumList1.Name = "Team_NumList1"
        Me.Team_NumList1.Size = New System.Drawing.Size(45, 43)
        Me.Team_NumList1.TabIndex = 2
        Me.Team_NumList1.Visible = False
        '
        'Team_NumList2
        '
        Me.Team_NumList2.FormattingEnabled = True
        Me.Team_NumList2.Location = New System.Drawing.Point(184, 19)
        Me.Team_NumList2.Name = "Team_NumList2"
        Me.Team_NumList2.Size = New System.Drawing.Size(45, 43)
        Me.Team_NumList2.TabIndex = 3
        Me.Team_NumList2.Visible = False
        '
        'lst_Team1Number
        '
        Me.lst_Team1Number.FormattingEnabled = True
        Me.lst_Team1Number.Location = New System.Drawing.Point(234, 19)
        Me.lst_Team1Number.Name = "lst_Team1Number"
        Me.lst_Team1Number.Size = New System.Drawing.Size(45, 43)
        Me.lst_Team1Number.TabIndex = 4
        Me.lst_Team1Number.Visible = False
        '
        'lst_Team2Number
        '
        Me.lst_Team2Number.FormattingEnabled = True
        Me.lst_Team2Number.Location = New System.Drawing.Point(134, 67)
        Me.lst_Team2Number.Name = "lst_Team2Number"
        Me.lst_Team2Number.Size = New System.Drawing.Size(45, 43)
        Me.lst_Team2Number.TabIndex = 5
        Me.lst_Team2Number.Visible = False
        '
        'Team1_IDList
        '
        Me.Team1_IDList.FormattingEnabled = True
        Me.Team1_IDList.Location = New System.Drawing.Point(184, 67)
        Me.Team1_IDList.Name = "Team1_IDList"
        Me.Team1_IDList.Size = New System.Drawing.Size(45, 43)
        Me.Team1_IDList.TabIndex = 6
        Me.Team1_IDList.Visible = False
        '
        'Team2_IDList
        '
        Me.Team2_IDList.FormattingEnabled = True
        Me.Team2_IDList.Location = New System.Drawing.Point(234, 67)
        Me.Team2_IDList.Name = "Team2_IDList"
        Me.Team2_IDList.Size = New System.Drawing.Size(45, 43)
        Me.Team2_IDList.TabIndex = 7
        Me.Team2_IDList.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox40)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Controls.Add(Me.ComboBox2)
        Me.TabPage3.Controls.Add(Me.cmd_ExportTeamSetting)
        Me.TabPage3.Controls.Add(Me.cmd_ImportPLSetting)
        Me.TabPage3.Controls.Add(Me.cmdApplyTeam)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.txtEnglish)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.txtFrench)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.txtGerman)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.txtItalian)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.txtSpanish)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.txtJapanese)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.txtKorean)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.txtChinese)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.txtEnUsa)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.txtPolish)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.txtPortoguse)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.txtSpanMexico)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.txtRussian)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.txtGreek)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.txtSwedish)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.txtDutch)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.txtPortugBrazil)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.txtTurkish)
        Me.TabPage3.Controls.Add(Me.Label108)
        Me.TabPage3.Controls.Add(Me.UN_1)
        Me.TabPage3.Controls.Add(Me.Label110)
        Me.TabPage3.Controls.Add(Me.UN_2)
        Me.TabPage3.Controls.Add(Me.TabControl2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(992, 556)
        Me.TabPage3.Text = "Team"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.TeamTreeView)
        Me.GroupBox40.Controls.Add(Me.btn_RefreshTree)
        Me.GroupBox40.Controls.Add(Me.btn_LeagueStructureEdit)
        Me.GroupBox40.Controls.Add(Me.Button1)
        Me.GroupBox40.Controls.Add(Me.ListView_LineUp)
        Me.GroupBox40.Controls.Add(Me.btn_Lineup_Up)
        Me.GroupBox40.Controls.Add(Me.btn_Lineup_Down)
        Me.GroupBox40.Controls.Add(Me.TeamLineUp)
        Me.GroupBox40.Controls.Add(Me.TeamLineUp_NumBox)
        Me.GroupBox40.Controls.Add(Me.LineUp_IdList)
        Me.GroupBox40.Controls.Add(Me.TeamLineUpPos)
        Me.GroupBox40.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(330, 540)
        Me.GroupBox40.TabIndex = 0
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Teams"
        '
        'TeamTreeView
        '
        Me.TeamTreeView.HideSelection = False
        Me.TeamTreeView.Location = New System.Drawing.Point(6, 19)
        Me.TeamTreeView.Name = "TeamTreeView"
        Me.TeamTreeView.Size = New System.Drawing.Size(318, 240)
        Me.TeamTreeView.TabIndex = 0
        '
        'btn_RefreshTree
        '
        Me.btn_RefreshTree.Location = New System.Drawing.Point(6, 263)
        Me.btn_RefreshTree.Name = "btn_RefreshTree"
        Me.btn_RefreshTree.Size = New System.Drawing.Size(100, 23)
        Me.btn_RefreshTree.TabIndex = 1
        Me.btn_RefreshTree.Text = "Refresh Tree"
        Me.btn_RefreshTree.UseVisualStyleBackColor = True
        '
        'btn_LeagueStructureEdit
        '
        Me.btn_LeagueStructureEdit.Location = New System.Drawing.Point(110, 263)
        Me.btn_LeagueStructureEdit.Name = "btn_LeagueStructureEdit"
        Me.btn_LeagueStructureEdit.Size = New System.Drawing.Size(120, 23)
        Me.btn_LeagueStructureEdit.TabIndex = 2
        Me.btn_LeagueStructureEdit.Text = "League Structure"
        Me.btn_LeagueStructureEdit.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(234, 263)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Count IDs"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ListView_LineUp
        '
        Me.ListView_LineUp.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6})
        Me.ListView_LineUp.FullRowSelect = True
        Me.ListView_LineUp.Location = New System.Drawing.Point(6, 292)
        Me.ListView_LineUp.MultiSelect = False
        Me.ListView_LineUp.Name = "ListView_LineUp"
        Me.ListView_LineUp.Size = New System.Drawing.Size(270, 240)
        Me.ListView_LineUp.TabIndex = 4
        Me.ListView_LineUp.UseCompatibleStateImageBehavior = False
        Me.ListView_LineUp.View = System.Windows.Forms.View.Details
        '
        'btn_Lineup_Up
        '
        Me.btn_Lineup_Up.Location = New System.Drawing.Point(282, 292)
        Me.btn_Lineup_Up.Name = "btn_Lineup_Up"
        Me.btn_Lineup_Up.Size = New System.Drawing.Size(42, 40)
        Me.btn_Lineup_Up.TabIndex = 5
        Me.btn_Lineup_Up.Text = "Up"
        Me.btn_Lineup_Up.UseVisualStyleBackColor = True
        '
        'btn_Lineup_Down
        '
        Me.btn_Lineup_Down.Location = New System.Drawing.Point(282, 336)
        Me.btn_Lineup_Down.Name = "btn_Lineup_Down"
        Me.btn_Lineup_Down.Size = New System.Drawing.Size(42, 40)
        Me.btn_Lineup_Down.TabIndex = 6
        Me.btn_Lineup_Down.Text = "Down"
        Me.btn_Lineup_Down.UseVisualStyleBackColor = True
        '
        'TeamLineUp
        '
        Me.TeamLineUp.FormattingEnabled = True
        Me.TeamLineUp.Location = New System.Drawing.Point(6, 380)
        Me.TeamLineUp.Name = "TeamLineUp"
        Me.TeamLineUp.Size = New System.Drawing.Size(45, 43)
        Me.TeamLineUp.TabIndex = 7
        Me.TeamLineUp.Visible = False
        '
        'TeamLineUp_NumBox
        '
        Me.TeamLineUp_NumBox.FormattingEnabled = True
        Me.TeamLineUp_NumBox.Location = New System.Drawing.Point(56, 380)
        Me.TeamLineUp_NumBox.Name = "TeamLineUp_NumBox"
        Me.TeamLineUp_NumBox.Size = New System.Drawing.Size(45, 43)
        Me.TeamLineUp_NumBox.TabIndex = 8
        Me.TeamLineUp_NumBox.Visible = False
        '
        'LineUp_IdList
        '
        Me.LineUp_IdList.FormattingEnabled = True
        Me.LineUp_IdList.Location = New System.Drawing.Point(106, 380)
        Me.LineUp_IdList.Name = "LineUp_IdList"
        Me.LineUp_IdList.Size = New System.Drawing.Size(45, 43)
        Me.LineUp_IdList.TabIndex = 9
        Me.LineUp_IdList.Visible = False
        '
        'TeamLineUpPos
        '
        Me.TeamLineUpPos.FormattingEnabled = True
        Me.TeamLineUpPos.Location = New System.Drawing.Point(156, 380)
        Me.TeamLineUpPos.Name = "TeamLineUpPos"
        Me.TeamLineUpPos.Size = New System.Drawing.Size(45, 43)
        Me.TeamLineUpPos.TabIndex = 10
        Me.TeamLineUpPos.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtTeamFind)
        Me.GroupBox3.Controls.Add(Me.Chk_DirectTeamSearch)
        Me.GroupBox3.Controls.Add(Me.cmdSearchTeam)
        Me.GroupBox3.Controls.Add(Me.TeamList)
        Me.GroupBox3.Location = New System.Drawing.Point(342, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 230)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Team Search"
        '
        'txtTeamFind
        '
        Me.txtTeamFind.Location = New System.Drawing.Point(6, 19)
        Me.txtTeamFind.Name = "txtTeamFind"
        Me.txtTeamFind.Size = New System.Drawing.Size(188, 20)
        Me.txtTeamFind.TabIndex = 0
        '
        'Chk_DirectTeamSearch
        '
        Me.Chk_DirectTeamSearch.AutoSize = True
        Me.Chk_DirectTeamSearch.Location = New System.Drawing.Point(6, 47)
        Me.Chk_DirectTeamSearch.Name = "Chk_DirectTeamSearch"
        Me.Chk_DirectTeamSearch.TabIndex = 1
        Me.Chk_DirectTeamSearch.Text = "Whole Name"
        Me.Chk_DirectTeamSearch.UseVisualStyleBackColor = True
        '
        'cmdSearchTeam
        '
        Me.cmdSearchTeam.Location = New System.Drawing.Point(119, 43)
        Me.cmdSearchTeam.Name = "cmdSearchTeam"
        Me.cmdSearchTeam.Size = New System.Drawing.Size(75, 23)
        Me.cmdSearchTeam.TabIndex = 2
        Me.cmdSearchTeam.Text = "Search"
        Me.cmdSearchTeam.UseVisualStyleBackColor = True
        '
        'TeamList
        '
        Me.TeamList.FormattingEnabled = True
        Me.TeamList.Location = New System.Drawing.Point(6, 72)
        Me.TeamList.Name = "TeamList"
        Me.TeamList.Size = New System.Drawing.Size(188, 147)
        Me.TeamList.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.txtTeamIndex)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.txtTeamIdHexCode)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.txtTeamIdDecimal)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(342, 242)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 82)
        Me.Panel3.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Team Index :"
        '
        'txtTeamIndex
        '
        Me.txtTeamIndex.Location = New System.Drawing.Point(85, 5)
        Me.txtTeamIndex.Name = "txtTeamIndex"
        Me.txtTeamIndex.ReadOnly = True
        Me.txtTeamIndex.Size = New System.Drawing.Size(105, 20)
        Me.txtTeamIndex.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "ID (Hex) :"
        '
        'txtTeamIdHexCode
        '
        Me.txtTeamIdHexCode.Location = New System.Drawing.Point(85, 29)
        Me.txtTeamIdHexCode.Name = "txtTeamIdHexCode"
        Me.txtTeamIdHexCode.ReadOnly = True
        Me.txtTeamIdHexCode.Size = New System.Drawing.Size(105, 20)
        Me.txtTeamIdHexCode.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "ID :"
        '
        'txtTeamIdDecimal
        '
        Me.txtTeamIdDecimal.Location = New System.Drawing.Point(85, 53)
        Me.txtTeamIdDecimal.Name = "txtTeamIdDecimal"
        Me.txtTeamIdDecimal.ReadOnly = True
        Me.txtTeamIdDecimal.Size = New System.Drawing.Size(105, 20)
        Me.txtTeamIdDecimal.TabIndex = 5
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(342, 330)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox2.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.ComboBox2, "Teams in file order")
        '
        'cmd_ExportTeamSetting
        '
        Me.cmd_ExportTeamSetting.Location = New System.Drawing.Point(342, 360)
        Me.cmd_ExportTeamSetting.Name = "cmd_ExportTeamSetting"
        Me.cmd_ExportTeamSetting.Size = New System.Drawing.Size(97, 23)
        Me.cmd_ExportTeamSetting.TabIndex = 4
        Me.cmd_ExportTeamSetting.Text = "Export Team"
        Me.cmd_ExportTeamSetting.UseVisualStyleBackColor = True
        '
        'cmd_ImportPLSetting
        '
        Me.cmd_ImportPLSetting.Location = New System.Drawing.Point(445, 360)
        Me.cmd_ImportPLSetting.Name = "cmd_ImportPLSetting"
        Me.cmd_ImportPLSetting.Size = New System.Drawing.Size(97, 23)
        Me.cmd_ImportPLSetting.TabIndex = 5
        Me.cmd_ImportPLSetting.Text = "Import Team"
        Me.cmd_ImportPLSetting.UseVisualStyleBackColor = True
        '
        'cmdApplyTeam
        '
        Me.cmdApplyTeam.Location = New System.Drawing.Point(342, 389)
        Me.cmdApplyTeam.Name = "cmdApplyTeam"
        Me.cmdApplyTeam.Size = New System.Drawing.Size(200, 30)
        Me.cmdApplyTeam.TabIndex = 6
        Me.cmdApplyTeam.Text = "Apply"
        Me.cmdApplyTeam.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.txtAllTeamName)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.txtShortName)
        Me.GroupBox2.Location = New System.Drawing.Point(548, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(436, 48)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Names"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(6, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "All Names :"
        '
        'txtAllTeamName
        '
        Me.txtAllTeamName.Location = New System.Drawing.Point(75, 17)
        Me.txtAllTeamName.Name = "txtAllTeamName"
        Me.txtAllTeamName.Size = New System.Drawing.Size(200, 20)
        Me.txtAllTeamName.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(285, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "Short Name :"
        '
        'txtShortName
        '
        Me.txtShortName.Location = New System.Drawing.Point(360, 17)
        Me.txtShortName.MaxLength = 3
        Me.txtShortName.Name = "txtShortName"
        Me.txtShortName.Size = New System.Drawing.Size(70, 20)
        Me.txtShortName.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(548, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "English :"
        '
        'txtEnglish
        '
        Me.txtEnglish.Location = New System.Drawing.Point(672, 62)
        Me.txtEnglish.Name = "txtEnglish"
        Me.txtEnglish.Size = New System.Drawing.Size(92, 20)
        Me.txtEnglish.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(548, 87)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "French :"
        '
        'txtFrench
        '
        Me.txtFrench.Location = New System.Drawing.Point(672, 84)
        Me.txtFrench.Name = "txtFrench"
        Me.txtFrench.Size = New System.Drawing.Size(92, 20)
        Me.txtFrench.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(548, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "German :"
        '
        'txtGerman
        '
        Me.txtGerman.Location = New System.Drawing.Point(672, 106)
        Me.txtGerman.Name = "txtGerman"
        Me.txtGerman.Size = New System.Drawing.Size(92, 20)
        Me.txtGerman.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(548, 131)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Italian :"
        '
        'txtItalian
        '
        Me.txtItalian.Location = New System.Drawing.Point(672, 128)
        Me.txtItalian.Name = "txtItalian"
        Me.txtItalian.Size = New System.Drawing.Size(92, 20)
        Me.txtItalian.TabIndex = 15
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(548, 153)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Spanish :"
        '
        'txtSpanish
        '
        Me.txtSpanish.Location = New System.Drawing.Point(672, 150)
        Me.txtSpanish.Name = "txtSpanish"
        Me.txtSpanish.Size = New System.Drawing.Size(92, 20)
        Me.txtSpanish.TabIndex = 17
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(548, 175)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Japanese :"
        '
        'txtJapanese
        '
        Me.txtJapanese.Location = New System.Drawing.Point(672, 172)
        Me.txtJapanese.Name = "txtJapanese"
        Me.txtJapanese.Size = New System.Drawing.Size(92, 20)
        Me.txtJapanese.TabIndex = 19
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(548, 197)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "Korean :"
        '
        'txtKorean
        '
        Me.txtKorean.Location = New System.Drawing.Point(672, 194)
        Me.txtKorean.Name = "txtKorean"
        Me.txtKorean.Size = New System.Drawing.Size(92, 20)
        Me.txtKorean.TabIndex = 21
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(548, 219)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 22
        Me.Label32.Text = "Chinese :"
        '
        'txtChinese
        '
        Me.txtChinese.Location = New System.Drawing.Point(672, 216)
        Me.txtChinese.Name = "txtChinese"
        Me.txtChinese.Size = New System.Drawing.Size(92, 20)
        Me.txtChinese.TabIndex = 23
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(548, 241)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 24
        Me.Label33.Text = "English (USA) :"
        '
        'txtEnUsa
        '
        Me.txtEnUsa.Location = New System.Drawing.Point(672, 238)
        Me.txtEnUsa.Name = "txtEnUsa"
        Me.txtEnUsa.Size = New System.Drawing.Size(92, 20)
        Me.txtEnUsa.TabIndex = 25
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(548, 263)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 26
        Me.Label34.Text = "Polish :"
        '
        'txtPolish
        '
        Me.txtPolish.Location = New System.Drawing.Point(672, 260)
        Me.txtPolish.Name = "txtPolish"
        Me.txtPolish.Size = New System.Drawing.Size(92, 20)
        Me.txtPolish.TabIndex = 27
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(768, 65)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 28
        Me.Label35.Text = "Portoguese :"
        '
        'txtPortoguse
        '
        Me.txtPortoguse.Location = New System.Drawing.Point(892, 62)
        Me.txtPortoguse.Name = "txtPortoguse"
        Me.txtPortoguse.Size = New System.Drawing.Size(92, 20)
        Me.txtPortoguse.TabIndex = 29
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(768, 87)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 30
        Me.Label36.Text = "Spanish (Mex) :"
        '
        'txtSpanMexico
        '
        Me.txtSpanMexico.Location = New System.Drawing.Point(892, 84)
        Me.txtSpanMexico.Name = "txtSpanMexico"
        Me.txtSpanMexico.Size = New System.Drawing.Size(92, 20)
        Me.txtSpanMexico.TabIndex = 31
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(768, 109)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 32
        Me.Label37.Text = "Russian :"
        '
        'txtRussian
        '
        Me.txtRussian.Location = New System.Drawing.Point(892, 106)
        Me.txtRussian.Name = "txtRussian"
        Me.txtRussian.Size = New System.Drawing.Size(92, 20)
        Me.txtRussian.TabIndex = 33
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(768, 131)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 34
        Me.Label38.Text = "Greek :"
        '
        'txtGreek
        '
        Me.txtGreek.Location = New System.Drawing.Point(892, 128)
        Me.txtGreek.Name = "txtGreek"
        Me.txtGreek.Size = New System.Drawing.Size(92, 20)
        Me.txtGreek.TabIndex = 35
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(768, 153)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 36
        Me.Label39.Text = "Swedish :"
        '
        'txtSwedish
        '
        Me.txtSwedish.Location = New System.Drawing.Point(892, 150)
        Me.txtSwedish.Name = "txtSwedish"
        Me.txtSwedish.Size = New System.Drawing.Size(92, 20)
        Me.txtSwedish.TabIndex = 37
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(768, 175)
        Me.Label40.Name = "Label40"
        Me.Label40.TabIndex = 38
        Me.Label40.Text = "Dutch :"
        '
        'txtDutch
        '
        Me.txtDutch.Location = New System.Drawing.Point(892, 172)
        Me.txtDutch.Name = "txtDutch"
        Me.txtDutch.Size = New System.Drawing.Size(92, 20)
        Me.txtDutch.TabIndex = 39
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(768, 197)
        Me.Label43.Name = "Label43"
        Me.Label43.TabIndex = 40
        Me.Label43.Text = "Portuguese (Brazilian) :"
        '
        'txtPortugBrazil
        '
        Me.txtPortugBrazil.Location = New System.Drawing.Point(892, 194)
        Me.txtPortugBrazil.Name = "txtPortugBrazil"
        Me.txtPortugBrazil.Size = New System.Drawing.Size(92, 20)
        Me.txtPortugBrazil.TabIndex = 41
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(768, 219)
        Me.Label44.Name = "Label44"
        Me.Label44.TabIndex = 42
        Me.Label44.Text = "Turkish :"
        '
        'txtTurkish
        '
        Me.txtTurkish.Location = New System.Drawing.Point(892, 216)
        Me.txtTurkish.Name = "txtTurkish"
        Me.txtTurkish.Size = New System.Drawing.Size(92, 20)
        Me.txtTurkish.TabIndex = 43
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(768, 241)
        Me.Label108.Name = "Label108"
        Me.Label108.TabIndex = 44
        Me.Label108.Text = "Unnamed_1 :"
        '
        'UN_1
        '
        Me.UN_1.Location = New System.Drawing.Point(892, 238)
        Me.UN_1.Name = "UN_1"
        Me.UN_1.Size = New System.Drawing.Size(92, 20)
        Me.UN_1.TabIndex = 45
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(768, 263)
        Me.Label110.Name = "Label110"
        Me.Label110.TabIndex = 46
        Me.Label110.Text = "Unnamed_2 :"
        '
        'UN_2
        '
        Me.UN_2.Location = New System.Drawing.Point(892, 260)
        Me.UN_2.Name = "UN_2"
        Me.UN_2.Size = New System.Drawing.Size(92, 20)
        Me.UN_2.TabIndex = 47
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Location = New System.Drawing.Point(548, 282)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(436, 262)
        Me.TabControl2.TabIndex = 48
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox33)
        Me.TabPage4.Controls.Add(Me.GroupBox34)
        Me.TabPage4.Controls.Add(Me.Label143)
        Me.TabPage4.Controls.Add(Me.Captian_Box)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(428, 236)
        Me.TabPage4.Text = "Tactics"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Team_Y_Strategy)
        Me.GroupBox33.Controls.Add(Me.Team_X_Strategy)
        Me.GroupBox33.Controls.Add(Me.PictureBox2)
        Me.GroupBox33.Controls.Add(Me.Team_B_Strategy)
        Me.GroupBox33.Controls.Add(Me.Team_A_Strategy)
        Me.GroupBox33.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(212, 150)
        Me.GroupBox33.TabIndex = 0
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Strategy (Y / X / B / A)"
        '
        'Team_Y_Strategy
        '
        Me.Team_Y_Strategy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Team_Y_Strategy.FormattingEnabled = True
        Me.Team_Y_Strategy.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.Team_Y_Strategy.Location = New System.Drawing.Point(76, 18)
        Me.Team_Y_Strategy.Name = "Team_Y_Strategy"
        Me.Team_Y_Strategy.Size = New System.Drawing.Size(60, 21)
        Me.Team_Y_Strategy.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Team_Y_Strategy, "Strategy on Y")
        '
        'Team_X_Strategy
        '
        Me.Team_X_Strategy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Team_X_Strategy.FormattingEnabled = True
        Me.Team_X_Strategy.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.Team_X_Strategy.Location = New System.Drawing.Point(8, 62)
        Me.Team_X_Strategy.Name = "Team_X_Strategy"
        Me.Team_X_Strategy.Size = New System.Drawing.Size(60, 21)
        Me.Team_X_Strategy.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Team_X_Strategy, "Strategy on X")
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Gray
        Me.PictureBox2.Location = New System.Drawing.Point(76, 52)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 44)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'Team_B_Strategy
        '
        Me.Team_B_Strategy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Team_B_Strategy.FormattingEnabled = True
        Me.Team_B_Strategy.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.Team_B_Strategy.Location = New System.Drawing.Point(144, 62)
        Me.Team_B_Strategy.Name = "Team_B_Strategy"
        Me.Team_B_Strategy.Size = New System.Drawing.Size(60, 21)
        Me.Team_B_Strategy.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Team_B_Strategy, "Strategy on B")
        '
        'Team_A_Strategy
        '
        Me.Team_A_Strategy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Team_A_Strategy.FormattingEnabled = True
        Me.Team_A_Strategy.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.Team_A_Strategy.Location = New System.Drawing.Point(76, 104)
        Me.Team_A_Strategy.Name = "Team_A_Strategy"
        Me.Team_A_Strategy.Size = New System.Drawing.Size(60, 21)
        Me.Team_A_Strategy.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Team_A_Strategy, "Strategy on A")
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.CB_Over_Strategy)
        Me.GroupBox34.Location = New System.Drawing.Point(3, 156)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(212, 48)
        Me.GroupBox34.TabIndex = 1
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "CB Overlap"
        '
        'CB_Over_Strategy
        '
        Me.CB_Over_Strategy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Over_Strategy.FormattingEnabled = True
        Me.CB_Over_Strategy.Location = New System.Drawing.Point(8, 18)
        Me.CB_Over_Strategy.Name = "CB_Over_Strategy"
        Me.CB_Over_Strategy.Size = New System.Drawing.Size(196, 21)
        Me.CB_Over_Strategy.TabIndex = 0
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(6, 212)
        Me.Label143.Name = "Label143"
        Me.Label143.TabIndex = 2
        Me.Label143.Text = "Captain :"
        '
        'Captian_Box
        '
        Me.Captian_Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Captian_Box.FormattingEnabled = True
        Me.Captian_Box.Location = New System.Drawing.Point(70, 208)
        Me.Captian_Box.Name = "Captian_Box"
        Me.Captian_Box.Size = New System.Drawing.Size(145, 21)
        Me.Captian_Box.TabIndex = 3
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label132)
        Me.GroupBox5.Controls.Add(Me.LongFK)
        Me.GroupBox5.Controls.Add(Me.Label133)
        Me.GroupBox5.Controls.Add(Me.ShortFK)
        Me.GroupBox5.Controls.Add(Me.Label134)
        Me.GroupBox5.Controls.Add(Me.FK2)
        Me.GroupBox5.Controls.Add(Me.Label135)
        Me.GroupBox5.Controls.Add(Me.LeftCK)
        Me.GroupBox5.Controls.Add(Me.Label136)
        Me.GroupBox5.Controls.Add(Me.RightCK)
        Me.GroupBox5.Controls.Add(Me.Label137)
        Me.GroupBox5.Controls.Add(Me.PKTaker)
        Me.GroupBox5.Location = New System.Drawing.Point(219, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(206, 150)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Set Pieces"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(6, 21)
        Me.Label132.Name = "Label132"
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "Long FK :"
        '
        'LongFK
        '
        Me.LongFK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LongFK.FormattingEnabled = True
        Me.LongFK.Location = New System.Drawing.Point(80, 18)
        Me.LongFK.Name = "LongFK"
        Me.LongFK.Size = New System.Drawing.Size(118, 21)
        Me.LongFK.TabIndex = 1
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(6, 42)
        Me.Label133.Name = "Label133"
        Me.Label133.TabIndex = 2
        Me.Label133.Text = "Short FK :"
        '
        'ShortFK
        '
        Me.ShortFK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ShortFK.FormattingEnabled = True
        Me.ShortFK.Location = New System.Drawing.Point(80, 39)
        Me.ShortFK.Name = "ShortFK"
        Me.ShortFK.Size = New System.Drawing.Size(118, 21)
        Me.ShortFK.TabIndex = 3
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(6, 63)
        Me.Label134.Name = "Label134"
        Me.Label134.TabIndex = 4
        Me.Label134.Text = "FK 2 :"
        '
        'FK2
        '
        Me.FK2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FK2.FormattingEnabled = True
        Me.FK2.Location = New System.Drawing.Point(80, 60)
        Me.FK2.Name = "FK2"
        Me.FK2.Size = New System.Drawing.Size(118, 21)
        Me.FK2.TabIndex = 5
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(6, 84)
        Me.Label135.Name = "Label135"
        Me.Label135.TabIndex = 6
        Me.Label135.Text = "Left CK :"
        '
        'LeftCK
        '
        Me.LeftCK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LeftCK.FormattingEnabled = True
        Me.LeftCK.Location = New System.Drawing.Point(80, 81)
        Me.LeftCK.Name = "LeftCK"
        Me.LeftCK.Size = New System.Drawing.Size(118, 21)
        Me.LeftCK.TabIndex = 7
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(6, 105)
        Me.Label136.Name = "Label136"
        Me.Label136.TabIndex = 8
        Me.Label136.Text = "Right CK :"
        '
        'RightCK
        '
        Me.RightCK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RightCK.FormattingEnabled = True
        Me.RightCK.Location = New System.Drawing.Point(80, 102)
        Me.RightCK.Name = "RightCK"
        Me.RightCK.Size = New System.Drawing.Size(118, 21)
        Me.RightCK.TabIndex = 9
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(6, 126)
        Me.Label137.Name = "Label137"
        Me.Label137.TabIndex = 10
        Me.Label137.Text = "PK :"
        '
        'PKTaker
        '
        Me.PKTaker.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PKTaker.FormattingEnabled = True
        Me.PKTaker.Location = New System.Drawing.Point(80, 123)
        Me.PKTaker.Name = "PKTaker"
        Me.PKTaker.Size = New System.Drawing.Size(118, 21)
        Me.PKTaker.TabIndex = 11
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label138)
        Me.GroupBox6.Controls.Add(Me.PL_Join1)
        Me.GroupBox6.Controls.Add(Me.Label140)
        Me.GroupBox6.Controls.Add(Me.PL_Join2)
        Me.GroupBox6.Controls.Add(Me.Label141)
        Me.GroupBox6.Controls.Add(Me.PL_Join3)
        Me.GroupBox6.Location = New System.Drawing.Point(219, 155)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(206, 78)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Join Attack"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(6, 17)
        Me.Label138.Name = "Label138"
        Me.Label138.TabIndex = 0
        Me.Label138.Text = "Player 1 :"
        '
        'PL_Join1
        '
        Me.PL_Join1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PL_Join1.FormattingEnabled = True
        Me.PL_Join1.Location = New System.Drawing.Point(80, 14)
        Me.PL_Join1.Name = "PL_Join1"
        Me.PL_Join1.Size = New System.Drawing.Size(118, 21)
        Me.PL_Join1.TabIndex = 1
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(6, 37)
        Me.Label140.Name = "Label140"
        Me.Label140.TabIndex = 2
        Me.Label140.Text = "Player 2 :"
        '
        'PL_Join2
        '
        Me.PL_Join2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PL_Join2.FormattingEnabled = True
        Me.PL_Join2.Location = New System.Drawing.Point(80, 34)
        Me.PL_Join2.Name = "PL_Join2"
        Me.PL_Join2.Size = New System.Drawing.Size(118, 21)
        Me.PL_Join2.TabIndex = 3
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(6, 57)
        Me.Label141.Name = "Label141"
        Me.Label141.TabIndex = 4
        Me.Label141.Text = "Player 3 :"
        '
        'PL_Join3
        '
        Me.PL_Join3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PL_Join3.FormattingEnabled = True
        Me.PL_Join3.Location = New System.Drawing.Point(80, 54)
        Me.PL_Join3.Name = "PL_Join3"
        Me.PL_Join3.Size = New System.Drawing.Size(118, 21)
        Me.PL_Join3.TabIndex = 5
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Name = "ColumnHeader7"
        Me.ColumnHeader7.Text = "No."
        Me.ColumnHeader7.Width = 50
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Name = "ColumnHeader8"
        Me.ColumnHeader8.Text = "Player"
        Me.ColumnHeader8.Width = 380
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Name = "ColumnHeader9"
        Me.ColumnHeader9.Text = "No."
        Me.ColumnHeader9.Width = 50
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Name = "ColumnHeader10"
        Me.ColumnHeader10.Text = "Player"
        Me.ColumnHeader10.Width = 380
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Name = "ColumnHeader5"
        Me.ColumnHeader5.Text = "Position"
        Me.ColumnHeader5.Width = 70
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Name = "ColumnHeader6"
        Me.ColumnHeader6.Text = "Player"
        Me.ColumnHeader6.Width = 180

    End Sub

End Class
