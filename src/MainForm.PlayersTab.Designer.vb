Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtNationality As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtTeamIndex As System.Windows.Forms.TextBox
    Friend WithEvents txtTeamIdHexCode As System.Windows.Forms.TextBox
    Friend WithEvents txtTeamIdDecimal As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents PL_ID As System.Windows.Forms.Label
    Friend WithEvents lbl_Pos As System.Windows.Forms.Label
    Friend WithEvents NationCode As System.Windows.Forms.TextBox
    Friend WithEvents lblPlayerCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblTeamCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Save As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents cmdApplyTeamNameFunc As System.Windows.Forms.Button
    Friend WithEvents FuncLanguageTeam As System.Windows.Forms.ComboBox
    Friend WithEvents FuncKindTeam As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdApplyPlayerNameFunc As System.Windows.Forms.Button
    Friend WithEvents StylePlayerNameFunc As System.Windows.Forms.ComboBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lst_RegisterPos As System.Windows.Forms.ComboBox
    Friend WithEvents txtTemp As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GK_ShorNumX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents GK_ShorNumY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents GK_ShorNumS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents GK_ShorNum_Side As System.Windows.Forms.ComboBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GK_FrontNumberX As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents GK_FrontNumberY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents GK_FrontNumberS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents GK_FrontNumber_OnOff As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GK_BackNumberS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents GK_BackNumberY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents GK_NameC As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents GK_NameS As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents GK_NameY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents GK_Name_OnOff As System.Windows.Forms.CheckBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GK_KitModel_Numer As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents GK_KitStyle_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label50 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializePlayersTab()
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.Panel5)
        Me.TabPage1.Controls.Add(Me.Panel6)
        Me.TabPage1.Controls.Add(Me.Panel7)
        Me.TabPage1.Controls.Add(Me.GroupBox32)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.lst_PlayerID)
        Me.TabPage1.Controls.Add(Me.lstPlayer_Temp)
        Me.TabPage1.Controls.Add(Me.Search_temp)
        Me.TabPage1.Controls.Add(Me.Need_Find)
        Me.TabPage1.Controls.Add(Me.Player_Edit_Run)
        Me.TabPage1.Controls.Add(Me.lblIndexPL)
        Me.TabPage1.Controls.Add(Me.lblProcessKIND_Data)
        Me.TabPage1.Controls.Add(Me.lbl_CData)
        Me.TabPage1.Controls.Add(Me.PL_BootLists)
        Me.TabPage1.Controls.Add(Me.NationIdList)
        Me.TabPage1.Controls.Add(Me.IndexTmp_List)
        Me.TabPage1.Controls.Add(Me.ListBox1)
        Me.TabPage1.Controls.Add(Me.temp_pl_team)
        Me.TabPage1.Controls.Add(Me.txtTemp)
        Me.TabPage1.Controls.Add(Me.txtTemPING)
        Me.TabPage1.Controls.Add(Me.cfg_OK)
        Me.TabPage1.Controls.Add(Me.TeamIDDataList)
        Me.TabPage1.Controls.Add(Me.TeamListSorted)
        Me.TabPage1.Controls.Add(Me.lst_TeamTemp)
        Me.TabPage1.Controls.Add(Me.Genral_IDList)
        Me.TabPage1.Controls.Add(Me.OffsetTransfer)
        Me.TabPage1.Controls.Add(Me.OffsetKit)
        Me.TabPage1.Controls.Add(Me.OffsetStrategy)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(992, 556)
        Me.TabPage1.Text = "Players"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtFindPlayer)
        Me.GroupBox1.Controls.Add(Me.cmdSearch)
        Me.GroupBox1.Controls.Add(Me.btn_SortPL)
        Me.GroupBox1.Controls.Add(Me.Label144)
        Me.GroupBox1.Controls.Add(Me.GeneralTeam_Box)
        Me.GroupBox1.Controls.Add(Me.PlayerList)
        Me.GroupBox1.Controls.Add(Me.lblItem)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 540)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Players List"
        '
        'txtFindPlayer
        '
        Me.txtFindPlayer.Location = New System.Drawing.Point(6, 19)
        Me.txtFindPlayer.Name = "txtFindPlayer"
        Me.txtFindPlayer.Size = New System.Drawing.Size(170, 20)
        Me.txtFindPlayer.TabIndex = 0
        '
        'cmdSearch
        '
        Me.cmdSearch.Enabled = False
        Me.cmdSearch.Location = New System.Drawing.Point(180, 17)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(74, 23)
        Me.cmdSearch.TabIndex = 1
        Me.cmdSearch.Text = "Search"
        Me.cmdSearch.UseVisualStyleBackColor = True
        '
        'btn_SortPL
        '
        Me.btn_SortPL.AutoSize = True
        Me.btn_SortPL.Location = New System.Drawing.Point(6, 47)
        Me.btn_SortPL.Name = "btn_SortPL"
        Me.btn_SortPL.TabIndex = 2
        Me.btn_SortPL.Text = "Sort A-Z"
        Me.btn_SortPL.UseVisualStyleBackColor = True
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(84, 49)
        Me.Label144.Name = "Label144"
        Me.Label144.TabIndex = 3
        Me.Label144.Text = "Team :"
        '
        'GeneralTeam_Box
        '
        Me.GeneralTeam_Box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GeneralTeam_Box.FormattingEnabled = True
        Me.GeneralTeam_Box.Location = New System.Drawing.Point(128, 45)
        Me.GeneralTeam_Box.Name = "GeneralTeam_Box"
        Me.GeneralTeam_Box.Size = New System.Drawing.Size(126, 21)
        Me.GeneralTeam_Box.TabIndex = 4
        '
        'PlayerList
        '
        Me.PlayerList.FormattingEnabled = True
        Me.PlayerList.Location = New System.Drawing.Point(6, 72)
        Me.PlayerList.Name = "PlayerList"
        Me.PlayerList.Size = New System.Drawing.Size(248, 420)
        Me.PlayerList.TabIndex = 5
        '
        'lblItem
        '
        Me.lblItem.AutoSize = True
        Me.lblItem.Location = New System.Drawing.Point(6, 500)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.TabIndex = 6
        Me.lblItem.Text = "-"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtName)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtNationality)
        Me.Panel1.Controls.Add(Me.NationCode)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(272, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(710, 64)
        Me.Panel1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ID)
        Me.Panel2.Controls.Add(Me.PL_ID)
        Me.Panel2.Controls.Add(Me.Pos)
        Me.Panel2.Controls.Add(Me.lbl_Pos)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(180, 56)
        Me.Panel2.TabIndex = 0
        '
        'ID
        '
        Me.ID.AutoSize = True
        Me.ID.Location = New System.Drawing.Point(3, 8)
        Me.ID.Name = "ID"
        Me.ID.TabIndex = 0
        Me.ID.Text = "Player ID :"
        '
        'PL_ID
        '
        Me.PL_ID.AutoSize = True
        Me.PL_ID.Location = New System.Drawing.Point(75, 8)
        Me.PL_ID.Name = "PL_ID"
        Me.PL_ID.TabIndex = 1
        Me.PL_ID.Text = "-"
        '
        'Pos
        '
        Me.Pos.AutoSize = True
        Me.Pos.Location = New System.Drawing.Point(3, 32)
        Me.Pos.Name = "Pos"
        Me.Pos.TabIndex = 2
        Me.Pos.Text = "Position :"
        '
        'lbl_Pos
        '
        Me.lbl_Pos.AutoSize = True
        Me.lbl_Pos.Location = New System.Drawing.Point(75, 32)
        Me.lbl_Pos.Name = "lbl_Pos"
        Me.lbl_Pos.TabIndex = 3
        Me.lbl_Pos.Text = "-"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(190, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Name :"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(262, 6)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(220, 20)
        Me.txtName.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(190, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Nationality :"
        '
        'txtNationality
        '
        Me.txtNationality.Location = New System.Drawing.Point(262, 32)
        Me.txtNationality.Name = "txtNationality"
        Me.txtNationality.ReadOnly = True
        Me.txtNationality.Size = New System.Drawing.Size(160, 20)
        Me.txtNationality.TabIndex = 4
        '
        'NationCode
        '
        Me.NationCode.Location = New System.Drawing.Point(428, 32)
        Me.NationCode.Name = "NationCode"
        Me.NationCode.ReadOnly = True
        Me.NationCode.Size = New System.Drawing.Size(54, 20)
        Me.NationCode.TabIndex = 5
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.lblAttack)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.lblDefence)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.lblBodyBalance)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.lblStamina)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.lblTopSpeed)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.lblRespons)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.lblExplosive)
        Me.GroupBox7.Controls.Add(Me.lbl1)
        Me.GroupBox7.Controls.Add(Me.lblDribbleAcc)
        Me.GroupBox7.Controls.Add(Me.lbl2)
        Me.GroupBox7.Controls.Add(Me.lblDribbleSpd)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Controls.Add(Me.lblShortPassAcc)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.lblShortPassSpd)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.lblLongPassAcc)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.lblLongPassSpd)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.lblShotAcc)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.lblKickingPwr)
        Me.GroupBox7.Controls.Add(Me.Label48)
        Me.GroupBox7.Controls.Add(Me.lblFreeKickAcc)
        Me.GroupBox7.Controls.Add(Me.Label46)
        Me.GroupBox7.Controls.Add(Me.lblSwerve)
        Me.GroupBox7.Controls.Add(Me.Label47)
        Me.GroupBox7.Controls.Add(Me.lblHeadAcc)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.lblJump)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.lblBallControl)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.lblTenacity)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.lblKeeperSkill)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.lblTeamWork)
        Me.GroupBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        Me.GroupBox7.Location = New System.Drawing.Point(272, 76)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(290, 470)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Ability"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Attack : "
        '
        'lblAttack
        '
        Me.lblAttack.AutoSize = True
        Me.lblAttack.Location = New System.Drawing.Point(230, 20)
        Me.lblAttack.Name = "lblAttack"
        Me.lblAttack.TabIndex = 1
        Me.lblAttack.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 39)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Defence : "
        '
        'lblDefence
        '
        Me.lblDefence.AutoSize = True
        Me.lblDefence.Location = New System.Drawing.Point(230, 39)
        Me.lblDefence.Name = "lblDefence"
        Me.lblDefence.TabIndex = 3
        Me.lblDefence.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 58)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Body Balance : "
        '
        'lblBodyBalance
        '
        Me.lblBodyBalance.AutoSize = True
        Me.lblBodyBalance.Location = New System.Drawing.Point(230, 58)
        Me.lblBodyBalance.Name = "lblBodyBalance"
        Me.lblBodyBalance.TabIndex = 5
        Me.lblBodyBalance.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 77)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Stamina : "
        '
        'lblStamina
        '
        Me.lblStamina.AutoSize = True
        Me.lblStamina.Location = New System.Drawing.Point(230, 77)
        Me.lblStamina.Name = "lblStamina"
        Me.lblStamina.TabIndex = 7
        Me.lblStamina.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Top Speed : "
        '
        'lblTopSpeed
        '
        Me.lblTopSpeed.AutoSize = True
        Me.lblTopSpeed.Location = New System.Drawing.Point(230, 96)
        Me.lblTopSpeed.Name = "lblTopSpeed"
        Me.lblTopSpeed.TabIndex = 9
        Me.lblTopSpeed.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 115)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Responsiveness : "
        '
        'lblRespons
        '
        Me.lblRespons.AutoSize = True
        Me.lblRespons.Location = New System.Drawing.Point(230, 115)
        Me.lblRespons.Name = "lblRespons"
        Me.lblRespons.TabIndex = 11
        Me.lblRespons.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 134)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Explosive Power : "
        '
        'lblExplosive
        '
        Me.lblExplosive.AutoSize = True
        Me.lblExplosive.Location = New System.Drawing.Point(230, 134)
        Me.lblExplosive.Name = "lblExplosive"
        Me.lblExplosive.TabIndex = 13
        Me.lblExplosive.Text = "0"
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(10, 153)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.TabIndex = 14
        Me.lbl1.Text = "Dribble Accuracy : "
        '
        'lblDribbleAcc
        '
        Me.lblDribbleAcc.AutoSize = True
        Me.lblDribbleAcc.Location = New System.Drawing.Point(230, 153)
        Me.lblDribbleAcc.Name = "lblDribbleAcc"
        Me.lblDribbleAcc.TabIndex = 15
        Me.lblDribbleAcc.Text = "0"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Location = New System.Drawing.Point(10, 172)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.TabIndex = 16
        Me.lbl2.Text = "Dribble Speed : "
        '
        'lblDribbleSpd
        '
        Me.lblDribbleSpd.AutoSize = True
        Me.lblDribbleSpd.Location = New System.Drawing.Point(230, 172)
        Me.lblDribbleSpd.Name = "lblDribbleSpd"
        Me.lblDribbleSpd.TabIndex = 17
        Me.lblDribbleSpd.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 191)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "Short Pass Accuracy : "
        '
        'lblShortPassAcc
        '
        Me.lblShortPassAcc.AutoSize = True
        Me.lblShortPassAcc.Location = New System.Drawing.Point(230, 191)
        Me.lblShortPassAcc.Name = "lblShortPassAcc"
        Me.lblShortPassAcc.TabIndex = 19
        Me.lblShortPassAcc.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 210)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "Short Pass Speed : "
        '
        'lblShortPassSpd
        '
        Me.lblShortPassSpd.AutoSize = True
        Me.lblShortPassSpd.Location = New System.Drawing.Point(230, 210)
        Me.lblShortPassSpd.Name = "lblShortPassSpd"
        Me.lblShortPassSpd.TabIndex = 21
        Me.lblShortPassSpd.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 229)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "Long Pass Accuracy : "
        '
        'lblLongPassAcc
        '
        Me.lblLongPassAcc.AutoSize = True
        Me.lblLongPassAcc.Location = New System.Drawing.Point(230, 229)
        Me.lblLongPassAcc.Name = "lblLongPassAcc"
        Me.lblLongPassAcc.TabIndex = 23
        Me.lblLongPassAcc.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 248)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "Long Pass Speed : "
        '
        'lblLongPassSpd
        '
        Me.lblLongPassSpd.AutoSize = True
        Me.lblLongPassSpd.Location = New System.Drawing.Point(230, 248)
        Me.lblLongPassSpd.Name = "lblLongPassSpd"
        Me.lblLongPassSpd.TabIndex = 25
        Me.lblLongPassSpd.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(10, 267)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "Shot Accuracy : "
        '
        'lblShotAcc
        '
        Me.lblShotAcc.AutoSize = True
        Me.lblShotAcc.Location = New System.Drawing.Point(230, 267)
        Me.lblShotAcc.Name = "lblShotAcc"
        Me.lblShotAcc.TabIndex = 27
        Me.lblShotAcc.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 286)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "Kicking Power : "
        '
        'lblKickingPwr
        '
        Me.lblKickingPwr.AutoSize = True
        Me.lblKickingPwr.Location = New System.Drawing.Point(230, 286)
        Me.lblKickingPwr.Name = "lblKickingPwr"
        Me.lblKickingPwr.TabIndex = 29
        Me.lblKickingPwr.Text = "0"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 305)
        Me.Label48.Name = "Label48"
        Me.Label48.TabIndex = 30
        Me.Label48.Text = "FreeKick Accuracy : "
        '
        'lblFreeKickAcc
        '
        Me.lblFreeKickAcc.AutoSize = True
        Me.lblFreeKickAcc.Location = New System.Drawing.Point(230, 305)
        Me.lblFreeKickAcc.Name = "lblFreeKickAcc"
        Me.lblFreeKickAcc.TabIndex = 31
        Me.lblFreeKickAcc.Text = "0"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(10, 324)
        Me.Label46.Name = "Label46"
        Me.Label46.TabIndex = 32
        Me.Label46.Text = "Swerve : "
        '
        'lblSwerve
        '
        Me.lblSwerve.AutoSize = True
        Me.lblSwerve.Location = New System.Drawing.Point(230, 324)
        Me.lblSwerve.Name = "lblSwerve"
        Me.lblSwerve.TabIndex = 33
        Me.lblSwerve.Text = "0"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 343)
        Me.Label47.Name = "Label47"
        Me.Label47.TabIndex = 34
        Me.Label47.Text = "HeaderAccuracy : "
        '
        'lblHeadAcc
        '
        Me.lblHeadAcc.AutoSize = True
        Me.lblHeadAcc.Location = New System.Drawing.Point(230, 343)
        Me.lblHeadAcc.Name = "lblHeadAcc"
        Me.lblHeadAcc.TabIndex = 35
        Me.lblHeadAcc.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 362)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "Jump : "
        '
        'lblJump
        '
        Me.lblJump.AutoSize = True
        Me.lblJump.Location = New System.Drawing.Point(230, 362)
        Me.lblJump.Name = "lblJump"
        Me.lblJump.TabIndex = 37
        Me.lblJump.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 381)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 38
        Me.Label27.Text = "Ball Control : "
        '
        'lblBallControl
        '
        Me.lblBallControl.AutoSize = True
        Me.lblBallControl.Location = New System.Drawing.Point(230, 381)
        Me.lblBallControl.Name = "lblBallControl"
        Me.lblBallControl.TabIndex = 39
        Me.lblBallControl.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(10, 400)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 40
        Me.Label28.Text = "Tenacity : "
        '
        'lblTenacity
        '
        Me.lblTenacity.AutoSize = True
        Me.lblTenacity.Location = New System.Drawing.Point(230, 400)
        Me.lblTenacity.Name = "lblTenacity"
        Me.lblTenacity.TabIndex = 41
        Me.lblTenacity.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(10, 419)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 42
        Me.Label29.Text = "Keeper Skills : "
        '
        'lblKeeperSkill
        '
        Me.lblKeeperSkill.AutoSize = True
        Me.lblKeeperSkill.Location = New System.Drawing.Point(230, 419)
        Me.lblKeeperSkill.Name = "lblKeeperSkill"
        Me.lblKeeperSkill.TabIndex = 43
        Me.lblKeeperSkill.Text = "0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(10, 438)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 44
        Me.Label30.Text = "Team Work : "
        '
        'lblTeamWork
        '
        Me.lblTeamWork.AutoSize = True
        Me.lblTeamWork.Location = New System.Drawing.Point(230, 438)
        Me.lblTeamWork.Name = "lblTeamWork"
        Me.lblTeamWork.TabIndex = 45
        Me.lblTeamWork.Text = "0"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label127)
        Me.Panel5.Controls.Add(Me.Label128)
        Me.Panel5.Controls.Add(Me.Label129)
        Me.Panel5.Controls.Add(Me.Label130)
        Me.Panel5.Controls.Add(Me.Label131)
        Me.Panel5.Location = New System.Drawing.Point(568, 76)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(100, 110)
        Me.Panel5.TabIndex = 3
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(3, 6)
        Me.Label127.Name = "Label127"
        Me.Label127.TabIndex = 0
        Me.Label127.Text = "Boot :"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(3, 26)
        Me.Label128.Name = "Label128"
        Me.Label128.TabIndex = 1
        Me.Label128.Text = "Face / Hair :"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(3, 46)
        Me.Label129.Name = "Label129"
        Me.Label129.TabIndex = 2
        Me.Label129.Text = "Stronger Foot :"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(3, 66)
        Me.Label130.Name = "Label130"
        Me.Label130.TabIndex = 3
        Me.Label130.Text = "Injury :"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(3, 86)
        Me.Label131.Name = "Label131"
        Me.Label131.TabIndex = 4
        Me.Label131.Text = "Age :"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.lblPL_Boot)
        Me.Panel6.Controls.Add(Me.lblPl_Slots)
        Me.Panel6.Controls.Add(Me.lblPL_Foot)
        Me.Panel6.Controls.Add(Me.lblPL_Injury)
        Me.Panel6.Controls.Add(Me.lblPL_Age)
        Me.Panel6.Location = New System.Drawing.Point(668, 76)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(314, 110)
        Me.Panel6.TabIndex = 4
        '
        'lblPL_Boot
        '
        Me.lblPL_Boot.AutoSize = True
        Me.lblPL_Boot.Location = New System.Drawing.Point(3, 6)
        Me.lblPL_Boot.Name = "lblPL_Boot"
        Me.lblPL_Boot.TabIndex = 0
        Me.lblPL_Boot.Text = "-"
        '
        'lblPl_Slots
        '
        Me.lblPl_Slots.AutoSize = True
        Me.lblPl_Slots.Location = New System.Drawing.Point(3, 26)
        Me.lblPl_Slots.Name = "lblPl_Slots"
        Me.lblPl_Slots.TabIndex = 1
        Me.lblPl_Slots.Text = "-"
        '
        'lblPL_Foot
        '
        Me.lblPL_Foot.AutoSize = True
        Me.lblPL_Foot.Location = New System.Drawing.Point(3, 46)
        Me.lblPL_Foot.Name = "lblPL_Foot"
        Me.lblPL_Foot.TabIndex = 2
        Me.lblPL_Foot.Text = "-"
        '
        'lblPL_Injury
        '
        Me.lblPL_Injury.AutoSize = True
        Me.lblPL_Injury.Location = New System.Drawing.Point(3, 66)
        Me.lblPL_Injury.Name = "lblPL_Injury"
        Me.lblPL_Injury.TabIndex = 3
        Me.lblPL_Injury.Text = "-"
        '
        'lblPL_Age
        '
        Me.lblPL_Age.AutoSize = True
        Me.lblPL_Age.Location = New System.Drawing.Point(3, 86)
        Me.lblPL_Age.Name = "lblPL_Age"
        Me.lblPL_Age.TabIndex = 4
        Me.lblPL_Age.Text = "-"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.CF_Pos)
        Me.Panel7.Controls.Add(Me.LWF_Pos)
        Me.Panel7.Controls.Add(Me.RWF_Pos)
        Me.Panel7.Controls.Add(Me.SS_Pos)
        Me.Panel7.Controls.Add(Me.AMF_Pos)
        Me.Panel7.Controls.Add(Me.LMF_Pos)
        Me.Panel7.Controls.Add(Me.RMF_Pos)
        Me.Panel7.Controls.Add(Me.CMF_Pos)
        Me.Panel7.Controls.Add(Me.DMF_Pos)
        Me.Panel7.Controls.Add(Me.LB_Pos)
        Me.Panel7.Controls.Add(Me.RB_Pos)
        Me.Panel7.Controls.Add(Me.CB_Pos)
        Me.Panel7.Controls.Add(Me.CWP_Pos)
        Me.Panel7.Controls.Add(Me.GK_Pos)
        Me.Panel7.BackColor = System.Drawing.Color.ForestGreen
        Me.Panel7.Location = New System.Drawing.Point(568, 192)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(200, 354)
        Me.Panel7.TabIndex = 5
        '
        'CF_Pos
        '
        Me.CF_Pos.BackColor = System.Drawing.Color.Yellow
        Me.CF_Pos.Location = New System.Drawing.Point(85, 15)
        Me.CF_Pos.Name = "CF_Pos"
        Me.CF_Pos.Size = New System.Drawing.Size(30, 20)
        Me.CF_Pos.TabIndex = 0
        Me.CF_Pos.TabStop = False
        Me.CF_Pos.Visible = False
        '
        'LWF_Pos
        '
        Me.LWF_Pos.BackColor = System.Drawing.Color.Yellow
        Me.LWF_Pos.Location = New System.Drawing.Point(15, 40)
        Me.LWF_Pos.Name = "LWF_Pos"
        Me.LWF_Pos.Size = New System.Drawing.Size(30, 20)
        Me.LWF_Pos.TabIndex = 1
        Me.LWF_Pos.TabStop = False
        Me.LWF_Pos.Visible = False
        '
        'RWF_Pos
        '
        Me.RWF_Pos.BackColor = System.Drawing.Color.Yellow
        Me.RWF_Pos.Location = New System.Drawing.Point(155, 40)
        Me.RWF_Pos.Name = "RWF_Pos"
        Me.RWF_Pos.Size = New System.Drawing.Size(30, 20)
        Me.RWF_Pos.TabIndex = 2
        Me.RWF_Pos.TabStop = False
        Me.RWF_Pos.Visible = False
        '
        'SS_Pos
        '
        Me.SS_Pos.BackColor = System.Drawing.Color.Yellow
        Me.SS_Pos.Location = New System.Drawing.Point(85, 60)
        Me.SS_Pos.Name = "SS_Pos"
        Me.SS_Pos.Size = New System.Drawing.Size(30, 20)
        Me.SS_Pos.TabIndex = 3
        Me.SS_Pos.TabStop = False
        Me.SS_Pos.Visible = False
        '
        'AMF_Pos
        '
        Me.AMF_Pos.BackColor = System.Drawing.Color.Yellow
        Me.AMF_Pos.Location = New System.Drawing.Point(85, 110)
        Me.AMF_Pos.Name = "AMF_Pos"
        Me.AMF_Pos.Size = New System.Drawing.Size(30, 20)
        Me.AMF_Pos.TabIndex = 4
        Me.AMF_Pos.TabStop = False
        Me.AMF_Pos.Visible = False
        '
        'LMF_Pos
        '
        Me.LMF_Pos.BackColor = System.Drawing.Color.Yellow
        Me.LMF_Pos.Location = New System.Drawing.Point(15, 140)
        Me.LMF_Pos.Name = "LMF_Pos"
        Me.LMF_Pos.Size = New System.Drawing.Size(30, 20)
        Me.LMF_Pos.TabIndex = 5
        Me.LMF_Pos.TabStop = False
        Me.LMF_Pos.Visible = False
        '
        'RMF_Pos
        '
        Me.RMF_Pos.BackColor = System.Drawing.Color.Yellow
        Me.RMF_Pos.Location = New System.Drawing.Point(155, 140)
        Me.RMF_Pos.Name = "RMF_Pos"
        Me.RMF_Pos.Size = New System.Drawing.Size(30, 20)
        Me.RMF_Pos.TabIndex = 6
        Me.RMF_Pos.TabStop = False
        Me.RMF_Pos.Visible = False
        '
        'CMF_Pos
        '
        Me.CMF_Pos.BackColor = System.Drawing.Color.Yellow
        Me.CMF_Pos.Location = New System.Drawing.Point(85, 165)
        Me.CMF_Pos.Name = "CMF_Pos"
        Me.CMF_Pos.Size = New System.Drawing.Size(30, 20)
        Me.CMF_Pos.TabIndex = 7
        Me.CMF_Pos.TabStop = False
        Me.CMF_Pos.Visible = False
        '
        'DMF_Pos
        '
        Me.DMF_Pos.BackColor = System.Drawing.Color.Yellow
        Me.DMF_Pos.Location = New System.Drawing.Point(85, 215)
        Me.DMF_Pos.Name = "DMF_Pos"
        Me.DMF_Pos.Size = New System.Drawing.Size(30, 20)
        Me.DMF_Pos.TabIndex = 8
        Me.DMF_Pos.TabStop = False
        Me.DMF_Pos.Visible = False
        '
        'LB_Pos
        '
        Me.LB_Pos.BackColor = System.Drawing.Color.Yellow
        Me.LB_Pos.Location = New System.Drawing.Point(15, 245)
        Me.LB_Pos.Name = "LB_Pos"
        Me.LB_Pos.Size = New System.Drawing.Size(30, 20)
        Me.LB_Pos.TabIndex = 9
        Me.LB_Pos.TabStop = False
        Me.LB_Pos.Visible = False
        '
        'RB_Pos
        '
        Me.RB_Pos.BackColor = System.Drawing.Color.Yellow
        Me.RB_Pos.Location = New System.Drawing.Point(155, 245)
        Me.RB_Pos.Name = "RB_Pos"
        Me.RB_Pos.Size = New System.Drawing.Size(30, 20)
        Me.RB_Pos.TabIndex = 10
        Me.RB_Pos.TabStop = False
        Me.RB_Pos.Visible = False
        '
        'CB_Pos
        '
        Me.CB_Pos.BackColor = System.Drawing.Color.Yellow
        Me.CB_Pos.Location = New System.Drawing.Point(85, 270)
        Me.CB_Pos.Name = "CB_Pos"
        Me.CB_Pos.Size = New System.Drawing.Size(30, 20)
        Me.CB_Pos.TabIndex = 11
        Me.CB_Pos.TabStop = False
        Me.CB_Pos.Visible = False
        '
        'CWP_Pos
        '
        Me.CWP_Pos.BackColor = System.Drawing.Color.Yellow
        Me.CWP_Pos.Location = New System.Drawing.Point(85, 298)
        Me.CWP_Pos.Name = "CWP_Pos"
        Me.CWP_Pos.Size = New System.Drawing.Size(30, 20)
        Me.CWP_Pos.TabIndex = 12
        Me.CWP_Pos.TabStop = False
        Me.CWP_Pos.Visible = False
        '
        'GK_Pos
        '
        Me.GK_Pos.BackColor = System.Drawing.Color.Yellow
        Me.GK_Pos.Location = New System.Drawing.Point(85, 326)
        Me.GK_Pos.Name = "GK_Pos"
        Me.GK_Pos.Size = New System.Drawing.Size(30, 20)
        Me.GK_Pos.TabIndex = 13
        Me.GK_Pos.TabStop = False
        Me.GK_Pos.Visible = False
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.GK)
        Me.GroupBox32.Controls.Add(Me.CWP)
        Me.GroupBox32.Controls.Add(Me.CB)
        Me.GroupBox32.Controls.Add(Me.LB)
        Me.GroupBox32.Controls.Add(Me.RB)
        Me.GroupBox32.Controls.Add(Me.DMF)
        Me.GroupBox32.Controls.Add(Me.CMF)
        Me.GroupBox32.Controls.Add(Me.LMF)
        Me.GroupBox32.Controls.Add(Me.RMF)
        Me.GroupBox32.Controls.Add(Me.AMF)
        Me.GroupBox32.Controls.Add(Me.LWF)
        Me.GroupBox32.Controls.Add(Me.RWF)
        Me.GroupBox32.Controls.Add(Me.SS)
        Me.GroupBox32.Controls.Add(Me.CF)
        Me.GroupBox32.Location = New System.Drawing.Point(774, 192)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(208, 354)
        Me.GroupBox32.TabIndex = 6
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Positions"
        '
        'GK
        '
        Me.GK.AutoSize = True
        Me.GK.Location = New System.Drawing.Point(12, 24)
        Me.GK.Name = "GK"
        Me.GK.TabIndex = 0
        Me.GK.Text = "GK"
        Me.GK.UseVisualStyleBackColor = True
        '
        'CWP
        '
        Me.CWP.AutoSize = True
        Me.CWP.Location = New System.Drawing.Point(112, 24)
        Me.CWP.Name = "CWP"
        Me.CWP.TabIndex = 1
        Me.CWP.Text = "CWP"
        Me.CWP.UseVisualStyleBackColor = True
        '
        'CB
        '
        Me.CB.AutoSize = True
        Me.CB.Location = New System.Drawing.Point(12, 50)
        Me.CB.Name = "CB"
        Me.CB.TabIndex = 2
        Me.CB.Text = "CB"
        Me.CB.UseVisualStyleBackColor = True
        '
        'LB
        '
        Me.LB.AutoSize = True
        Me.LB.Location = New System.Drawing.Point(112, 50)
        Me.LB.Name = "LB"
        Me.LB.TabIndex = 3
        Me.LB.Text = "LB"
        Me.LB.UseVisualStyleBackColor = True
        '
        'RB
        '
        Me.RB.AutoSize = True
        Me.RB.Location = New System.Drawing.Point(12, 76)
        Me.RB.Name = "RB"
        Me.RB.TabIndex = 4
        Me.RB.Text = "RB"
        Me.RB.UseVisualStyleBackColor = True
        '
        'DMF
        '
        Me.DMF.AutoSize = True
        Me.DMF.Location = New System.Drawing.Point(112, 76)
        Me.DMF.Name = "DMF"
        Me.DMF.TabIndex = 5
        Me.DMF.Text = "DMF"
        Me.DMF.UseVisualStyleBackColor = True
        '
        'CMF
        '
        Me.CMF.AutoSize = True
        Me.CMF.Location = New System.Drawing.Point(12, 102)
        Me.CMF.Name = "CMF"
        Me.CMF.TabIndex = 6
        Me.CMF.Text = "CMF"
        Me.CMF.UseVisualStyleBackColor = True
        '
        'LMF
        '
        Me.LMF.AutoSize = True
        Me.LMF.Location = New System.Drawing.Point(112, 102)
        Me.LMF.Name = "LMF"
        Me.LMF.TabIndex = 7
        Me.LMF.Text = "LMF"
        Me.LMF.UseVisualStyleBackColor = True
        '
        'RMF
        '
        Me.RMF.AutoSize = True
        Me.RMF.Location = New System.Drawing.Point(12, 128)
        Me.RMF.Name = "RMF"
        Me.RMF.TabIndex = 8
        Me.RMF.Text = "RMF"
        Me.RMF.UseVisualStyleBackColor = True
        '
        'AMF
        '
        Me.AMF.AutoSize = True
        Me.AMF.Location = New System.Drawing.Point(112, 128)
        Me.AMF.Name = "AMF"
        Me.AMF.TabIndex = 9
        Me.AMF.Text = "AMF"
        Me.AMF.UseVisualStyleBackColor = True
        '
        'LWF
        '
        Me.LWF.AutoSize = True
        Me.LWF.Location = New System.Drawing.Point(12, 154)
        Me.LWF.Name = "LWF"
        Me.LWF.TabIndex = 10
        Me.LWF.Text = "LWF"
        Me.LWF.UseVisualStyleBackColor = True
        '
        'RWF
        '
        Me.RWF.AutoSize = True
        Me.RWF.Location = New System.Drawing.Point(112, 154)
        Me.RWF.Name = "RWF"
        Me.RWF.TabIndex = 11
        Me.RWF.Text = "RWF"
        Me.RWF.UseVisualStyleBackColor = True
        '
        'SS
        '
        Me.SS.AutoSize = True
        Me.SS.Location = New System.Drawing.Point(12, 180)
        Me.SS.Name = "SS"
        Me.SS.TabIndex = 12
        Me.SS.Text = "SS"
        Me.SS.UseVisualStyleBackColor = True
        '
        'CF
        '
        Me.CF.AutoSize = True
        Me.CF.Location = New System.Drawing.Point(112, 180)
        Me.CF.Name = "CF"
        Me.CF.TabIndex = 13
        Me.CF.Text = "CF"
        Me.CF.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lst_RegisterPos)
        Me.GroupBox4.Controls.Add(Me.Face_ID_bx)
        Me.GroupBox4.Controls.Add(Me.Hair_ID_bx)
        Me.GroupBox4.Controls.Add(Me.InjuryI)
        Me.GroupBox4.Controls.Add(Me.StrongerFootCmb)
        Me.GroupBox4.Controls.Add(Me.Age)
        Me.GroupBox4.Controls.Add(Me.PL_Boot_bx)
        Me.GroupBox4.Controls.Add(Me.Nationality)
        Me.GroupBox4.Controls.Add(Me.Dribble)
        Me.GroupBox4.Controls.Add(Me.Dropkick)
        Me.GroupBox4.Controls.Add(Me.Penalty)
        Me.GroupBox4.Controls.Add(Me.FreeKick)
        Me.GroupBox4.Controls.Add(Me.MarketP_bx)
        Me.GroupBox4.Controls.Add(Me.ComboRegPost_Temp)
        Me.GroupBox4.Controls.Add(Me.ComboBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(272, 420)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(280, 120)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Decoders"
        Me.GroupBox4.Visible = False
        '
        'lst_RegisterPos
        '
        Me.lst_RegisterPos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_RegisterPos.FormattingEnabled = True
        Me.lst_RegisterPos.Items.AddRange(New Object() {"GK", "CWP", "CB", "LB", "RB", "DMF", "CMF", "LMF", "RMF", "AMF", "LWF", "RWF", "SS", "CF"})
        Me.lst_RegisterPos.Location = New System.Drawing.Point(6, 19)
        Me.lst_RegisterPos.Name = "lst_RegisterPos"
        Me.lst_RegisterPos.Size = New System.Drawing.Size(60, 21)
        Me.lst_RegisterPos.TabIndex = 0
        Me.lst_RegisterPos.Visible = False
        '
        'Face_ID_bx
        '
        Me.Face_ID_bx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Face_ID_bx.FormattingEnabled = True
        Me.Face_ID_bx.Items.AddRange(New Object() {"No", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255", "256", "257", "258", "259", "260", "261", "262", "263", "264", "265", "266", "267", "268", "269", "270", "271", "272", "273", "274", "275", "276", "277", "278", "279", "280", "281", "282", "283", "284", "285", "286", "287", "288", "289", "290", "291", "292", "293", "294", "295", "296", "297", "298", "299", "300", "301", "302", "303", "304", "305", "306", "307", "308", "309", "310", "311", "312", "313", "314", "315", "316", "317", "318", "319", "320", "321", "322", "323", "324", "325", "326", "327", "328", "329", "330", "331", "332", "333", "334", "335", "336", "337", "338", "339", "340", "341", "342", "343", "344", "345", "346", "347", "348", "349", "350", "351", "352", "353", "354", "355", "356", "357", "358", "359", "360", "361", "362", "363", "364", "365", "366", "367", "368", "369", "370", "371", "372", "373", "374", "375", "376", "377", "378", "379", "380", "381", "382", "383", "384", "385", "386", "387", "388", "389", "390", "391", "392", "393", "394", "395", "396", "397", "398", "399", "400", "401", "402", "403", "404", "405", "406", "407", "408", "409", "410", "411", "412", "413", "414", "415", "416", "417", "418", "419", "420", "421", "422", "423", "424", "425", "426", "427", "428", "429", "430", "431", "432", "433", "434", "435", "436", "437", "438", "439", "440", "441", "442", "443", "444", "445", "446", "447", "448", "449", "450", "451", "452", "453", "454", "455", "456", "457", "458", "459", "460", "461", "462", "463", "464", "465", "466", "467", "468", "469", "470", "471", "472", "473", "474", "475", "476", "477", "478", "479", "480", "481", "482", "483", "484", "485", "486", "487", "488", "489", "490", "491", "492", "493", "494", "495", "496", "497", "498", "499", "500", "501", "502", "503", "504", "505", "506", "507", "508", "509", "510", "511", "512", "513", "514", "515", "516", "517", "518", "519", "520", "521", "522", "523", "524", "525", "526", "527", "528", "529", "530", "531", "532", "533", "534", "535", "536", "537", "538", "539", "540", "541", "542", "543", "544", "545", "546", "547", "548", "549", "550", "551", "552", "553", "554", "555", "556", "557", "558", "559", "560", "561", "562", "563", "564", "565", "566", "567", "568", "569", "570", "571", "572", "573", "574", "575", "576", "577", "578", "579", "580", "581", "582", "583", "584", "585", "586", "587", "588", "589", "590", "591", "592", "593", "594", "595", "596", "597", "598", "599", "600", "601", "602", "603", "604", "605", "606", "607", "608", "609", "610", "611", "612", "613", "614", "615", "616", "617", "618", "619", "620", "621", "622", "623", "624", "625", "626", "627", "628", "629", "630", "631", "632", "633", "634", "635", "636", "637", "638", "639", "640", "641", "642", "643", "644", "645", "646", "647", "648", "649", "650", "651", "652", "653", "654", "655", "656", "657", "658", "659", "660", "661", "662", "663", "664", "665", "666", "667", "668", "669", "670", "671", "672", "673", "674", "675", "676", "677", "678", "679", "680", "681", "682", "683", "684", "685", "686", "687", "688", "689", "690", "691", "692", "693", "694", "695", "696", "697", "698", "699", "700", "701", "702", "703", "704", "705", "706", "707", "708", "709", "710", "711", "712", "713", "714", "715", "716", "717", "718", "719", "720", "721", "722", "723", "724", "725", "726", "727", "728", "729", "730", "731", "732", "733", "734", "735", "736", "737", "738", "739", "740", "741", "742", "743", "744", "745", "746", "747", "748", "749", "750", "751", "752", "753", "754", "755", "756", "757", "758", "759", "760", "761", "762", "763", "764", "765", "766", "767", "768", "769", "770", "771", "772", "773", "774", "775", "776", "777", "778", "779", "780", "781", "782", "783", "784", "785", "786", "787", "788", "789", "790", "791", "792", "793", "794", "795", "796", "797", "798", "799", "800", "801", "802", "803", "804", "805", "806", "807", "808", "809", "810", "811", "812", "813", "814", "815", "816", "817", "818", "819", "820", "821", "822", "823", "824", "825", "826", "827", "828", "829", "830", "831", "832", "833", "834", "835", "836", "837", "838", "839", "840", "841", "842", "843", "844", "845", "846", "847", "848", "849", "850", "851", "852", "853", "854", "855", "856", "857", "858", "859", "860", "861", "862", "863", "864", "865", "866", "867", "868", "869", "870", "871", "872", "873", "874", "875", "876", "877", "878", "879", "880", "881", "882", "883", "884", "885", "886", "887", "888", "889", "890", "891", "892", "893", "894", "895", "896", "897", "898", "899", "900", "901", "902", "903", "904", "905", "906", "907", "908", "909", "910", "911", "912", "913", "914", "915", "916", "917", "918", "919", "920", "921", "922", "923", "924", "925", "926", "927", "928", "929", "930", "931", "932", "933", "934", "935", "936", "937", "938", "939", "940", "941", "942", "943", "944", "945", "946", "947", "948", "949", "950", "951", "952", "953", "954", "955", "956", "957", "958", "959", "960", "961", "962", "963", "964", "965", "966", "967", "968", "969", "970", "971", "972", "973", "974", "975", "976", "977", "978", "979", "980", "981", "982", "983", "984", "985", "986", "987", "988", "989", "990", "991", "992", "993", "994", "995", "996", "997", "998", "999", "1000", "1001", "1002", "1003", "1004", "1005", "1006", "1007", "1008", "1009", "1010", "1011", "1012", "1013", "1014", "1015", "1016", "1017", "1018", "1019", "1020", "1021", "1022", "1023", "1024", "1025", "1026", "1027", "1028", "1029", "1030", "1031", "1032", "1033", "1034", "1035", "1036", "1037", "1038", "1039", "1040", "1041", "1042", "1043", "1044", "1045", "1046", "1047", "1048", "1049", "1050", "1051", "1052", "1053", "1054", "1055", "1056", "1057", "1058", "1059", "1060", "1061", "1062", "1063", "1064", "1065", "1066", "1067", "1068", "1069", "1070", "1071", "1072", "1073", "1074", "1075", "1076", "1077", "1078", "1079", "1080", "1081", "1082", "1083", "1084", "1085", "1086", "1087", "1088", "1089", "1090", "1091", "1092", "1093", "1094", "1095", "1096", "1097", "1098", "1099", "1100", "1101", "1102", "1103", "1104", "1105", "1106", "1107", "1108", "1109", "1110", "1111", "1112", "1113", "1114", "1115", "1116", "1117", "1118", "1119", "1120", "1121", "1122", "1123", "1124", "1125", "1126", "1127", "1128", "1129", "1130", "1131", "1132", "1133", "1134", "1135", "1136", "1137", "1138", "1139", "1140", "1141", "1142", "1143", "1144", "1145", "1146", "1147", "1148", "1149", "1150", "1151", "1152", "1153", "1154", "1155", "1156", "1157", "1158", "1159", "1160", "1161", "1162", "1163", "1164", "1165", "1166", "1167", "1168", "1169", "1170", "1171", "1172", "1173", "1174", "1175", "1176", "1177", "1178", "1179", "1180", "1181", "1182", "1183", "1184", "1185", "1186", "1187", "1188", "1189", "1190", "1191", "1192", "1193", "1194", "1195", "1196", "1197", "1198", "1199", "1200", "1201", "1202", "1203", "1204", "1205", "1206", "1207", "1208", "1209", "1210", "1211", "1212", "1213", "1214", "1215", "1216", "1217", "1218", "1219", "1220", "1221", "1222", "1223", "1224", "1225", "1226", "1227", "1228", "1229", "1230", "1231", "1232", "1233", "1234", "1235", "1236", "1237", "1238", "1239", "1240", "1241", "1242", "1243", "1244", "1245", "1246", "1247", "1248", "1249", "1250", "1251", "1252", "1253", "1254", "1255", "1256", "1257", "1258", "1259", "1260", "1261", "1262", "1263", "1264", "1265", "1266", "1267", "1268", "1269", "1270", "1271", "1272", "1273", "1274", "1275", "1276", "1277", "1278", "1279", "1280", "1281", "1282", "1283", "1284", "1285", "1286", "1287", "1288", "1289", "1290", "1291", "1292", "1293", "1294", "1295", "1296", "1297", "1298", "1299", "1300", "1301", "1302", "1303", "1304", "1305", "1306", "1307", "1308", "1309", "1310", "1311", "1312", "1313", "1314", "1315", "1316", "1317", "1318", "1319", "1320", "1321", "1322", "1323", "1324", "1325", "1326", "1327", "1328", "1329", "1330", "1331", "1332", "1333", "1334", "1335", "1336", "1337", "1338", "1339", "1340", "1341", "1342", "1343", "1344", "1345", "1346", "1347", "1348", "1349", "1350", "1351", "1352", "1353", "1354", "1355", "1356", "1357", "1358", "1359", "1360", "1361", "1362", "1363", "1364", "1365", "1366", "1367", "1368", "1369", "1370", "1371", "1372", "1373", "1374", "1375", "1376", "1377", "1378", "1379", "1380", "1381", "1382", "1383", "1384", "1385", "1386", "1387", "1388", "1389", "1390", "1391", "1392", "1393", "1394", "1395", "1396", "1397", "1398", "1399", "1400", "1401", "1402", "1403", "1404", "1405", "1406", "1407", "1408", "1409", "1410", "1411", "1412", "1413", "1414", "1415", "1416", "1417", "1418", "1419", "1420", "1421", "1422", "1423", "1424", "1425", "1426", "1427", "1428", "1429", "1430", "1431", "1432", "1433", "1434", "1435", "1436", "1437", "1438", "1439", "1440", "1441", "1442", "1443", "1444", "1445", "1446", "1447", "1448", "1449", "1450", "1451", "1452", "1453", "1454", "1455", "1456", "1457", "1458", "1459", "1460", "1461", "1462", "1463", "1464", "1465", "1466", "1467", "1468", "1469", "1470", "1471", "1472", "1473", "1474", "1475", "1476", "1477", "1478", "1479", "1480", "1481", "1482", "1483", "1484", "1485", "1486", "1487", "1488", "1489", "1490", "1491", "1492", "1493", "1494", "1495", "1496", "1497", "1498", "1499", "1500", "1501", "1502", "1503", "1504", "1505", "1506", "1507", "1508", "1509", "1510", "1511", "1512", "1513", "1514", "1515", "1516", "1517", "1518", "1519", "1520", "1521", "1522", "1523", "1524", "1525", "1526", "1527", "1528", "1529", "1530", "1531", "1532", "1533", "1534", "1535", "1536", "1537", "1538", "1539", "1540", "1541", "1542", "1543", "1544", "1545", "1546", "1547", "1548", "1549", "1550", "1551", "1552", "1553", "1554", "1555", "1556", "1557", "1558", "1559", "1560", "1561", "1562", "1563", "1564", "1565", "1566", "1567", "1568", "1569", "1570", "1571", "1572", "1573", "1574", "1575", "1576", "1577", "1578", "1579", "1580", "1581", "1582", "1583", "1584", "1585", "1586", "1587", "1588", "1589", "1590", "1591", "1592", "1593", "1594", "1595", "1596", "1597", "1598", "1599", "1600", "1601", "1602", "1603", "1604", "1605", "1606", "1607", "1608", "1609", "1610", "1611", "1612", "1613", "1614", "1615", "1616", "1617", "1618", "1619", "1620", "1621", "1622", "1623", "1624", "1625", "1626", "1627", "1628", "1629", "1630", "1631", "1632", "1633", "1634", "1635", "1636", "1637", "1638", "1639", "1640", "1641", "1642", "1643", "1644", "1645", "1646", "1647", "1648", "1649", "1650", "1651", "1652", "1653", "1654", "1655", "1656", "1657", "1658", "1659", "1660", "1661", "1662", "1663", "1664", "1665", "1666", "1667", "1668", "1669", "1670", "1671", "1672", "1673", "1674", "1675", "1676", "1677", "1678", "1679", "1680", "1681", "1682", "1683", "1684", "1685", "1686", "1687", "1688", "1689", "1690", "1691", "1692", "1693", "1694", "1695", "1696", "1697", "1698", "1699", "1700", "1701", "1702", "1703", "1704", "1705", "1706", "1707", "1708", "1709", "1710", "1711", "1712", "1713", "1714", "1715", "1716", "1717", "1718", "1719", "1720", "1721", "1722", "1723", "1724", "1725", "1726", "1727", "1728", "1729", "1730", "1731", "1732", "1733", "1734", "1735", "1736", "1737", "1738", "1739", "1740", "1741", "1742", "1743", "1744", "1745", "1746", "1747", "1748", "1749", "1750", "1751", "1752", "1753", "1754", "1755", "1756", "1757", "1758", "1759", "1760", "1761", "1762", "1763", "1764", "1765", "1766", "1767", "1768", "1769", "1770", "1771", "1772", "1773", "1774", "1775", "1776", "1777", "1778", "1779", "1780", "1781", "1782", "1783", "1784", "1785", "1786", "1787", "1788", "1789", "1790", "1791", "1792", "1793", "1794", "1795", "1796", "1797", "1798", "1799", "1800", "1801", "1802", "1803", "1804", "1805", "1806", "1807", "1808", "1809", "1810", "1811", "1812", "1813", "1814", "1815", "1816", "1817", "1818", "1819", "1820", "1821", "1822", "1823", "1824", "1825", "1826", "1827", "1828", "1829", "1830"})
        Me.Face_ID_bx.Location = New System.Drawing.Point(70, 19)
        Me.Face_ID_bx.Name = "Face_ID_bx"
        Me.Face_ID_bx.Size = New System.Drawing.Size(60, 21)
        Me.Face_ID_bx.TabIndex = 1
        Me.Face_ID_bx.Visible = False
        '
        'Hair_ID_bx
        '
        Me.Hair_ID_bx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Hair_ID_bx.FormattingEnabled = True
        Me.Hair_ID_bx.Items.AddRange(New Object() {"No", "3906", "3907", "3908", "3909", "3910", "3911", "3912", "3913", "3914", "3915", "3916", "3917", "3918", "3919", "3920", "3921", "3922", "3923", "3924", "3925", "3926", "3927", "3928", "3929", "3930", "3931", "3932", "3933", "3934", "3935", "3936", "3937", "3938", "3939", "3940", "3941", "3942", "3943", "3944", "3945", "3946", "3947", "3948", "3949", "3950", "3951", "3952", "3953", "3954", "3955", "3956", "3957", "3958", "3959", "3960", "3961", "3962", "3963", "3964", "3965", "3966", "3967", "3968", "3969", "3970", "3971", "3972", "3973", "3974", "3975", "3976", "3977", "3978", "3979", "3980", "3981", "3982", "3983", "3984", "3985", "3986", "3987", "3988", "3989", "3990", "3991", "3992", "3993", "3994", "3995", "3996", "3997", "3998", "3999", "4000", "4001", "4002", "4003", "4004", "4005", "4006", "4007", "4008", "4009", "4010", "4011", "4012", "4013", "4014", "4015", "4016", "4017", "4018", "4019", "4020", "4021", "4022", "4023", "4024", "4025", "4026", "4027", "4028", "4029", "4030", "4031", "4032", "4033", "4034", "4035", "4036", "4037", "4038", "4039", "4040", "4041", "4042", "4043", "4044", "4045", "4046", "4047", "4048", "4049", "4050", "4051", "4052", "4053", "4054", "4055", "4056", "4057", "4058", "4059", "4060", "4061", "4062", "4063", "4064", "4065", "4066", "4067", "4068", "4069", "4070", "4071", "4072", "4073", "4074", "4075", "4076", "4077", "4078", "4079", "4080", "4081", "4082", "4083", "4084", "4085", "4086", "4087", "4088", "4089", "4090", "4091", "4092", "4093", "4094", "4095", "4096", "4097", "4098", "4099", "4100", "4101", "4102", "4103", "4104", "4105", "4106", "4107", "4108", "4109", "4110", "4111", "4112", "4113", "4114", "4115", "4116", "4117", "4118", "4119", "4120", "4121", "4122", "4123", "4124", "4125", "4126", "4127", "4128", "4129", "4130", "4131", "4132", "4133", "4134", "4135", "4136", "4137", "4138", "4139", "4140", "4141", "4142", "4143", "4144", "4145", "4146", "4147", "4148", "4149", "4150", "4151", "4152", "4153", "4154", "4155", "4156", "4157", "4158", "4159", "4160", "4161", "4162", "4163", "4164", "4165", "4166", "4167", "4168", "4169", "4170", "4171", "4172", "4173", "4174", "4175", "4176", "4177", "4178", "4179", "4180", "4181", "4182", "4183", "4184", "4185", "4186", "4187", "4188", "4189", "4190", "4191", "4192", "4193", "4194", "4195", "4196", "4197", "4198", "4199", "4200", "4201", "4202", "4203", "4204", "4205", "4206", "4207", "4208", "4209", "4210", "4211", "4212", "4213", "4214", "4215", "4216", "4217", "4218", "4219", "4220", "4221", "4222", "4223", "4224", "4225", "4226", "4227", "4228", "4229", "4230", "4231", "4232", "4233", "4234", "4235", "4236", "4237", "4238", "4239", "4240", "4241", "4242", "4243", "4244", "4245", "4246", "4247", "4248", "4249", "4250", "4251", "4252", "4253", "4254", "4255", "4256", "4257", "4258", "4259", "4260", "4261", "4262", "4263", "4264", "4265", "4266", "4267", "4268", "4269", "4270", "4271", "4272", "4273", "4274", "4275", "4276", "4277", "4278", "4279", "4280", "4281", "4282", "4283", "4284", "4285", "4286", "4287", "4288", "4289", "4290", "4291", "4292", "4293", "4294", "4295", "4296", "4297", "4298", "4299", "4300", "4301", "4302", "4303", "4304", "4305", "4306", "4307", "4308", "4309", "4310", "4311", "4312", "4313", "4314", "4315", "4316", "4317", "4318", "4319", "4320", "4321", "4322", "4323", "4324", "4325", "4326", "4327", "4328", "4329", "4330", "4331", "4332", "4333", "4334", "4335", "4336", "4337", "4338", "4339", "4340", "4341", "4342", "4343", "4344", "4345", "4346", "4347", "4348", "4349", "4350", "4351", "4352", "4353", "4354", "4355", "4356", "4357", "4358", "4359", "4360", "4361", "4362", "4363", "4364", "4365", "4366", "4367", "4368", "4369", "4370", "4371", "4372", "4373", "4374", "4375", "4376", "4377", "4378", "4379", "4380", "4381", "4382", "4383", "4384", "4385", "4386", "4387", "4388", "4389", "4390", "4391", "4392", "4393", "4394", "4395", "4396", "4397", "4398", "4399", "4400", "4401", "4402", "4403", "4404", "4405", "4406", "4407", "4408", "4409", "4410", "4411", "4412", "4413", "4414", "4415", "4416", "4417", "4418", "4419", "4420", "4421", "4422", "4423", "4424", "4425", "4426", "4427", "4428", "4429", "4430", "4431", "4432", "4433", "4434", "4435", "4436", "4437", "4438", "4439", "4440", "4441", "4442", "4443", "4444", "4445", "4446", "4447", "4448", "4449", "4450", "4451", "4452", "4453", "4454", "4455", "4456", "4457", "4458", "4459", "4460", "4461", "4462", "4463", "4464", "4465", "4466", "4467", "4468", "4469", "4470", "4471", "4472", "4473", "4474", "4475", "4476", "4477", "4478", "4479", "4480", "4481", "4482", "4483", "4484", "4485", "4486", "4487", "4488", "4489", "4490", "4491", "4492", "4493", "4494", "4495", "4496", "4497", "4498", "4499", "4500", "4501", "4502", "4503", "4504", "4505", "4506", "4507", "4508", "4509", "4510", "4511", "4512", "4513", "4514", "4515", "4516", "4517", "4518", "4519", "4520", "4521", "4522", "4523", "4524", "4525", "4526", "4527", "4528", "4529", "4530", "4531", "4532", "4533", "4534", "4535", "4536", "4537", "4538", "4539", "4540", "4541", "4542", "4543", "4544", "4545", "4546", "4547", "4548", "4549", "4550", "4551", "4552", "4553", "4554", "4555", "4556", "4557", "4558", "4559", "4560", "4561", "4562", "4563", "4564", "4565", "4566", "4567", "4568", "4569", "4570", "4571", "4572", "4573", "4574", "4575", "4576", "4577", "4578", "4579", "4580", "4581", "4582", "4583", "4584", "4585", "4586", "4587", "4588", "4589", "4590", "4591", "4592", "4593", "4594", "4595", "4596", "4597", "4598", "4599", "4600", "4601", "4602", "4603", "4604", "4605", "4606", "4607", "4608", "4609", "4610", "4611", "4612", "4613", "4614", "4615", "4616", "4617", "4618", "4619", "4620", "4621", "4622", "4623", "4624", "4625", "4626", "4627", "4628", "4629", "4630", "4631", "4632", "4633", "4634", "4635", "4636", "4637", "4638", "4639", "4640", "4641", "4642", "4643", "4644", "4645", "4646", "4647", "4648", "4649", "4650", "4651", "4652", "4653", "4654", "4655", "4656", "4657", "4658", "4659", "4660", "4661", "4662", "4663", "4664", "4665", "4666", "4667", "4668", "4669", "4670", "4671", "4672", "4673", "4674", "4675", "4676", "4677", "4678", "4679", "4680", "4681", "4682", "4683", "4684", "4685", "4686", "4687", "4688", "4689", "4690", "4691", "4692", "4693", "4694", "4695", "4696", "4697", "4698", "4699", "4700", "4701", "4702", "4703", "4704", "4705", "4706", "4707", "4708", "4709", "4710", "4711", "4712", "4713", "4714", "4715", "4716", "4717", "4718", "4719", "4720", "4721", "4722", "4723", "4724", "4725", "4726", "4727", "4728", "4729", "4730", "4731", "4732", "4733", "4734", "4735", "4736", "4737", "4738", "4739", "4740", "4741", "4742", "4743", "4744", "4745", "4746", "4747", "4748", "4749", "4750", "4751", "4752", "4753", "4754", "4755", "4756", "4757", "4758", "4759", "4760", "4761", "4762", "4763", "4764", "4765", "4766", "4767", "4768", "4769", "4770", "4771", "4772", "4773", "4774", "4775", "4776", "4777", "4778", "4779", "4780", "4781", "4782", "4783", "4784", "4785", "4786", "4787", "4788", "4789", "4790", "4791", "4792", "4793", "4794", "4795", "4796", "4797", "4798", "4799", "4800", "4801", "4802", "4803", "4804", "4805", "4806", "4807", "4808", "4809", "4810", "4811", "4812", "4813", "4814", "4815", "4816", "4817", "4818", "4819", "4820", "4821", "4822", "4823", "4824", "4825", "4826", "4827", "4828", "4829", "4830", "4831", "4832", "4833", "4834", "4835", "4836", "4837", "4838", "4839", "4840", "4841", "4842", "4843", "4844", "4845", "4846", "4847", "4848", "4849", "4850", "4851", "4852", "4853", "4854", "4855", "4856", "4857", "4858", "4859", "4860", "4861", "4862", "4863", "4864", "4865", "4866", "4867", "4868", "4869", "4870", "4871", "4872", "4873", "4874", "4875", "4876", "4877", "4878", "4879", "4880", "4881", "4882", "4883", "4884", "4885", "4886", "4887", "4888", "4889", "4890", "4891", "4892", "4893", "4894", "4895", "4896", "4897", "4898", "4899", "4900", "4901", "4902", "4903", "4904", "4905", "4906", "4907", "4908", "4909", "4910", "4911", "4912", "4913", "4914", "4915", "4916", "4917", "4918", "4919", "4920", "4921", "4922", "4923", "4924", "4925", "4926", "4927", "4928", "4929", "4930", "4931", "4932", "4933", "4934", "4935", "4936", "4937", "4938", "4939", "4940", "4941", "4942", "4943", "4944", "4945", "4946", "4947", "4948", "4949", "4950", "4951", "4952", "4953", "4954", "4955", "4956", "4957", "4958", "4959", "4960", "4961", "4962", "4963", "4964", "4965", "4966", "4967", "4968", "4969", "4970", "4971", "4972", "4973", "4974", "4975", "4976", "4977", "4978", "4979", "4980", "4981", "4982", "4983", "4984", "4985", "4986", "4987", "4988", "4989", "4990", "4991", "4992", "4993", "4994", "4995", "4996", "4997", "4998", "4999", "5000", "5001", "5002", "5003", "5004", "5005", "5006", "5007", "5008", "5009", "5010", "5011", "5012", "5013", "5014", "5015", "5016", "5017", "5018", "5019", "5020", "5021", "5022", "5023", "5024", "5025", "5026", "5027", "5028", "5029", "5030", "5031", "5032", "5033", "5034", "5035", "5036", "5037", "5038", "5039", "5040", "5041", "5042", "5043", "5044", "5045", "5046", "5047", "5048", "5049", "5050", "5051", "5052", "5053", "5054", "5055", "5056", "5057", "5058", "5059", "5060", "5061", "5062", "5063", "5064", "5065", "5066", "5067", "5068", "5069", "5070", "5071", "5072", "5073", "5074", "5075", "5076", "5077", "5078", "5079", "5080", "5081", "5082", "5083", "5084", "5085", "5086", "5087", "5088", "5089", "5090", "5091", "5092", "5093", "5094", "5095", "5096", "5097", "5098", "5099", "5100", "5101", "5102", "5103", "5104", "5105", "5106", "5107", "5108", "5109", "5110", "5111", "5112", "5113", "5114", "5115", "5116", "5117", "5118", "5119", "5120", "5121", "5122", "5123", "5124", "5125", "5126", "5127", "5128", "5129", "5130", "5131", "5132", "5133", "5134", "5135", "5136", "5137", "5138", "5139", "5140", "5141", "5142", "5143", "5144", "5145", "5146", "5147", "5148", "5149", "5150", "5151", "5152", "5153", "5154", "5155", "5156", "5157", "5158", "5159", "5160", "5161", "5162", "5163", "5164", "5165", "5166", "5167", "5168", "5169", "5170", "5171", "5172", "5173", "5174", "5175", "5176", "5177", "5178", "5179", "5180", "5181", "5182", "5183", "5184", "5185", "5186", "5187", "5188", "5189", "5190", "5191", "5192", "5193", "5194", "5195", "5196", "5197", "5198", "5199", "5200", "5201", "5202", "5203", "5204", "5205", "5206", "5207", "5208", "5209", "5210", "5211", "5212", "5213", "5214", "5215", "5216", "5217", "5218", "5219", "5220", "5221", "5222", "5223", "5224", "5225", "5226", "5227", "5228", "5229", "5230", "5231", "5232", "5233", "5234", "5235", "5236", "5237", "5238", "5239", "5240", "5241", "5242", "5243", "5244", "5245", "5246", "5247", "5248", "5249", "5250", "5251", "5252", "5253", "5254", "5255", "5256", "5257", "5258", "5259", "5260", "5261", "5262", "5263", "5264", "5265", "5266", "5267", "5268", "5269", "5270", "5271", "5272", "5273", "5274", "5275", "5276", "5277", "5278", "5279", "5280", "5281", "5282", "5283", "5284", "5285", "5286", "5287", "5288", "5289", "5290", "5291", "5292", "5293", "5294", "5295", "5296", "5297", "5298", "5299", "5300", "5301", "5302", "5303", "5304", "5305", "5306", "5307", "5308", "5309", "5310", "5311", "5312", "5313", "5314", "5315", "5316", "5317", "5318", "5319", "5320", "5321", "5322", "5323", "5324", "5325", "5326", "5327", "5328", "5329", "5330", "5331", "5332", "5333", "5334", "5335", "5336", "5337", "5338", "5339", "5340", "5341", "5342", "5343", "5344", "5345", "5346", "5347", "5348", "5349", "5350", "5351", "5352", "5353", "5354", "5355", "5356", "5357", "5358", "5359", "5360", "5361", "5362", "5363", "5364", "5365", "5366", "5367", "5368", "5369", "5370", "5371", "5372", "5373", "5374", "5375", "5376", "5377", "5378", "5379", "5380", "5381", "5382", "5383", "5384", "5385", "5386", "5387", "5388", "5389", "5390", "5391", "5392", "5393", "5394", "5395", "5396", "5397", "5398", "5399", "5400", "5401", "5402", "5403", "5404", "5405", "5406", "5407", "5408", "5409", "5410", "5411", "5412", "5413", "5414", "5415", "5416", "5417", "5418", "5419", "5420", "5421", "5422", "5423", "5424", "5425", "5426", "5427", "5428", "5429", "5430", "5431", "5432", "5433", "5434", "5435", "5436", "5437", "5438", "5439", "5440", "5441", "5442", "5443", "5444", "5445", "5446", "5447", "5448", "5449", "5450", "5451", "5452", "5453", "5454", "5455", "5456", "5457", "5458", "5459", "5460", "5461", "5462", "5463", "5464", "5465", "5466", "5467", "5468", "5469", "5470", "5471", "5472", "5473", "5474", "5475", "5476", "5477", "5478", "5479", "5480", "5481", "5482", "5483", "5484", "5485", "5486", "5487", "5488", "5489", "5490", "5491", "5492", "5493", "5494", "5495", "5496", "5497", "5498", "5499", "5500", "5501", "5502", "5503", "5504", "5505", "5506", "5507", "5508", "5509", "5510", "5511", "5512", "5513", "5514", "5515", "5516", "5517", "5518", "5519", "5520", "5521", "5522", "5523", "5524", "5525", "5526", "5527", "5528", "5529", "5530", "5531", "5532", "5533", "5534", "5535", "5536", "5537", "5538", "5539", "5540", "5541", "5542", "5543", "5544", "5545", "5546", "5547", "5548", "5549", "5550", "5551", "5552", "5553", "5554", "5555", "5556", "5557", "5558", "5559", "5560", "5561", "5562", "5563", "5564", "5565", "5566", "5567", "5568", "5569", "5570", "5571", "5572", "5573", "5574", "5575", "5576", "5577", "5578", "5579", "5580", "5581", "5582", "5583", "5584", "5585", "5586", "5587", "5588", "5589", "5590", "5591", "5592", "5593", "5594", "5595", "5596", "5597", "5598", "5599", "5600", "5601", "5602", "5603", "5604", "5605"})
        Me.Hair_ID_bx.Location = New System.Drawing.Point(134, 19)
        Me.Hair_ID_bx.Name = "Hair_ID_bx"
        Me.Hair_ID_bx.Size = New System.Drawing.Size(60, 21)
        Me.Hair_ID_bx.TabIndex = 2
        Me.Hair_ID_bx.Visible = False
        '
        'InjuryI
        '
        Me.InjuryI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InjuryI.FormattingEnabled = True
        Me.InjuryI.Items.AddRange(New Object() {"A", "B", "C"})
        Me.InjuryI.Location = New System.Drawing.Point(198, 19)
        Me.InjuryI.Name = "InjuryI"
        Me.InjuryI.Size = New System.Drawing.Size(60, 21)
        Me.InjuryI.TabIndex = 3
        Me.InjuryI.Visible = False
        '
        'StrongerFootCmb
        '
        Me.StrongerFootCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StrongerFootCmb.FormattingEnabled = True
        Me.StrongerFootCmb.Items.AddRange(New Object() {"Right", "Left"})
        Me.StrongerFootCmb.Location = New System.Drawing.Point(6, 44)
        Me.StrongerFootCmb.Name = "StrongerFootCmb"
        Me.StrongerFootCmb.Size = New System.Drawing.Size(60, 21)
        Me.StrongerFootCmb.TabIndex = 4
        Me.StrongerFootCmb.Visible = False
        '
        'Age
        '
        Me.Age.Location = New System.Drawing.Point(70, 44)
        Me.Age.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Age.Name = "Age"
        Me.Age.Size = New System.Drawing.Size(60, 20)
        Me.Age.TabIndex = 5
        Me.Age.Visible = False
        '
        'PL_Boot_bx
        '
        Me.PL_Boot_bx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PL_Boot_bx.FormattingEnabled = True
        Me.PL_Boot_bx.Items.AddRange(New Object() {"WEPES Heritage II Black / Black", "adidas adipower Predator White / Ultra Liliac", "adidas adipower Predator Sharp Blue / Met. Electricity", "adidas adizero F50 Prime Electricity / Anodized Sharp Purple", "adidas adiPure IV White / Black / Gold", "Nike CTR360 Maestri II Elite White / Yellow", "Nike Mercurial Vapor Superfly III Purple", "Nike Total 90 Laser Elite White / Blue", "Nike Tiempo Legend Elite Dark Red", "Puma PowerCat 1.10 Black / White / Fluo Orange", "Puma v1.11 i Fluo Green / Midnight Navy / White", "Puma King Finale i Black / White / Puma Red", "Umbro Speciali R White / Black / High Risk Red", "Umbro GT Yellow / Black / Silver", "Umbro Geometra White / Black / High Risk Red", "Mizuno Wave Ignitus II Blue Danube / Dress Blue / White", "Mizuno Supersonic Wave II Pearl / Blue Danube / Black", "Mizuno Morelia Pearl / Evergreen / Cyber Yellow", "WEPES Heritage II White / Black", "WEPES Heritage II Dark Red / White / Black", "WEPES Heritage II White / Red", "WEPES Heritage II White / Blue / Cyan", "WEPES Heritage II Black / White", "WEPES EX II White / Navy", "WEPES EX II Silver / Black / Gold", "WEPES EX II White / Gold / Black", "WEPES SP1000 Electronic", "WEPES SP1000 Cyan", "WEPES SP1000 Puple / Honeydew", "WEPES Classic Black / White", "WEPES Classic Black / White", "adidas adipower Predator Black/Electricity Pred ", "adidas adizero F50 Prime Anodized Blue / White / Macaw", "adidas adizero F50 Prime Anodized Purple / White / Infrared", "adidas adiPure IV Black / Electricity", "adidas adiPure IV Black / Blue", "Nike CTR360 Maestri II Elite Black / White Challege Red", "Nike Mercurial Vapor Superfly III Yellow Volt", "Nike Mercurial Vapor Superfly III White", "Nike Total 90 Laser Elite Metallic Blue", "Nike Tiempo Legend IV Elite Black / Orange", "Puma PowerCat 1.10 Puma Red / Black / Puma Silver", "Puma v1.11 i Black / White / Blazing Yellow", "Puma King Finale Special Pack i Black / Black / Team Gold", "Adidas AdiPower Predator Black / Warning / White", "Adidas AdiPower Predator White / Predator Sharp Blue Met. / Black / Warning", "Adidas F50 Adizero High Energy / Electricity / White", "Adidas F50 Adizero Black / Warning / Electricity", "Nike CTR360 Complete Control Kanga Lite / Carbon Fiber Chasis", "Nike Mercurial Explosive Speed Grey / Pink / NavyBlue", "Nike T90 Deadly Strike White / Orange / Balck", "Nike Tiempo Legen IV Elite White / Gold", "Umbro Speciali 92 Black / White / Gold", "Umbro GT II  Blue Radiance / Black / Orange Popsicle", "Umbro Geometra Black / White / Vived Blue / SV Yellow", "Mizuno Ignitus II Purple / Gold", "Mizuno Supersonic Wave II Pearl / Black / Pink", "Mizuno Morelia NEO Green / Black / Chinese Red"})
        Me.PL_Boot_bx.Location = New System.Drawing.Point(134, 44)
        Me.PL_Boot_bx.Name = "PL_Boot_bx"
        Me.PL_Boot_bx.Size = New System.Drawing.Size(60, 21)
        Me.PL_Boot_bx.TabIndex = 6
        Me.PL_Boot_bx.Visible = False
        '
        'Nationality
        '
        Me.Nationality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nationality.FormattingEnabled = True
        Me.Nationality.Items.AddRange(New Object() {"Afghanistan", "Aland Islands", "Albania", "Algeria", "American Samoa", "Andorra", "Angola", "Anguilla", "Antarctica", "Antiqua and Barbuda", "Argentina", "Armenia", "Aruba", "Australia", "Austria", "Azerbaijan", "Bahrain", "Bangladesh", "Barbados", "Belarus", "Belgium", "Belize", "Benin", "Bermuda", "Bhutan", "Bolivia", "Bosnia and Herzegovina", "Botswana", "Bouvet", "Brazil", "Brit. Indian Ocean Terr.", "British Virgin Islands", "Brune", "Bulgaria", "Burkina Faso", "Burundi", "Cambodia", "Cameroon", "Canada", "Cape Verde", "Cayman", "Central African Republic", "Cocos Islands", "Colombia", "Congo", "Cook Islands", "Costa Rica", "Cote d'Ivoire", "Croatia", "Cuba", "Cyprus", "Czech Republic", "Denmark", "Djibouti", "Dominica", "Dominican Republic", "Dr Congo", "East Timor", "Ecuador", "Egypt", "El Salvador", "England", "Equatorial Guinea", "Eritrea", "Estonia", "Ethiopia", "Falkland Islands", "Faroe Islands", "Fiji", "Finland", "France", "French Guiana", "French Polynesia", "French South Territories", "Gabon", "Gambia", "Georgia", "Germany", "Ghana", "Gibraltar", "Greece", "Greenland", "Grenada", "Guadeloupe", "Guam", "Guatemala", "Guernsey", "Guinea", "Guinea-Bissau", "Gyuana", "Haiti", "Heard Isl. and Mcd Isl.", "Honduras", "Hong Kong", "Hungary", "Chad", "Chile", "China", "Chinese Taipei", "Christmas Island", "Iceland", "India", "Indonesia", "Iran", "Iraq", "Ireland", "Isle Of Man", "Israel", "Italy", "Jamaica", "Japan", "Jersey", "Jordan", "Kazakhstan", "Kenya", "Kiribati", "Kuwait", "Kyrgyz Republic", "Laos", "Latvia", "Lebanon", "Lesotho", "Liberia", "Libya", "Liechtenstein", "Lithuania", "Luxembourg", "Macao", "Macedonia", "Madagascar", "Malawi", "Malaysia", "Maldives", "Mali", "Malta", "Marshall Islands", "Martinique", "Mauritania", "Mauritius", "Mayotte", "Mexico", "Micronesia", "Moldova", "Monaco", "Mongolia", "Montenegro", "Montserrat", "Morocco", "Mozambique", "Myanmar", "Namibia", "Nauru", "Nepal", "Netherlands", "Netherlands Antilles", "New Caledonia", "New Zealand", "Nicaragua", "Niger", "Nigeria", "Niue", "Norfolk Island", "North Korea", "Northern Ireland", "Northern Mariana Islands", "Norway", "Oman", "Pakistan", "Palau", "Palestine", "Panama", "Papua New Guinea", "Paraguay", "Peru", "Philippines", "Pitcairn Islands", "Poland", "Portugal", "Puerto Rico", "Qatar", "Réunion", "Romania", "Russia", "Rwanda", "S. Georgia & S. Sand Isl.", "St. Barthelemy", "St. Helena", "St. Kitts and Nevis", "St. Lucia", "St. Martin", "St. Pierre and Miquelon", "Samoa", "San Marino", "Sao Tome and Principe", "Saudi Arabia", "Scotland", "Senegal", "Serbia", "Seychelles", "Sierra Leone", "Singapore", "St. Maarten", "Slovakia", "Slovenia", "Solomon Islands", "Somalia", "South Africa", "South Korea", "Spain", "Sri Lanka", "St. Vincent & Grenadines", "Sudan", "Suriname", "Svalbard and Jan Mayen", "Swaziland", "Sweden", "Switzerland", "Syria", "Tahiti", "Tajikistan", "Tanzania", "Thailand", "The Bahamas", "The Comoros", "Togo", "Tokelau", "Tonga", "Trinidad and Tobago", "Tunisia", "Turkey", "Turkmenistan", "Turks and Caicos Islands", "Tuvalu", "U.S. Minor Outlying Isl.", "U.S. Virgin Islands", "Uae", "Uganda", "Ukraine", "Uruguay", "Usa", "Uzbekistan", "Vanuatu", "Vatican City", "Venezuela", "Vietnam", "Wales", "Wallis and Futuna", "Western Sahara", "Yemen", "Zambia", "Zimbabwe", "Free Nationality"})
        Me.Nationality.Location = New System.Drawing.Point(198, 44)
        Me.Nationality.Name = "Nationality"
        Me.Nationality.Size = New System.Drawing.Size(60, 21)
        Me.Nationality.TabIndex = 7
        Me.Nationality.Visible = False
        '
        'Dribble
        '
        Me.Dribble.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Dribble.FormattingEnabled = True
        Me.Dribble.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.Dribble.Location = New System.Drawing.Point(6, 69)
        Me.Dribble.Name = "Dribble"
        Me.Dribble.Size = New System.Drawing.Size(60, 21)
        Me.Dribble.TabIndex = 8
        Me.Dribble.Visible = False
        '
        'Dropkick
        '
        Me.Dropkick.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Dropkick.FormattingEnabled = True
        Me.Dropkick.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.Dropkick.Location = New System.Drawing.Point(70, 69)
        Me.Dropkick.Name = "Dropkick"
        Me.Dropkick.Size = New System.Drawing.Size(60, 21)
        Me.Dropkick.TabIndex = 9
        Me.Dropkick.Visible = False
        '
        'Penalty
        '
        Me.Penalty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Penalty.FormattingEnabled = True
        Me.Penalty.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.Penalty.Location = New System.Drawing.Point(134, 69)
        Me.Penalty.Name = "Penalty"
        Me.Penalty.Size = New System.Drawing.Size(60, 21)
        Me.Penalty.TabIndex = 10
        Me.Penalty.Visible = False
        '
        'FreeKick
        '
        Me.FreeKick.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FreeKick.FormattingEnabled = True
        Me.FreeKick.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11"})
        Me.FreeKick.Location = New System.Drawing.Point(198, 69)
        Me.FreeKick.Name = "FreeKick"
        Me.FreeKick.Size = New System.Drawing.Size(60, 21)
        Me.FreeKick.TabIndex = 11
        Me.FreeKick.Visible = False
        '
        'MarketP_bx
        '
        Me.MarketP_bx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MarketP_bx.FormattingEnabled = True
        Me.MarketP_bx.Location = New System.Drawing.Point(6, 94)
        Me.MarketP_bx.Name = "MarketP_bx"
        Me.MarketP_bx.Size = New System.Drawing.Size(60, 21)
        Me.MarketP_bx.TabIndex = 12
        '
        'ComboRegPost_Temp
        '
        Me.ComboRegPost_Temp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRegPost_Temp.FormattingEnabled = True
        Me.ComboRegPost_Temp.Location = New System.Drawing.Point(70, 94)
        Me.ComboRegPost_Temp.Name = "ComboRegPost_Temp"
        Me.ComboRegPost_Temp.Size = New System.Drawing.Size(60, 21)
        Me.ComboRegPost_Temp.TabIndex = 13
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(134, 94)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox1.TabIndex = 14
        '
        'lst_PlayerID
        '
        Me.lst_PlayerID.FormattingEnabled = True
        Me.lst_PlayerID.Location = New System.Drawing.Point(10, 10)
        Me.lst_PlayerID.Name = "lst_PlayerID"
        Me.lst_PlayerID.Size = New System.Drawing.Size(120, 95)
        Me.lst_PlayerID.TabIndex = 8
        Me.lst_PlayerID.Visible = False
        '
        'lstPlayer_Temp
        '
        Me.lstPlayer_Temp.FormattingEnabled = True
        Me.lstPlayer_Temp.Location = New System.Drawing.Point(10, 10)
        Me.lstPlayer_Temp.Name = "lstPlayer_Temp"
        Me.lstPlayer_Temp.Size = New System.Drawing.Size(120, 95)
        Me.lstPlayer_Temp.TabIndex = 9
        Me.lstPlayer_Temp.Visible = False
        '
        'Search_temp
        '
        Me.Search_temp.FormattingEnabled = True
        Me.Search_temp.Location = New System.Drawing.Point(10, 10)
        Me.Search_temp.Name = "Search_temp"
        Me.Search_temp.Size = New System.Drawing.Size(120, 95)
        Me.Search_temp.TabIndex = 10
        Me.Search_temp.Visible = False
        '
        'Need_Find
        '
        Me.Need_Find.AutoSize = True
        Me.Need_Find.Location = New System.Drawing.Point(10, 10)
        Me.Need_Find.Name = "Need_Find"
        Me.Need_Find.TabIndex = 11
        Me.Need_Find.Text = "No"
        Me.Need_Find.Visible = False
        '
        'Player_Edit_Run
        '
        Me.Player_Edit_Run.AutoSize = True
        Me.Player_Edit_Run.Location = New System.Drawing.Point(10, 10)
        Me.Player_Edit_Run.Name = "Player_Edit_Run"
        Me.Player_Edit_Run.TabIndex = 12
        Me.Player_Edit_Run.Text = "No"
        Me.Player_Edit_Run.Visible = False
        '
        'lblIndexPL
        '
        Me.lblIndexPL.AutoSize = True
        Me.lblIndexPL.Location = New System.Drawing.Point(10, 10)
        Me.lblIndexPL.Name = "lblIndexPL"
        Me.lblIndexPL.TabIndex = 13
        Me.lblIndexPL.Text = ""
        Me.lblIndexPL.Visible = False
        '
        'lblProcessKIND_Data
        '
        Me.lblProcessKIND_Data.AutoSize = True
        Me.lblProcessKIND_Data.Location = New System.Drawing.Point(10, 10)
        Me.lblProcessKIND_Data.Name = "lblProcessKIND_Data"
        Me.lblProcessKIND_Data.TabIndex = 14
        Me.lblProcessKIND_Data.Text = ""
        Me.lblProcessKIND_Data.Visible = False
        '
        'lbl_CData
        '
        Me.lbl_CData.AutoSize = True
        Me.lbl_CData.Location = New System.Drawing.Point(10, 10)
        Me.lbl_CData.Name = "lbl_CData"
        Me.lbl_CData.TabIndex = 15
        Me.lbl_CData.Text = ""
        Me.lbl_CData.Visible = False
        '
        'PL_BootLists
        '
        Me.PL_BootLists.FormattingEnabled = True
        Me.PL_BootLists.Items.AddRange(New Object() {"WEPES Heritage II Black / Black", "adidas adipower Predator White / Ultra Liliac", "adidas adipower Predator Sharp Blue / Met. Electricity", "adidas adizero F50 Prime Electricity / Anodized Sharp Purple", "adidas adiPure IV White / Black / Gold", "Nike CTR360 Maestri II Elite White / Yellow", "Nike Mercurial Vapor Superfly III Purple", "Nike Total 90 Laser Elite White / Blue", "Nike Tiempo Legend Elite Dark Red", "Puma PowerCat 1.10 Black / White / Fluo Orange", "Puma v1.11 i Fluo Green / Midnight Navy / White", "Puma King Finale i Black / White / Puma Red", "Umbro Speciali R White / Black / High Risk Red", "Umbro GT Yellow / Black / Silver", "Umbro Geometra White / Black / High Risk Red", "Mizuno Wave Ignitus II Blue Danube / Dress Blue / White", "Mizuno Supersonic Wave II Pearl / Blue Danube / Black", "Mizuno Morelia Pearl / Evergreen / Cyber Yellow", "WEPES Heritage II White / Black", "WEPES Heritage II Dark Red / White / Black", "WEPES Heritage II White / Red", "WEPES Heritage II White / Blue / Cyan", "WEPES Heritage II Black / White", "WEPES EX II White / Navy", "WEPES EX II Silver / Black / Gold", "WEPES EX II White / Gold / Black", "WEPES SP1000 Electronic", "WEPES SP1000 Cyan", "WEPES SP1000 Puple / Honeydew", "WEPES Classic Black / White", "WEPES Classic Black / White", "adidas adipower Predator Black/Electricity Pred ", "adidas adizero F50 Prime Anodized Blue / White / Macaw", "adidas adizero F50 Prime Anodized Purple / White / Infrared", "adidas adiPure IV Black / Electricity", "adidas adiPure IV Black / Blue", "Nike CTR360 Maestri II Elite Black / White Challege Red", "Nike Mercurial Vapor Superfly III Yellow Volt", "Nike Mercurial Vapor Superfly III White", "Nike Total 90 Laser Elite Metallic Blue", "Nike Tiempo Legend IV Elite Black / Orange", "Puma PowerCat 1.10 Puma Red / Black / Puma Silver", "Puma v1.11 i Black / White / Blazing Yellow", "Puma King Finale Special Pack i Black / Black / Team Gold", "Adidas AdiPower Predator Black / Warning / White", "Adidas AdiPower Predator White / Predator Sharp Blue Met. / Black / Warning", "Adidas F50 Adizero High Energy / Electricity / White", "Adidas F50 Adizero Black / Warning / Electricity", "Nike CTR360 Complete Control Kanga Lite / Carbon Fiber Chasis", "Nike Mercurial Explosive Speed Grey / Pink / NavyBlue", "Nike T90 Deadly Strike White / Orange / Balck", "Nike Tiempo Legen IV Elite White / Gold", "Umbro Speciali 92 Black / White / Gold", "Umbro GT II  Blue Radiance / Black / Orange Popsicle", "Umbro Geometra Black / White / Vived Blue / SV Yellow", "Mizuno Ignitus II Purple / Gold", "Mizuno Supersonic Wave II Pearl / Black / Pink", "Mizuno Morelia NEO Green / Black / Chinese Red"})
        Me.PL_BootLists.Location = New System.Drawing.Point(10, 10)
        Me.PL_BootLists.Name = "PL_BootLists"
        Me.PL_BootLists.Size = New System.Drawing.Size(120, 95)
        Me.PL_BootLists.TabIndex = 16
        Me.PL_BootLists.Visible = False
        '
        'NationIdList
        '
        Me.NationIdList.FormattingEnabled = True
        Me.NationIdList.Items.AddRange(New Object() {"1001", "1185", "1165", "1040", "1137", "1166", "1041", "1092", "1130", "1093", "50", "1167", "1094", "57", "21", "1168", "1002", "1003", "1096", "1169", "9", "1097", "1042", "1098", "1004", "1128", "1170", "1043", "1131", "45", "1086", "1120", "1005", "27", "1044", "1045", "1006", "36", "1099", "1046", "1100", "1047", "1149", "44", "1087", "1138", "42", "1051", "24", "1101", "1171", "13", "15", "1052", "1102", "1103", "1050", "1039", "51", "34", "1104", "5", "1053", "1054", "1172", "1055", "1134", "1173", "1139", "18", "8", "1122", "1150", "1132", "1056", "1057", "1174", "14", "1058", "1188", "28", "1125", "1105", "1106", "1151", "1107", "1190", "1059", "1060", "1135", "1108", "1133", "43", "1007", "22", "1048", "47", "54", "1030", "1148", "1175", "1008", "1009", "55", "1010", "1", "1191", "1164", "12", "41", "52", "1192", "1011", "1176", "1061", "1152", "1013", "1035", "1014", "59", "1015", "1062", "1063", "1064", "1177", "1178", "1179", "1016", "1180", "1065", "1066", "1017", "1018", "1067", "1181", "1153", "1109", "1068", "1069", "1088", "40", "1154", "1182", "1193", "1019", "1551", "1110", "32", "1070", "1020", "1071", "1155", "1021", "10", "1111", "1140", "1141", "1112", "1072", "35", "1156", "1157", "1012", "2", "1158", "16", "1022", "1023", "1159", "1024", "1113", "1142", "48", "46", "1025", "1160", "19", "6", "1114", "1026", "1089", "26", "31", "1073", "1136", "1814", "1090", "1115", "1116", "1815", "1126", "1143", "1183", "1074", "56", "3", "38", "1550", "1075", "1076", "1027", "2238", "20", "23", "1144", "1077", "37", "53", "7", "1028", "1117", "1078", "1123", "1194", "1079", "17", "11", "1029", "1145", "1036", "1080", "1031", "1095", "1049", "1081", "1161", "1146", "1118", "33", "29", "1037", "1119", "1162", "1127", "1121", "1032", "1082", "30", "49", "39", "1184", "1147", "1038", "1129", "1033", "4", "1163", "1091", "1034", "1083", "1084", "1376"})
        Me.NationIdList.Location = New System.Drawing.Point(10, 10)
        Me.NationIdList.Name = "NationIdList"
        Me.NationIdList.Size = New System.Drawing.Size(120, 95)
        Me.NationIdList.TabIndex = 17
        Me.NationIdList.Visible = False
        '
        'IndexTmp_List
        '
        Me.IndexTmp_List.FormattingEnabled = True
        Me.IndexTmp_List.Location = New System.Drawing.Point(10, 10)
        Me.IndexTmp_List.Name = "IndexTmp_List"
        Me.IndexTmp_List.Size = New System.Drawing.Size(120, 95)
        Me.IndexTmp_List.TabIndex = 18
        Me.IndexTmp_List.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(626, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Find ID"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(500, 6)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1.TabIndex = 20
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(10, 10)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 95)
        Me.ListBox1.TabIndex = 21
        Me.ListBox1.Visible = False
        '
        'temp_pl_team
        '
        Me.temp_pl_team.FormattingEnabled = True
        Me.temp_pl_team.Location = New System.Drawing.Point(10, 10)
        Me.temp_pl_team.Name = "temp_pl_team"
        Me.temp_pl_team.Size = New System.Drawing.Size(120, 95)
        Me.temp_pl_team.TabIndex = 22
        Me.temp_pl_team.Visible = False
        '
        'txtTemp
        '
        Me.txtTemp.Location = New System.Drawing.Point(10, 10)
        Me.txtTemp.Name = "txtTemp"
        Me.txtTemp.Size = New System.Drawing.Size(120, 20)
        Me.txtTemp.TabIndex = 23
        Me.txtTemp.Visible = False
        '
        'txtTemPING
        '
        Me.txtTemPING.Location = New System.Drawing.Point(10, 10)
        Me.txtTemPING.Name = "txtTemPING"
        Me.txtTemPING.Size = New System.Drawing.Size(120, 20)
        Me.txtTemPING.TabIndex = 24
        Me.txtTemPING.Visible = False
        '
        'cfg_OK
        '
        Me.cfg_OK.AutoSize = True
        Me.cfg_OK.Location = New System.Drawing.Point(10, 10)
        Me.cfg_OK.Name = "cfg_OK"
        Me.cfg_OK.TabIndex = 25
        Me.cfg_OK.Text = "OK"
        Me.cfg_OK.UseVisualStyleBackColor = True
        Me.cfg_OK.Visible = False
        '
        'TeamIDDataList
        '
        Me.TeamIDDataList.FormattingEnabled = True
        Me.TeamIDDataList.Location = New System.Drawing.Point(10, 10)
        Me.TeamIDDataList.Name = "TeamIDDataList"
        Me.TeamIDDataList.Size = New System.Drawing.Size(120, 95)
        Me.TeamIDDataList.TabIndex = 26
        Me.TeamIDDataList.Visible = False
        '
        'TeamListSorted
        '
        Me.TeamListSorted.FormattingEnabled = True
        Me.TeamListSorted.Location = New System.Drawing.Point(10, 10)
        Me.TeamListSorted.Name = "TeamListSorted"
        Me.TeamListSorted.Size = New System.Drawing.Size(120, 95)
        Me.TeamListSorted.TabIndex = 27
        Me.TeamListSorted.Visible = False
        '
        'lst_TeamTemp
        '
        Me.lst_TeamTemp.FormattingEnabled = True
        Me.lst_TeamTemp.Location = New System.Drawing.Point(10, 10)
        Me.lst_TeamTemp.Name = "lst_TeamTemp"
        Me.lst_TeamTemp.Size = New System.Drawing.Size(120, 95)
        Me.lst_TeamTemp.TabIndex = 28
        Me.lst_TeamTemp.Visible = False
        '
        'Genral_IDList
        '
        Me.Genral_IDList.FormattingEnabled = True
        Me.Genral_IDList.Location = New System.Drawing.Point(10, 10)
        Me.Genral_IDList.Name = "Genral_IDList"
        Me.Genral_IDList.Size = New System.Drawing.Size(120, 95)
        Me.Genral_IDList.TabIndex = 29
        Me.Genral_IDList.Visible = False
        '
        'OffsetTransfer
        '
        Me.OffsetTransfer.FormattingEnabled = True
        Me.OffsetTransfer.Items.AddRange(New Object() {"5242880", "5243072", "5243264", "5243456", "5243648", "5243840", "5244032", "5244224", "5244416", "5244608", "5244800", "5244992", "5245184", "5245376", "5245568", "5245760", "5245952", "5246144", "5246336", "5246528", "5246720", "5246912", "5247104", "5247296", "5247488", "5247680", "5247872", "5248064", "5248256", "5248448", "5248640", "5248832", "5249024", "5249216", "5249408", "5249600", "5249792", "5249984", "5250176", "5250368", "5250560", "5250752", "5250944", "5251136", "5251328", "5251520", "5251712", "5251904", "5252096", "5252288", "5252480", "5252672", "5252864", "5253056", "5253248", "5253440", "5253632", "5253824", "5254016", "5254208", "5254400", "5254592", "5254784", "5254976", "5255168", "5255360", "5255552", "5255744", "5255936", "5256128", "5256320", "5256512", "5256704", "5256896", "5257088", "5257280", "5257472", "5257664", "5257856", "5258048", "5258240", "5258432", "5258624", "5258816", "5259008", "5259200", "5259392", "5259584", "5259776", "5259968", "5260160", "5260352", "5260544", "5260736", "5260928", "5261120", "5261312", "5261504", "5261696", "5261888", "5262080", "5262272", "5262464", "5262656", "5262848", "5263040", "5263232", "5263424", "5263616", "5263808", "5264000", "5264192", "5264384", "5264576", "5264768", "5264960", "5265152", "5265344", "5265536", "5265728", "5265920", "5266112", "5266304", "5266496", "5266688", "5266880", "5267072", "5267264", "5267456", "5267648", "5267840", "5268032", "5268224", "5268416", "5268608", "5268800", "5268992", "5269184", "5269376", "5269568", "5269760", "5269952", "5270144", "5270336", "5270528", "5270720", "5270912", "5271104", "5271296", "5271488", "5271680", "5271872", "5272064", "5272256", "5272448", "5272640", "5272832", "5273024", "5273216", "5273408", "5273600", "5273792", "5273984", "5274176", "5274368", "5274560", "5274752", "5274944", "5275136", "5275328", "5275520", "5275712", "5275904", "5276096", "5276288", "5276480", "5276672", "5276864", "5277056", "5277248", "5277440", "5277632", "5277824", "5278016", "5278208", "5278400", "5278592", "5278784", "5278976", "5279168", "5279360", "5279552", "5279744", "5279936", "5280128", "5280320", "5280512", "5280704", "5280896", "5281088", "5281280", "5281472", "5281664", "5281856", "5282048", "5282240", "5282432", "5282624", "5282816", "5283008", "5283200", "5283392", "5283584", "5283776", "5283968", "5284160", "5284352", "5284544", "5284736", "5284928", "5285120", "5285312", "5285504", "5285696", "5285888", "5286080", "5286272", "5286464", "5286656", "5286848", "5287040", "5287232", "5287424", "5287616", "5287808", "5288000", "5288192", "5288384", "5288576", "5288768", "5288960", "5289152", "5289344", "5289536", "5289728", "5289920", "5290112", "5290304", "5290496", "5290688", "5290880", "5291072", "5291264", "5291456", "5291648", "5291840", "5292032", "5292224", "5292416", "5292608", "5292800", "5292992", "5293184", "5293376", "5293568", "5293760", "5293952", "5294144", "5294336", "5294528", "5294720", "5294912", "5295104", "5295296", "5295488", "5295680", "5295872", "5296064", "5296256", "5296448", "5296640", "5296832", "5297024", "5297216", "5297408", "5297600", "5297792", "5297984", "5298176", "5298368", "5298560", "5298752", "5298944", "5299136", "5299328", "5299520", "5299712", "5299904", "5300096", "5300288", "5300480", "5300672", "5300864", "5301056", "5301248", "5301440", "5301632", "5301824", "5302016", "5302208", "5302400", "5302592", "5302784", "5302976", "5303168", "5303360", "5303552", "5303744", "5303936", "5304128", "5304320", "5304512", "5304704", "5304896", "5305088", "5305280", "5305472", "5305664", "5305856", "5306048", "5306240", "5306432", "5306624", "5306816", "5307008", "5307200", "5307392", "5307584", "5307776", "5307968", "5308160", "5308352", "5308544", "5308736", "5308928", "5309120", "5309312", "5309504"})
        Me.OffsetTransfer.Location = New System.Drawing.Point(10, 10)
        Me.OffsetTransfer.Name = "OffsetTransfer"
        Me.OffsetTransfer.Size = New System.Drawing.Size(120, 95)
        Me.OffsetTransfer.TabIndex = 30
        Me.OffsetTransfer.Visible = False
        '
        'OffsetKit
        '
        Me.OffsetKit.FormattingEnabled = True
        Me.OffsetKit.Items.AddRange(New Object() {"5373952", "5374272", "5374592", "5374912", "5375232", "5375552", "5375872", "5376192", "5376512", "5376832", "5377152", "5377472", "5377792", "5378112", "5378432", "5378752", "5379072", "5379392", "5379712", "5380032", "5380352", "5380672", "5380992", "5381312", "5381632", "5381952", "5382272", "5382592", "5382912", "5383232", "5383552", "5383872", "5384192", "5384512", "5384832", "5385152", "5385472", "5385792", "5386112", "5386432", "5386752", "5387072", "5387392", "5387712", "5388032", "5388352", "5388672", "5388992", "5389312", "5389632", "5389952", "5390272", "5390592", "5390912", "5391232", "5391552", "5391872", "5392192", "5392512", "5392832", "5393152", "5393472", "5393792", "5394112", "5394432", "5394752", "5395072", "5395392", "5395712", "5396032", "5396352", "5396672", "5396992", "5397312", "5397632", "5397952", "5398272", "5398592", "5398912", "5399232", "5399552", "5399872", "5400192", "5400512", "5400832", "5401152", "5401472", "5401792", "5402112", "5402432", "5402752", "5403072", "5403392", "5403712", "5404032", "5404352", "5404672", "5404992", "5405312", "5405632", "5405952", "5406272", "5406592", "5406912", "5407232", "5407552", "5407872", "5408192", "5408512", "5408832", "5409152", "5409472", "5409792", "5410112", "5410432", "5410752", "5411072", "5411392", "5411712", "5412032", "5412352", "5412672", "5412992", "5413312", "5413632", "5413952", "5414272", "5414592", "5414912", "5415232", "5415552", "5415872", "5416192", "5416512", "5416832", "5417152", "5417472", "5417792", "5418112", "5418432", "5418752", "5419072", "5419392", "5419712", "5420032", "5420352", "5420672", "5420992", "5421312", "5421632", "5421952", "5422272", "5422592", "5422912", "5423232", "5423552", "5423872", "5424192", "5424512", "5424832", "5425152", "5425472", "5425792", "5426112", "5426432", "5426752", "5427072", "5427392", "5427712", "5428032", "5428352", "5428672", "5428992", "5429312", "5429632", "5429952", "5430272", "5430592", "5430912", "5431232", "5431552", "5431872", "5432192", "5432512", "5432832", "5433152", "5433472", "5433792", "5434112", "5434432", "5434752", "5435072", "5435392", "5435712", "5436032", "5436352", "5436672", "5436992", "5437312", "5437632", "5437952", "5438272", "5438592", "5438912", "5439232", "5439552", "5439872", "5440192", "5440512", "5440832", "5441152", "5441472", "5441792", "5442112", "5442432", "5442752", "5443072", "5443392", "5443712", "5444032", "5444352", "5444672", "5444992", "5445312", "5445632", "5445952", "5446272", "5446592", "5446912", "5447232", "5447552", "5447872", "5448192", "5448512", "5448832", "5449152", "5449472", "5449792", "5450112", "5450432", "5450752", "5451072", "5451392", "5451712", "5452032", "5452352", "5452672", "5452992", "5453312", "5453632", "5453952", "5454272", "5454592", "5454912", "5455232", "5455552", "5455872", "5456192", "5456512", "5456832", "5457152", "5457472", "5457792", "5458112", "5458432", "5458752", "5459072", "5459392", "5459712", "5460032", "5460352", "5460672", "5460992", "5461312", "5461632", "5461952", "5462272", "5462592", "5462912", "5463232", "5463552", "5463872", "5464192", "5464512", "5464832", "5465152", "5465472", "5465792", "5466112", "5466432", "5466752", "5467072", "5467392", "5467712", "5468032", "5468352", "5468672", "5468992", "5469312", "5469632", "5469952", "5470272", "5470592", "5470912", "5471232", "5471552", "5471872", "5472192", "5472512", "5472832", "5473152", "5473472", "5473792", "5474112", "5474432", "5474752", "5475072", "5475392", "5475712", "5476032", "5476352", "5476672", "5476992", "5477312", "5477632", "5477952", "5478272", "5478592", "5478912", "5479232", "5479552", "5479872", "5480192", "5480512", "5480832", "5481152", "5481472", "5481792", "5482112", "5482432", "5482752", "5483072", "5483392", "5483712", "5484032", "5484352", "5484672", "5484992"})
        Me.OffsetKit.Location = New System.Drawing.Point(10, 10)
        Me.OffsetKit.Name = "OffsetKit"
        Me.OffsetKit.Size = New System.Drawing.Size(120, 95)
        Me.OffsetKit.TabIndex = 31
        Me.OffsetKit.Visible = False
        '
        'OffsetStrategy
        '
        Me.OffsetStrategy.FormattingEnabled = True
        Me.OffsetStrategy.Items.AddRange(New Object() {"5505024", "5507328", "5509632", "5511936", "5514240", "5516544", "5518848", "5521152", "5523456", "5525760", "5528064", "5530368", "5532672", "5534976", "5537280", "5539584", "5541888", "5544192", "5546496", "5548800", "5551104", "5553408", "5555712", "5558016", "5560320", "5562624", "5564928", "5567232", "5569536", "5571840", "5574144", "5576448", "5578752", "5581056", "5583360", "5585664", "5587968", "5590272", "5592576", "5594880", "5597184", "5599488", "5601792", "5604096", "5606400", "5608704", "5611008", "5613312", "5615616", "5617920", "5620224", "5622528", "5624832", "5627136", "5629440", "5631744", "5634048", "5636352", "5638656", "5640960", "5643264", "5645568", "5647872", "5650176", "5652480", "5654784", "5657088", "5659392", "5661696", "5664000", "5666304", "5668608", "5670912", "5673216", "5675520", "5677824", "5680128", "5682432", "5684736", "5687040", "5689344", "5691648", "5693952", "5696256", "5698560", "5700864", "5703168", "5705472", "5707776", "5710080", "5712384", "5714688", "5716992", "5719296", "5721600", "5723904", "5726208", "5728512", "5730816", "5733120", "5735424", "5737728", "5740032", "5742336", "5744640", "5746944", "5749248", "5751552", "5753856", "5756160", "5758464", "5760768", "5763072", "5765376", "5767680", "5769984", "5772288", "5774592", "5776896", "5779200", "5781504", "5783808", "5786112", "5788416", "5790720", "5793024", "5795328", "5797632", "5799936", "5802240", "5804544", "5806848", "5809152", "5811456", "5813760", "5816064", "5818368", "5820672", "5822976", "5825280", "5827584", "5829888", "5832192", "5834496", "5836800", "5839104", "5841408", "5843712", "5846016", "5848320", "5850624", "5852928", "5855232", "5857536", "5859840", "5862144", "5864448", "5866752", "5869056", "5871360", "5873664", "5875968", "5878272", "5880576", "5882880", "5885184", "5887488", "5889792", "5892096", "5894400", "5896704", "5899008", "5901312", "5903616", "5905920", "5908224", "5910528", "5912832", "5915136", "5917440", "5919744", "5922048", "5924352", "5926656", "5928960", "5931264", "5933568", "5935872", "5938176", "5940480", "5942784", "5945088", "5947392", "5949696", "5952000", "5954304", "5956608", "5958912", "5961216", "5963520", "5965824", "5968128", "5970432", "5972736", "5975040", "5977344", "5979648", "5981952", "5984256", "5986560", "5988864", "5991168", "5993472", "5995776", "5998080", "6000384", "6002688", "6004992", "6007296", "6009600", "6011904", "6014208", "6016512", "6018816", "6021120", "6023424", "6025728", "6028032", "6030336", "6032640", "6034944", "6037248", "6039552", "6041856", "6044160", "6046464", "6048768", "6051072", "6053376", "6055680", "6057984", "6060288", "6062592", "6064896", "6067200", "6069504", "6071808", "6074112", "6076416", "6078720", "6081024", "6083328", "6085632", "6087936", "6090240", "6092544", "6094848", "6097152", "6099456", "6101760", "6104064", "6106368", "6108672", "6110976", "6113280", "6115584", "6117888", "6120192", "6122496", "6124800", "6127104", "6129408", "6131712", "6134016", "6136320", "6138624", "6140928", "6143232", "6145536", "6147840", "6150144", "6152448", "6154752", "6157056", "6159360", "6161664", "6163968", "6166272", "6168576", "6170880", "6173184", "6175488", "6177792", "6180096", "6182400", "6184704", "6187008", "6189312", "6191616", "6193920", "6196224", "6198528", "6200832", "6203136", "6205440", "6207744", "6210048", "6212352", "6214656", "6216960", "6219264", "6221568", "6223872", "6226176", "6228480", "6230784", "6233088", "6235392", "6237696", "6240000", "6242304", "6244608", "6246912", "6249216", "6251520", "6253824", "6256128", "6258432", "6260736", "6263040", "6265344", "6267648", "6269952", "6272256", "6274560", "6276864", "6279168", "6281472", "6283776", "6286080", "6288384", "6290688", "6292992", "6295296", "6297600", "6299904", "6302208", "6304512"})
        Me.OffsetStrategy.Location = New System.Drawing.Point(10, 10)
        Me.OffsetStrategy.Name = "OffsetStrategy"
        Me.OffsetStrategy.Size = New System.Drawing.Size(120, 95)
        Me.OffsetStrategy.TabIndex = 32
        Me.OffsetStrategy.Visible = False

    End Sub

End Class
