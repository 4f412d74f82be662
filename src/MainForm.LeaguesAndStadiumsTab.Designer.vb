Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Rbtn_Both As System.Windows.Forms.RadioButton
    Friend WithEvents Rbtn_JustP As System.Windows.Forms.RadioButton
    Friend WithEvents lblProcessKIND_Data As System.Windows.Forms.Label
    Friend WithEvents Team_NumList1 As System.Windows.Forms.ListBox
    Friend WithEvents Team_NumList2 As System.Windows.Forms.ListBox
    Friend WithEvents SaveUsePLList As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveUseTEAMList As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveUseTeam_Player As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lbl_CData As System.Windows.Forms.Label
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HairID_Temp_Manager As System.Windows.Forms.ListBox
    Friend WithEvents FaceID_Temp_Manager As System.Windows.Forms.ListBox
    Friend WithEvents Refresh_Face_HairBox As System.Windows.Forms.Button
    Friend WithEvents PL_Boot_bx As System.Windows.Forms.ComboBox
    Friend WithEvents SaveToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents KitIDList As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents KitTextureID As System.Windows.Forms.ComboBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_DirectTeamSearch As System.Windows.Forms.CheckBox
    Friend WithEvents cmdSearchTeam As System.Windows.Forms.Button
    Friend WithEvents txtTeamFind As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents txtIDLeagues As System.Windows.Forms.TextBox
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents btn_ReloadLeagues As System.Windows.Forms.Button
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents txtIDStadiums As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents btn_ReloadStadiums As System.Windows.Forms.Button
    Friend WithEvents cfg_OK As System.Windows.Forms.CheckBox
    Friend WithEvents txtTemPING As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents UN_2 As System.Windows.Forms.TextBox
    Friend WithEvents UN_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents txtTurkish As System.Windows.Forms.TextBox
    Friend WithEvents txtPortugBrazil As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAllTeamName As System.Windows.Forms.TextBox
    Friend WithEvents txtShortName As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtDutch As System.Windows.Forms.TextBox
    Friend WithEvents txtSwedish As System.Windows.Forms.TextBox
    Friend WithEvents txtGreek As System.Windows.Forms.TextBox
    Friend WithEvents txtRussian As System.Windows.Forms.TextBox
    Friend WithEvents txtSpanMexico As System.Windows.Forms.TextBox
    Friend WithEvents txtPortoguse As System.Windows.Forms.TextBox
    Friend WithEvents txtPolish As System.Windows.Forms.TextBox
    Friend WithEvents txtEnUsa As System.Windows.Forms.TextBox
    Friend WithEvents txtChinese As System.Windows.Forms.TextBox
    Friend WithEvents txtKorean As System.Windows.Forms.TextBox
    Friend WithEvents txtJapanese As System.Windows.Forms.TextBox
    Friend WithEvents txtSpanish As System.Windows.Forms.TextBox
    Friend WithEvents txtItalian As System.Windows.Forms.TextBox
    Friend WithEvents txtGerman As System.Windows.Forms.TextBox
    Friend WithEvents txtFrench As System.Windows.Forms.TextBox
    Friend WithEvents txtEnglish As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeLeaguesAndStadiumsTab()
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TabControl3)
        Me.TabPage7.Controls.Add(Me.cmd_AcceptLeagueStadium)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(992, 556)
        Me.TabPage7.Text = "Leagues && Stadiums"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage9)
        Me.TabControl3.Location = New System.Drawing.Point(6, 6)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(978, 505)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.LeagueList)
        Me.TabPage9.Controls.Add(Me.Panel11)
        Me.TabPage9.Controls.Add(Me.GroupBox28)
        Me.TabPage9.Controls.Add(Me.StadiumLists)
        Me.TabPage9.Controls.Add(Me.Panel10)
        Me.TabPage9.Controls.Add(Me.GroupBox27)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(970, 479)
        Me.TabPage9.Text = "Leagues && Stadiums"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'LeagueList
        '
        Me.LeagueList.FormattingEnabled = True
        Me.LeagueList.Location = New System.Drawing.Point(6, 6)
        Me.LeagueList.Name = "LeagueList"
        Me.LeagueList.Size = New System.Drawing.Size(230, 420)
        Me.LeagueList.TabIndex = 0
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label107)
        Me.Panel11.Controls.Add(Me.txtIDLeagues)
        Me.Panel11.Controls.Add(Me.btn_ReloadLeagues)
        Me.Panel11.Location = New System.Drawing.Point(6, 430)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(230, 40)
        Me.Panel11.TabIndex = 1
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(3, 12)
        Me.Label107.Name = "Label107"
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "League ID :"
        '
        'txtIDLeagues
        '
        Me.txtIDLeagues.Location = New System.Drawing.Point(75, 9)
        Me.txtIDLeagues.Name = "txtIDLeagues"
        Me.txtIDLeagues.ReadOnly = True
        Me.txtIDLeagues.Size = New System.Drawing.Size(50, 20)
        Me.txtIDLeagues.TabIndex = 1
        '
        'btn_ReloadLeagues
        '
        Me.btn_ReloadLeagues.Location = New System.Drawing.Point(140, 7)
        Me.btn_ReloadLeagues.Name = "btn_ReloadLeagues"
        Me.btn_ReloadLeagues.Size = New System.Drawing.Size(85, 23)
        Me.btn_ReloadLeagues.TabIndex = 2
        Me.btn_ReloadLeagues.Text = "Reload"
        Me.btn_ReloadLeagues.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.GroupBox29)
        Me.GroupBox28.Controls.Add(Me.cmd_LeaguesDefault)
        Me.GroupBox28.Location = New System.Drawing.Point(242, 6)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(240, 160)
        Me.GroupBox28.TabIndex = 2
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Leagues"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.txtLeagueNameShw)
        Me.GroupBox29.Controls.Add(Me.txtLeagueNameEdit)
        Me.GroupBox29.Controls.Add(Me.cmdChangeLeagueNames)
        Me.GroupBox29.Location = New System.Drawing.Point(6, 17)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(228, 105)
        Me.GroupBox29.TabIndex = 0
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "Rename"
        '
        'txtLeagueNameShw
        '
        Me.txtLeagueNameShw.Location = New System.Drawing.Point(6, 19)
        Me.txtLeagueNameShw.Name = "txtLeagueNameShw"
        Me.txtLeagueNameShw.ReadOnly = True
        Me.txtLeagueNameShw.Size = New System.Drawing.Size(216, 20)
        Me.txtLeagueNameShw.TabIndex = 0
        '
        'txtLeagueNameEdit
        '
        Me.txtLeagueNameEdit.Location = New System.Drawing.Point(6, 45)
        Me.txtLeagueNameEdit.Name = "txtLeagueNameEdit"
        Me.txtLeagueNameEdit.Size = New System.Drawing.Size(216, 20)
        Me.txtLeagueNameEdit.TabIndex = 1
        '
        'cmdChangeLeagueNames
        '
        Me.cmdChangeLeagueNames.Location = New System.Drawing.Point(6, 71)
        Me.cmdChangeLeagueNames.Name = "cmdChangeLeagueNames"
        Me.cmdChangeLeagueNames.Size = New System.Drawing.Size(100, 23)
        Me.cmdChangeLeagueNames.TabIndex = 2
        Me.cmdChangeLeagueNames.Text = "Change"
        Me.cmdChangeLeagueNames.UseVisualStyleBackColor = True
        '
        'cmd_LeaguesDefault
        '
        Me.cmd_LeaguesDefault.Location = New System.Drawing.Point(6, 128)
        Me.cmd_LeaguesDefault.Name = "cmd_LeaguesDefault"
        Me.cmd_LeaguesDefault.Size = New System.Drawing.Size(228, 23)
        Me.cmd_LeaguesDefault.TabIndex = 1
        Me.cmd_LeaguesDefault.Text = "Default Names"
        Me.cmd_LeaguesDefault.UseVisualStyleBackColor = True
        '
        'StadiumLists
        '
        Me.StadiumLists.FormattingEnabled = True
        Me.StadiumLists.Location = New System.Drawing.Point(488, 6)
        Me.StadiumLists.Name = "StadiumLists"
        Me.StadiumLists.Size = New System.Drawing.Size(230, 420)
        Me.StadiumLists.TabIndex = 3
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label109)
        Me.Panel10.Controls.Add(Me.txtIDStadiums)
        Me.Panel10.Controls.Add(Me.btn_ReloadStadiums)
        Me.Panel10.Location = New System.Drawing.Point(488, 430)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(230, 40)
        Me.Panel10.TabIndex = 4
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(3, 12)
        Me.Label109.Name = "Label109"
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "Stadium ID :"
        '
        'txtIDStadiums
        '
        Me.txtIDStadiums.Location = New System.Drawing.Point(75, 9)
        Me.txtIDStadiums.Name = "txtIDStadiums"
        Me.txtIDStadiums.ReadOnly = True
        Me.txtIDStadiums.Size = New System.Drawing.Size(50, 20)
        Me.txtIDStadiums.TabIndex = 1
        '
        'btn_ReloadStadiums
        '
        Me.btn_ReloadStadiums.Location = New System.Drawing.Point(140, 7)
        Me.btn_ReloadStadiums.Name = "btn_ReloadStadiums"
        Me.btn_ReloadStadiums.Size = New System.Drawing.Size(85, 23)
        Me.btn_ReloadStadiums.TabIndex = 2
        Me.btn_ReloadStadiums.Text = "Reload"
        Me.btn_ReloadStadiums.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.GroupBox30)
        Me.GroupBox27.Controls.Add(Me.cmd_StadiumDefault)
        Me.GroupBox27.Location = New System.Drawing.Point(724, 6)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(240, 160)
        Me.GroupBox27.TabIndex = 5
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Stadiums"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.txtStadiumNameShw)
        Me.GroupBox30.Controls.Add(Me.txtStadiumNameEdit)
        Me.GroupBox30.Controls.Add(Me.cmdChangeStadiumName)
        Me.GroupBox30.Location = New System.Drawing.Point(6, 17)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(228, 105)
        Me.GroupBox30.TabIndex = 0
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Rename"
        '
        'txtStadiumNameShw
        '
        Me.txtStadiumNameShw.Location = New System.Drawing.Point(6, 19)
        Me.txtStadiumNameShw.Name = "txtStadiumNameShw"
        Me.txtStadiumNameShw.ReadOnly = True
        Me.txtStadiumNameShw.Size = New System.Drawing.Size(216, 20)
        Me.txtStadiumNameShw.TabIndex = 0
        '
        'txtStadiumNameEdit
        '
        Me.txtStadiumNameEdit.Location = New System.Drawing.Point(6, 45)
        Me.txtStadiumNameEdit.Name = "txtStadiumNameEdit"
        Me.txtStadiumNameEdit.Size = New System.Drawing.Size(216, 20)
        Me.txtStadiumNameEdit.TabIndex = 1
        '
        'cmdChangeStadiumName
        '
        Me.cmdChangeStadiumName.Location = New System.Drawing.Point(6, 71)
        Me.cmdChangeStadiumName.Name = "cmdChangeStadiumName"
        Me.cmdChangeStadiumName.Size = New System.Drawing.Size(100, 23)
        Me.cmdChangeStadiumName.TabIndex = 2
        Me.cmdChangeStadiumName.Text = "Change"
        Me.cmdChangeStadiumName.UseVisualStyleBackColor = True
        '
        'cmd_StadiumDefault
        '
        Me.cmd_StadiumDefault.Location = New System.Drawing.Point(6, 128)
        Me.cmd_StadiumDefault.Name = "cmd_StadiumDefault"
        Me.cmd_StadiumDefault.Size = New System.Drawing.Size(228, 23)
        Me.cmd_StadiumDefault.TabIndex = 1
        Me.cmd_StadiumDefault.Text = "Default Names"
        Me.cmd_StadiumDefault.UseVisualStyleBackColor = True
        '
        'cmd_AcceptLeagueStadium
        '
        Me.cmd_AcceptLeagueStadium.Location = New System.Drawing.Point(6, 517)
        Me.cmd_AcceptLeagueStadium.Name = "cmd_AcceptLeagueStadium"
        Me.cmd_AcceptLeagueStadium.Size = New System.Drawing.Size(978, 30)
        Me.cmd_AcceptLeagueStadium.TabIndex = 1
        Me.cmd_AcceptLeagueStadium.Text = "Write Leagues && Stadiums Names"
        Me.cmd_AcceptLeagueStadium.UseVisualStyleBackColor = True

    End Sub

End Class
