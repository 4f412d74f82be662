Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TransferTo1st_Menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents CF_Pos As System.Windows.Forms.PictureBox
    Friend WithEvents SS_Pos As System.Windows.Forms.PictureBox
    Friend WithEvents LWF_Pos As System.Windows.Forms.PictureBox
    Friend WithEvents RWF_Pos As System.Windows.Forms.PictureBox
    Friend WithEvents CMF_Pos As System.Windows.Forms.PictureBox
    Friend WithEvents DMF_Pos As System.Windows.Forms.PictureBox
    Friend WithEvents RMF_Pos As System.Windows.Forms.PictureBox
    Friend WithEvents LMF_Pos As System.Windows.Forms.PictureBox
    Friend WithEvents AMF_Pos As System.Windows.Forms.PictureBox
    Friend WithEvents CB_Pos As System.Windows.Forms.PictureBox
    Friend WithEvents CWP_Pos As System.Windows.Forms.PictureBox
    Friend WithEvents RB_Pos As System.Windows.Forms.PictureBox
    Friend WithEvents LB_Pos As System.Windows.Forms.PictureBox
    Friend WithEvents GK_Pos As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblPL_Boot As System.Windows.Forms.Label
    Friend WithEvents lblPl_Slots As System.Windows.Forms.Label
    Friend WithEvents lblPL_Foot As System.Windows.Forms.Label
    Friend WithEvents lblPL_Injury As System.Windows.Forms.Label
    Friend WithEvents lblPL_Age As System.Windows.Forms.Label
    Friend WithEvents PL_BootLists As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents CF As System.Windows.Forms.CheckBox
    Friend WithEvents LWF As System.Windows.Forms.CheckBox
    Friend WithEvents LMF As System.Windows.Forms.CheckBox
    Friend WithEvents RWF As System.Windows.Forms.CheckBox
    Friend WithEvents SS As System.Windows.Forms.CheckBox
    Friend WithEvents DMF As System.Windows.Forms.CheckBox
    Friend WithEvents CMF As System.Windows.Forms.CheckBox
    Friend WithEvents AMF As System.Windows.Forms.CheckBox
    Friend WithEvents CWP As System.Windows.Forms.CheckBox
    Friend WithEvents LB As System.Windows.Forms.CheckBox
    Friend WithEvents RMF As System.Windows.Forms.CheckBox
    Friend WithEvents GK As System.Windows.Forms.CheckBox
    Friend WithEvents RB As System.Windows.Forms.CheckBox
    Friend WithEvents CB As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ListTeam2 As System.Windows.Forms.ListBox
    Friend WithEvents TeamB_Box As System.Windows.Forms.ComboBox
    Friend WithEvents lblSlot1 As System.Windows.Forms.Label
    Friend WithEvents ListTeam1 As System.Windows.Forms.ListBox
    Friend WithEvents TeamA_Box As System.Windows.Forms.ComboBox
    Friend WithEvents lblIndexPL As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents MarketP_bx As System.Windows.Forms.ComboBox
    Friend WithEvents Face_ID_bx As System.Windows.Forms.ComboBox
    Friend WithEvents Hair_ID_bx As System.Windows.Forms.ComboBox
    Friend WithEvents InjuryI As System.Windows.Forms.ComboBox
    Friend WithEvents StrongerFootCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Age As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboRegPost_Temp As System.Windows.Forms.ComboBox
    Friend WithEvents IndexTmp_List As System.Windows.Forms.ListBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RemoveAllPlayers_FromTeam1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Refresh1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveAllPlayers_FromTeam2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Refresh2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents temp_pl_team As System.Windows.Forms.ListBox


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeToolsTab()
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox8)
        Me.TabPage6.Controls.Add(Me.GroupBox10)
        Me.TabPage6.Controls.Add(Me.Panel4)
        Me.TabPage6.Controls.Add(Me.GroupBox25)
        Me.TabPage6.Controls.Add(Me.datapackVersion)
        Me.TabPage6.Controls.Add(Me.btn_SubmitOfVersionChange)
        Me.TabPage6.Controls.Add(Me.GroupBox36)
        Me.TabPage6.Controls.Add(Me.GroupBox38)
        Me.TabPage6.Controls.Add(Me.GroupBox37)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(992, 556)
        Me.TabPage6.Text = "Tools"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GroupBox9)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(300, 118)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Team Names"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label49)
        Me.GroupBox9.Controls.Add(Me.FuncLanguageTeam)
        Me.GroupBox9.Controls.Add(Me.Label45)
        Me.GroupBox9.Controls.Add(Me.FuncKindTeam)
        Me.GroupBox9.Controls.Add(Me.cmdApplyTeamNameFunc)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 17)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(288, 95)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Letter Case"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 21)
        Me.Label49.Name = "Label49"
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Language :"
        '
        'FuncLanguageTeam
        '
        Me.FuncLanguageTeam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FuncLanguageTeam.FormattingEnabled = True
        Me.FuncLanguageTeam.Items.AddRange(New Object() {"English", "French", "German", "Italian", "Spanish", "Japanese", "Korean", "Chinese", "English (USA)", "Polish", "Portoguese", "Spanish (Mex)", "Russian", "Greek", "Swedish", "Dutch", "Portuguese (Brazilian)", "Turkish", "Unnamed_1", "Unnamed_2"})
        Me.FuncLanguageTeam.Location = New System.Drawing.Point(80, 18)
        Me.FuncLanguageTeam.Name = "FuncLanguageTeam"
        Me.FuncLanguageTeam.SelectedIndex = 0
        Me.FuncLanguageTeam.Size = New System.Drawing.Size(200, 21)
        Me.FuncLanguageTeam.TabIndex = 1
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 48)
        Me.Label45.Name = "Label45"
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "Style :"
        '
        'FuncKindTeam
        '
        Me.FuncKindTeam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FuncKindTeam.FormattingEnabled = True
        Me.FuncKindTeam.Items.AddRange(New Object() {"First Letters Of Two Words", "First Letter", "UPPER CASE", "lower case"})
        Me.FuncKindTeam.Location = New System.Drawing.Point(80, 45)
        Me.FuncKindTeam.Name = "FuncKindTeam"
        Me.FuncKindTeam.SelectedIndex = 0
        Me.FuncKindTeam.Size = New System.Drawing.Size(200, 21)
        Me.FuncKindTeam.TabIndex = 3
        '
        'cmdApplyTeamNameFunc
        '
        Me.cmdApplyTeamNameFunc.Location = New System.Drawing.Point(205, 70)
        Me.cmdApplyTeamNameFunc.Name = "cmdApplyTeamNameFunc"
        Me.cmdApplyTeamNameFunc.Size = New System.Drawing.Size(75, 22)
        Me.cmdApplyTeamNameFunc.TabIndex = 4
        Me.cmdApplyTeamNameFunc.Text = "Apply"
        Me.cmdApplyTeamNameFunc.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.PictureBox1)
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 128)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(300, 95)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Player Names"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(6, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label51)
        Me.GroupBox11.Controls.Add(Me.StylePlayerNameFunc)
        Me.GroupBox11.Controls.Add(Me.cmdApplyPlayerNameFunc)
        Me.GroupBox11.Location = New System.Drawing.Point(52, 12)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(242, 77)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Letter Case"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 21)
        Me.Label51.Name = "Label51"
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Style :"
        '
        'StylePlayerNameFunc
        '
        Me.StylePlayerNameFunc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StylePlayerNameFunc.FormattingEnabled = True
        Me.StylePlayerNameFunc.Items.AddRange(New Object() {"First Letters Of Two Words", "First Letter", "UPPER CASE", "lower case"})
        Me.StylePlayerNameFunc.Location = New System.Drawing.Point(50, 18)
        Me.StylePlayerNameFunc.Name = "StylePlayerNameFunc"
        Me.StylePlayerNameFunc.SelectedIndex = 0
        Me.StylePlayerNameFunc.Size = New System.Drawing.Size(186, 21)
        Me.StylePlayerNameFunc.TabIndex = 1
        '
        'cmdApplyPlayerNameFunc
        '
        Me.cmdApplyPlayerNameFunc.Location = New System.Drawing.Point(161, 47)
        Me.cmdApplyPlayerNameFunc.Name = "cmdApplyPlayerNameFunc"
        Me.cmdApplyPlayerNameFunc.Size = New System.Drawing.Size(75, 22)
        Me.cmdApplyPlayerNameFunc.TabIndex = 2
        Me.cmdApplyPlayerNameFunc.Text = "Apply"
        Me.cmdApplyPlayerNameFunc.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label98)
        Me.Panel4.Controls.Add(Me.Attack)
        Me.Panel4.Controls.Add(Me.Label99)
        Me.Panel4.Controls.Add(Me.Defence)
        Me.Panel4.Controls.Add(Me.Label100)
        Me.Panel4.Controls.Add(Me.BodyBalance)
        Me.Panel4.Controls.Add(Me.Label101)
        Me.Panel4.Controls.Add(Me.Stamina)
        Me.Panel4.Controls.Add(Me.Label103)
        Me.Panel4.Controls.Add(Me.TopSpeed)
        Me.Panel4.Controls.Add(Me.Label104)
        Me.Panel4.Controls.Add(Me.Responsiveness)
        Me.Panel4.Controls.Add(Me.Label105)
        Me.Panel4.Controls.Add(Me.ExplosivePower)
        Me.Panel4.Controls.Add(Me.Label106)
        Me.Panel4.Controls.Add(Me.DribbleAccuracy)
        Me.Panel4.Controls.Add(Me.Label111)
        Me.Panel4.Controls.Add(Me.DribbleSpeed)
        Me.Panel4.Controls.Add(Me.Label112)
        Me.Panel4.Controls.Add(Me.ShortPassAccuracy)
        Me.Panel4.Controls.Add(Me.Label113)
        Me.Panel4.Controls.Add(Me.ShortPassSpeed)
        Me.Panel4.Controls.Add(Me.Label114)
        Me.Panel4.Controls.Add(Me.LongPassAccuracy)
        Me.Panel4.Controls.Add(Me.Label115)
        Me.Panel4.Controls.Add(Me.LongPassSpeed)
        Me.Panel4.Controls.Add(Me.Label116)
        Me.Panel4.Controls.Add(Me.ShotAccuracy)
        Me.Panel4.Controls.Add(Me.Label117)
        Me.Panel4.Controls.Add(Me.KickingPower)
        Me.Panel4.Controls.Add(Me.Label118)
        Me.Panel4.Controls.Add(Me.FreeKickAccuracy)
        Me.Panel4.Controls.Add(Me.Label119)
        Me.Panel4.Controls.Add(Me.Swerve)
        Me.Panel4.Controls.Add(Me.Label120)
        Me.Panel4.Controls.Add(Me.HeaderAccuracy)
        Me.Panel4.Controls.Add(Me.Label121)
        Me.Panel4.Controls.Add(Me.Jump)
        Me.Panel4.Controls.Add(Me.Label122)
        Me.Panel4.Controls.Add(Me.BallControl)
        Me.Panel4.Controls.Add(Me.Label123)
        Me.Panel4.Controls.Add(Me.Tenacity)
        Me.Panel4.Controls.Add(Me.Label124)
        Me.Panel4.Controls.Add(Me.KepeerSkills)
        Me.Panel4.Controls.Add(Me.Label125)
        Me.Panel4.Controls.Add(Me.TeamWork)
        Me.Panel4.Controls.Add(Me.cmd_ApplyAllAbility)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(6, 228)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(300, 318)
        Me.Panel4.TabIndex = 2
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(4, 9)
        Me.Label98.Name = "Label98"
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "Attack : "
        '
        'Attack
        '
        Me.Attack.Location = New System.Drawing.Point(106, 6)
        Me.Attack.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Attack.Name = "Attack"
        Me.Attack.Size = New System.Drawing.Size(42, 20)
        Me.Attack.TabIndex = 1
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(4, 33)
        Me.Label99.Name = "Label99"
        Me.Label99.TabIndex = 2
        Me.Label99.Text = "Defence : "
        '
        'Defence
        '
        Me.Defence.Location = New System.Drawing.Point(106, 30)
        Me.Defence.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Defence.Name = "Defence"
        Me.Defence.Size = New System.Drawing.Size(42, 20)
        Me.Defence.TabIndex = 3
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(4, 57)
        Me.Label100.Name = "Label100"
        Me.Label100.TabIndex = 4
        Me.Label100.Text = "Body Balance : "
        '
        'BodyBalance
        '
        Me.BodyBalance.Location = New System.Drawing.Point(106, 54)
        Me.BodyBalance.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.BodyBalance.Name = "BodyBalance"
        Me.BodyBalance.Size = New System.Drawing.Size(42, 20)
        Me.BodyBalance.TabIndex = 5
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(4, 81)
        Me.Label101.Name = "Label101"
        Me.Label101.TabIndex = 6
        Me.Label101.Text = "Stamina : "
        '
        'Stamina
        '
        Me.Stamina.Location = New System.Drawing.Point(106, 78)
        Me.Stamina.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Stamina.Name = "Stamina"
        Me.Stamina.Size = New System.Drawing.Size(42, 20)
        Me.Stamina.TabIndex = 7
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(4, 105)
        Me.Label103.Name = "Label103"
        Me.Label103.TabIndex = 8
        Me.Label103.Text = "Top Speed : "
        '
        'TopSpeed
        '
        Me.TopSpeed.Location = New System.Drawing.Point(106, 102)
        Me.TopSpeed.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.TopSpeed.Name = "TopSpeed"
        Me.TopSpeed.Size = New System.Drawing.Size(42, 20)
        Me.TopSpeed.TabIndex = 9
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(4, 129)
        Me.Label104.Name = "Label104"
        Me.Label104.TabIndex = 10
        Me.Label104.Text = "Responsiveness : "
        '
        'Responsiveness
        '
        Me.Responsiveness.Location = New System.Drawing.Point(106, 126)
        Me.Responsiveness.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Responsiveness.Name = "Responsiveness"
        Me.Responsiveness.Size = New System.Drawing.Size(42, 20)
        Me.Responsiveness.TabIndex = 11
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(4, 153)
        Me.Label105.Name = "Label105"
        Me.Label105.TabIndex = 12
        Me.Label105.Text = "Explosive Power : "
        '
        'ExplosivePower
        '
        Me.ExplosivePower.Location = New System.Drawing.Point(106, 150)
        Me.ExplosivePower.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ExplosivePower.Name = "ExplosivePower"
        Me.ExplosivePower.Size = New System.Drawing.Size(42, 20)
        Me.ExplosivePower.TabIndex = 13
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(4, 177)
        Me.Label106.Name = "Label106"
        Me.Label106.TabIndex = 14
        Me.Label106.Text = "Dribble Accuracy : "
        '
        'DribbleAccuracy
        '
        Me.DribbleAccuracy.Location = New System.Drawing.Point(106, 174)
        Me.DribbleAccuracy.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.DribbleAccuracy.Name = "DribbleAccuracy"
        Me.DribbleAccuracy.Size = New System.Drawing.Size(42, 20)
        Me.DribbleAccuracy.TabIndex = 15
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(4, 201)
        Me.Label111.Name = "Label111"
        Me.Label111.TabIndex = 16
        Me.Label111.Text = "Dribble Speed : "
        '
        'DribbleSpeed
        '
        Me.DribbleSpeed.Location = New System.Drawing.Point(106, 198)
        Me.DribbleSpeed.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.DribbleSpeed.Name = "DribbleSpeed"
        Me.DribbleSpeed.Size = New System.Drawing.Size(42, 20)
        Me.DribbleSpeed.TabIndex = 17
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(4, 225)
        Me.Label112.Name = "Label112"
        Me.Label112.TabIndex = 18
        Me.Label112.Text = "Short Pass Accuracy : "
        '
        'ShortPassAccuracy
        '
        Me.ShortPassAccuracy.Location = New System.Drawing.Point(106, 222)
        Me.ShortPassAccuracy.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ShortPassAccuracy.Name = "ShortPassAccuracy"
        Me.ShortPassAccuracy.Size = New System.Drawing.Size(42, 20)
        Me.ShortPassAccuracy.TabIndex = 19
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(4, 249)
        Me.Label113.Name = "Label113"
        Me.Label113.TabIndex = 20
        Me.Label113.Text = "Short Pass Speed : "
        '
        'ShortPassSpeed
        '
        Me.ShortPassSpeed.Location = New System.Drawing.Point(106, 246)
        Me.ShortPassSpeed.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ShortPassSpeed.Name = "ShortPassSpeed"
        Me.ShortPassSpeed.Size = New System.Drawing.Size(42, 20)
        Me.ShortPassSpeed.TabIndex = 21
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(4, 273)
        Me.Label114.Name = "Label114"
        Me.Label114.TabIndex = 22
        Me.Label114.Text = "Long Pass Accuracy : "
        '
        'LongPassAccuracy
        '
        Me.LongPassAccuracy.Location = New System.Drawing.Point(106, 270)
        Me.LongPassAccuracy.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.LongPassAccuracy.Name = "LongPassAccuracy"
        Me.LongPassAccuracy.Size = New System.Drawing.Size(42, 20)
        Me.LongPassAccuracy.TabIndex = 23
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(152, 9)
        Me.Label115.Name = "Label115"
        Me.Label115.TabIndex = 24
        Me.Label115.Text = "Long Pass Speed : "
        '
        'LongPassSpeed
        '
        Me.LongPassSpeed.Location = New System.Drawing.Point(254, 6)
        Me.LongPassSpeed.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.LongPassSpeed.Name = "LongPassSpeed"
        Me.LongPassSpeed.Size = New System.Drawing.Size(42, 20)
        Me.LongPassSpeed.TabIndex = 25
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(152, 33)
        Me.Label116.Name = "Label116"
        Me.Label116.TabIndex = 26
        Me.Label116.Text = "Shot Accuracy : "
        '
        'ShotAccuracy
        '
        Me.ShotAccuracy.Location = New System.Drawing.Point(254, 30)
        Me.ShotAccuracy.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ShotAccuracy.Name = "ShotAccuracy"
        Me.ShotAccuracy.Size = New System.Drawing.Size(42, 20)
        Me.ShotAccuracy.TabIndex = 27
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(152, 57)
        Me.Label117.Name = "Label117"
        Me.Label117.TabIndex = 28
        Me.Label117.Text = "Kicking Power : "
        '
        'KickingPower
        '
        Me.KickingPower.Location = New System.Drawing.Point(254, 54)
        Me.KickingPower.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.KickingPower.Name = "KickingPower"
        Me.KickingPower.Size = New System.Drawing.Size(42, 20)
        Me.KickingPower.TabIndex = 29
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(152, 81)
        Me.Label118.Name = "Label118"
        Me.Label118.TabIndex = 30
        Me.Label118.Text = "FreeKick Accuracy : "
        '
        'FreeKickAccuracy
        '
        Me.FreeKickAccuracy.Location = New System.Drawing.Point(254, 78)
        Me.FreeKickAccuracy.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FreeKickAccuracy.Name = "FreeKickAccuracy"
        Me.FreeKickAccuracy.Size = New System.Drawing.Size(42, 20)
        Me.FreeKickAccuracy.TabIndex = 31
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(152, 105)
        Me.Label119.Name = "Label119"
        Me.Label119.TabIndex = 32
        Me.Label119.Text = "Swerve : "
        '
        'Swerve
        '
        Me.Swerve.Location = New System.Drawing.Point(254, 102)
        Me.Swerve.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Swerve.Name = "Swerve"
        Me.Swerve.Size = New System.Drawing.Size(42, 20)
        Me.Swerve.TabIndex = 33
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(152, 129)
        Me.Label120.Name = "Label120"
        Me.Label120.TabIndex = 34
        Me.Label120.Text = "HeaderAccuracy : "
        '
        'HeaderAccuracy
        '
        Me.HeaderAccuracy.Location = New System.Drawing.Point(254, 126)
        Me.HeaderAccuracy.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.HeaderAccuracy.Name = "HeaderAccuracy"
        Me.HeaderAccuracy.Size = New System.Drawing.Size(42, 20)
        Me.HeaderAccuracy.TabIndex = 35
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(152, 153)
        Me.Label121.Name = "Label121"
        Me.Label121.TabIndex = 36
        Me.Label121.Text = "Jump : "
        '
        'Jump
        '
        Me.Jump.Location = New System.Drawing.Point(254, 150)
        Me.Jump.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Jump.Name = "Jump"
        Me.Jump.Size = New System.Drawing.Size(42, 20)
        Me.Jump.TabIndex = 37
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(152, 177)
        Me.Label122.Name = "Label122"
        Me.Label122.TabIndex = 38
        Me.Label122.Text = "Ball Control : "
        '
        'BallControl
        '
        Me.BallControl.Location = New System.Drawing.Point(254, 174)
        Me.BallControl.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.BallControl.Name = "BallControl"
        Me.BallControl.Size = New System.Drawing.Size(42, 20)
        Me.BallControl.TabIndex = 39
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(152, 201)
        Me.Label123.Name = "Label123"
        Me.Label123.TabIndex = 40
        Me.Label123.Text = "Tenacity : "
        '
        'Tenacity
        '
        Me.Tenacity.Location = New System.Drawing.Point(254, 198)
        Me.Tenacity.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Tenacity.Name = "Tenacity"
        Me.Tenacity.Size = New System.Drawing.Size(42, 20)
        Me.Tenacity.TabIndex = 41
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(152, 225)
        Me.Label124.Name = "Label124"
        Me.Label124.TabIndex = 42
        Me.Label124.Text = "Keeper Skills : "
        '
        'KepeerSkills
        '
        Me.KepeerSkills.Location = New System.Drawing.Point(254, 222)
        Me.KepeerSkills.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.KepeerSkills.Name = "KepeerSkills"
        Me.KepeerSkills.Size = New System.Drawing.Size(42, 20)
        Me.KepeerSkills.TabIndex = 43
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(152, 249)
        Me.Label125.Name = "Label125"
        Me.Label125.TabIndex = 44
        Me.Label125.Text = "Team Work : "
        '
        'TeamWork
        '
        Me.TeamWork.Location = New System.Drawing.Point(254, 246)
        Me.TeamWork.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.TeamWork.Name = "TeamWork"
        Me.TeamWork.Size = New System.Drawing.Size(42, 20)
        Me.TeamWork.TabIndex = 45
        '
        'cmd_ApplyAllAbility
        '
        Me.cmd_ApplyAllAbility.Location = New System.Drawing.Point(152, 270)
        Me.cmd_ApplyAllAbility.Name = "cmd_ApplyAllAbility"
        Me.cmd_ApplyAllAbility.Size = New System.Drawing.Size(142, 40)
        Me.cmd_ApplyAllAbility.TabIndex = 46
        Me.cmd_ApplyAllAbility.Text = "Apply Abilities" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To All Players"
        Me.cmd_ApplyAllAbility.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Label126)
        Me.GroupBox25.Controls.Add(Me.PL_Age)
        Me.GroupBox25.Controls.Add(Me.cmd_ApplayAllAge)
        Me.GroupBox25.Location = New System.Drawing.Point(312, 6)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox25.TabIndex = 3
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Age"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(6, 22)
        Me.Label126.Name = "Label126"
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "Age :"
        '
        'PL_Age
        '
        Me.PL_Age.Location = New System.Drawing.Point(50, 19)
        Me.PL_Age.Maximum = New Decimal(New Integer() {45, 0, 0, 0})
        Me.PL_Age.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.PL_Age.Name = "PL_Age"
        Me.PL_Age.Size = New System.Drawing.Size(50, 20)
        Me.PL_Age.TabIndex = 1
        Me.PL_Age.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'cmd_ApplayAllAge
        '
        Me.cmd_ApplayAllAge.Location = New System.Drawing.Point(6, 45)
        Me.cmd_ApplayAllAge.Name = "cmd_ApplayAllAge"
        Me.cmd_ApplayAllAge.Size = New System.Drawing.Size(188, 23)
        Me.cmd_ApplayAllAge.TabIndex = 2
        Me.cmd_ApplayAllAge.Text = "Apply Age To All Players"
        Me.cmd_ApplayAllAge.UseVisualStyleBackColor = True
        '
        'datapackVersion
        '
        Me.datapackVersion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.datapackVersion.FormattingEnabled = True
        Me.datapackVersion.Items.AddRange(New Object() {"Unknown", "Datapack 1.00", "Datapack 2.00"})
        Me.datapackVersion.Location = New System.Drawing.Point(312, 90)
        Me.datapackVersion.Name = "datapackVersion"
        Me.datapackVersion.Size = New System.Drawing.Size(120, 21)
        Me.datapackVersion.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.datapackVersion, "Datapack version of the option file")
        '
        'btn_SubmitOfVersionChange
        '
        Me.btn_SubmitOfVersionChange.Location = New System.Drawing.Point(437, 89)
        Me.btn_SubmitOfVersionChange.Name = "btn_SubmitOfVersionChange"
        Me.btn_SubmitOfVersionChange.Size = New System.Drawing.Size(75, 23)
        Me.btn_SubmitOfVersionChange.TabIndex = 5
        Me.btn_SubmitOfVersionChange.Text = "Datapack"
        Me.btn_SubmitOfVersionChange.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.btn_SubmitOfVersionChange, "Write the datapack version")
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.GroupBox41)
        Me.GroupBox36.Controls.Add(Me.GroupBox42)
        Me.GroupBox36.Controls.Add(Me.GroupBox43)
        Me.GroupBox36.Location = New System.Drawing.Point(312, 120)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(200, 426)
        Me.GroupBox36.TabIndex = 6
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Reports"
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.TextBox2)
        Me.GroupBox41.Controls.Add(Me.btn_CreatePLList)
        Me.GroupBox41.Location = New System.Drawing.Point(6, 17)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(188, 110)
        Me.GroupBox41.TabIndex = 0
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "All Players"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(6, 17)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(176, 55)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.Text = "Writes every player's ID and name to a text file."
        '
        'btn_CreatePLList
        '
        Me.btn_CreatePLList.Location = New System.Drawing.Point(6, 78)
        Me.btn_CreatePLList.Name = "btn_CreatePLList"
        Me.btn_CreatePLList.Size = New System.Drawing.Size(176, 23)
        Me.btn_CreatePLList.TabIndex = 1
        Me.btn_CreatePLList.Text = "Create"
        Me.btn_CreatePLList.UseVisualStyleBackColor = True
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.TextBox3)
        Me.GroupBox42.Controls.Add(Me.btn_CreateTeamList)
        Me.GroupBox42.Location = New System.Drawing.Point(6, 130)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(188, 110)
        Me.GroupBox42.TabIndex = 1
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "All Teams"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(6, 17)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(176, 55)
        Me.TextBox3.TabIndex = 0
        Me.TextBox3.Text = "Writes every team's ID and name to a text file."
        '
        'btn_CreateTeamList
        '
        Me.btn_CreateTeamList.Location = New System.Drawing.Point(6, 78)
        Me.btn_CreateTeamList.Name = "btn_CreateTeamList"
        Me.btn_CreateTeamList.Size = New System.Drawing.Size(176, 23)
        Me.btn_CreateTeamList.TabIndex = 1
        Me.btn_CreateTeamList.Text = "Create"
        Me.btn_CreateTeamList.UseVisualStyleBackColor = True
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.RadioButton2)
        Me.GroupBox43.Controls.Add(Me.Team_PLUS_PL_USE)
        Me.GroupBox43.Controls.Add(Me.RadioButton3)
        Me.GroupBox43.Controls.Add(Me.TextBox4)
        Me.GroupBox43.Controls.Add(Me.btn_CreateTeam_PLList)
        Me.GroupBox43.Location = New System.Drawing.Point(6, 243)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(188, 176)
        Me.GroupBox43.TabIndex = 2
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Teams + Players"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 18)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "One Team :"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Team_PLUS_PL_USE
        '
        Me.Team_PLUS_PL_USE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Team_PLUS_PL_USE.FormattingEnabled = True
        Me.Team_PLUS_PL_USE.Location = New System.Drawing.Point(6, 40)
        Me.Team_PLUS_PL_USE.Name = "Team_PLUS_PL_USE"
        Me.Team_PLUS_PL_USE.Size = New System.Drawing.Size(176, 21)
        Me.Team_PLUS_PL_USE.TabIndex = 1
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 66)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "All Teams"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(6, 88)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(176, 50)
        Me.TextBox4.TabIndex = 3
        Me.TextBox4.Text = "Writes the team's (or every team's) ID, name and players to a text file."
        '
        'btn_CreateTeam_PLList
        '
        Me.btn_CreateTeam_PLList.Location = New System.Drawing.Point(6, 144)
        Me.btn_CreateTeam_PLList.Name = "btn_CreateTeam_PLList"
        Me.btn_CreateTeam_PLList.Size = New System.Drawing.Size(176, 23)
        Me.btn_CreateTeam_PLList.TabIndex = 4
        Me.btn_CreateTeam_PLList.Text = "Create"
        Me.btn_CreateTeam_PLList.UseVisualStyleBackColor = True
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Rbtn_JustS)
        Me.GroupBox38.Controls.Add(Me.Rbtn_JustP)
        Me.GroupBox38.Controls.Add(Me.Rbtn_Both)
        Me.GroupBox38.Controls.Add(Me.P)
        Me.GroupBox38.Controls.Add(Me.S)
        Me.GroupBox38.Controls.Add(Me.btn_ApplySP)
        Me.GroupBox38.Location = New System.Drawing.Point(518, 6)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(466, 340)
        Me.GroupBox38.TabIndex = 7
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Special Skills && Playing Styles (All Players)"
        '
        'Rbtn_JustS
        '
        Me.Rbtn_JustS.AutoSize = True
        Me.Rbtn_JustS.Location = New System.Drawing.Point(8, 18)
        Me.Rbtn_JustS.Name = "Rbtn_JustS"
        Me.Rbtn_JustS.TabIndex = 0
        Me.Rbtn_JustS.TabStop = True
        Me.Rbtn_JustS.Text = "Special Skills"
        Me.Rbtn_JustS.UseVisualStyleBackColor = True
        '
        'Rbtn_JustP
        '
        Me.Rbtn_JustP.AutoSize = True
        Me.Rbtn_JustP.Location = New System.Drawing.Point(130, 18)
        Me.Rbtn_JustP.Name = "Rbtn_JustP"
        Me.Rbtn_JustP.TabIndex = 1
        Me.Rbtn_JustP.TabStop = True
        Me.Rbtn_JustP.Text = "Playing Styles"
        Me.Rbtn_JustP.UseVisualStyleBackColor = True
        '
        'Rbtn_Both
        '
        Me.Rbtn_Both.AutoSize = True
        Me.Rbtn_Both.Checked = True
        Me.Rbtn_Both.Location = New System.Drawing.Point(260, 18)
        Me.Rbtn_Both.Name = "Rbtn_Both"
        Me.Rbtn_Both.TabIndex = 2
        Me.Rbtn_Both.TabStop = True
        Me.Rbtn_Both.Text = "Both"
        Me.Rbtn_Both.UseVisualStyleBackColor = True
        '
        'P
        '
        Me.P.Controls.Add(Me.Panel8)
        Me.P.Controls.Add(Me.lblBtn_SelectAllP)
        Me.P.Location = New System.Drawing.Point(6, 40)
        Me.P.Name = "P"
        Me.P.Size = New System.Drawing.Size(225, 265)
        Me.P.TabIndex = 3
        Me.P.TabStop = False
        Me.P.Text = "Playing Styles"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.P01)
        Me.Panel8.Controls.Add(Me.P02)
        Me.Panel8.Controls.Add(Me.P03)
        Me.Panel8.Controls.Add(Me.P04)
        Me.Panel8.Controls.Add(Me.P05)
        Me.Panel8.Controls.Add(Me.P06)
        Me.Panel8.Controls.Add(Me.P07)
        Me.Panel8.Controls.Add(Me.P08)
        Me.Panel8.Controls.Add(Me.P09)
        Me.Panel8.Controls.Add(Me.P10)
        Me.Panel8.Controls.Add(Me.P11)
        Me.Panel8.Controls.Add(Me.P12)
        Me.Panel8.Controls.Add(Me.P13)
        Me.Panel8.Controls.Add(Me.P14)
        Me.Panel8.Controls.Add(Me.P15)
        Me.Panel8.Controls.Add(Me.P16)
        Me.Panel8.Controls.Add(Me.P17)
        Me.Panel8.Controls.Add(Me.P18)
        Me.Panel8.Controls.Add(Me.P19)
        Me.Panel8.AutoScroll = True
        Me.Panel8.Location = New System.Drawing.Point(3, 16)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(219, 224)
        Me.Panel8.TabIndex = 0
        '
        'P01
        '
        Me.P01.AutoSize = True
        Me.P01.Location = New System.Drawing.Point(3, 3)
        Me.P01.Name = "P01"
        Me.P01.TabIndex = 0
        Me.P01.Text = " P01 - Classic NO.10"
        Me.P01.UseVisualStyleBackColor = True
        '
        'P02
        '
        Me.P02.AutoSize = True
        Me.P02.Location = New System.Drawing.Point(3, 21)
        Me.P02.Name = "P02"
        Me.P02.TabIndex = 1
        Me.P02.Text = " P02 - Anchor Man"
        Me.P02.UseVisualStyleBackColor = True
        '
        'P03
        '
        Me.P03.AutoSize = True
        Me.P03.Location = New System.Drawing.Point(3, 39)
        Me.P03.Name = "P03"
        Me.P03.TabIndex = 2
        Me.P03.Text = " P03 - TrickSter"
        Me.P03.UseVisualStyleBackColor = True
        '
        'P04
        '
        Me.P04.AutoSize = True
        Me.P04.Location = New System.Drawing.Point(3, 57)
        Me.P04.Name = "P04"
        Me.P04.TabIndex = 3
        Me.P04.Text = " P04 - Darting Run"
        Me.P04.UseVisualStyleBackColor = True
        '
        'P05
        '
        Me.P05.AutoSize = True
        Me.P05.Location = New System.Drawing.Point(3, 75)
        Me.P05.Name = "P05"
        Me.P05.TabIndex = 4
        Me.P05.Text = " P05 - Mazing Run"
        Me.P05.UseVisualStyleBackColor = True
        '
        'P06
        '
        Me.P06.AutoSize = True
        Me.P06.Location = New System.Drawing.Point(3, 93)
        Me.P06.Name = "P06"
        Me.P06.TabIndex = 5
        Me.P06.Text = " P06 - PinPoint Pass"
        Me.P06.UseVisualStyleBackColor = True
        '
        'P07
        '
        Me.P07.AutoSize = True
        Me.P07.Location = New System.Drawing.Point(3, 111)
        Me.P07.Name = "P07"
        Me.P07.TabIndex = 6
        Me.P07.Text = " P07 - Early Cross"
        Me.P07.UseVisualStyleBackColor = True
        '
        'P08
        '
        Me.P08.AutoSize = True
        Me.P08.Location = New System.Drawing.Point(3, 129)
        Me.P08.Name = "P08"
        Me.P08.TabIndex = 7
        Me.P08.Text = " P08 - Box To Box"
        Me.P08.UseVisualStyleBackColor = True
        '
        'P09
        '
        Me.P09.AutoSize = True
        Me.P09.Location = New System.Drawing.Point(3, 147)
        Me.P09.Name = "P09"
        Me.P09.TabIndex = 8
        Me.P09.Text = " P09 - Cut Back Pass"
        Me.P09.UseVisualStyleBackColor = True
        '
        'P10
        '
        Me.P10.AutoSize = True
        Me.P10.Location = New System.Drawing.Point(3, 165)
        Me.P10.Name = "P10"
        Me.P10.TabIndex = 9
        Me.P10.Text = " P10 - Incisive Run"
        Me.P10.UseVisualStyleBackColor = True
        '
        'P11
        '
        Me.P11.AutoSize = True
        Me.P11.Location = New System.Drawing.Point(3, 183)
        Me.P11.Name = "P11"
        Me.P11.TabIndex = 10
        Me.P11.Text = " P11 - Long Ranger"
        Me.P11.UseVisualStyleBackColor = True
        '
        'P12
        '
        Me.P12.AutoSize = True
        Me.P12.Location = New System.Drawing.Point(3, 201)
        Me.P12.Name = "P12"
        Me.P12.TabIndex = 11
        Me.P12.Text = " P12 - Enforcer"
        Me.P12.UseVisualStyleBackColor = True
        '
        'P13
        '
        Me.P13.AutoSize = True
        Me.P13.Location = New System.Drawing.Point(3, 219)
        Me.P13.Name = "P13"
        Me.P13.TabIndex = 12
        Me.P13.Text = " P13 - Goal Poacher"
        Me.P13.UseVisualStyleBackColor = True
        '
        'P14
        '
        Me.P14.AutoSize = True
        Me.P14.Location = New System.Drawing.Point(3, 237)
        Me.P14.Name = "P14"
        Me.P14.TabIndex = 13
        Me.P14.Text = " P14 - Dummy Run"
        Me.P14.UseVisualStyleBackColor = True
        '
        'P15
        '
        Me.P15.AutoSize = True
        Me.P15.Location = New System.Drawing.Point(3, 255)
        Me.P15.Name = "P15"
        Me.P15.TabIndex = 14
        Me.P15.Text = " P15 - Free Doaming"
        Me.P15.UseVisualStyleBackColor = True
        '
        'P16
        '
        Me.P16.AutoSize = True
        Me.P16.Location = New System.Drawing.Point(3, 273)
        Me.P16.Name = "P16"
        Me.P16.TabIndex = 15
        Me.P16.Text = " P16 - Extra Attacker"
        Me.P16.UseVisualStyleBackColor = True
        '
        'P17
        '
        Me.P17.AutoSize = True
        Me.P17.Location = New System.Drawing.Point(3, 291)
        Me.P17.Name = "P17"
        Me.P17.TabIndex = 16
        Me.P17.Text = " P17 - Chasting Back"
        Me.P17.UseVisualStyleBackColor = True
        '
        'P18
        '
        Me.P18.AutoSize = True
        Me.P18.Location = New System.Drawing.Point(3, 309)
        Me.P18.Name = "P18"
        Me.P18.TabIndex = 17
        Me.P18.Text = " P18 - Talisman"
        Me.P18.UseVisualStyleBackColor = True
        '
        'P19
        '
        Me.P19.AutoSize = True
        Me.P19.Location = New System.Drawing.Point(3, 327)
        Me.P19.Name = "P19"
        Me.P19.TabIndex = 18
        Me.P19.Text = " P19 - Fox In The Box"
        Me.P19.UseVisualStyleBackColor = True
        '
        'lblBtn_SelectAllP
        '
        Me.lblBtn_SelectAllP.AutoSize = True
        Me.lblBtn_SelectAllP.Location = New System.Drawing.Point(6, 244)
        Me.lblBtn_SelectAllP.Name = "lblBtn_SelectAllP"
        Me.lblBtn_SelectAllP.TabIndex = 1
        Me.lblBtn_SelectAllP.TabStop = True
        Me.lblBtn_SelectAllP.Text = "Select All"
        '
        'S
        '
        Me.S.Controls.Add(Me.Panel9)
        Me.S.Controls.Add(Me.lblBtn_SelectAllS)
        Me.S.Location = New System.Drawing.Point(235, 40)
        Me.S.Name = "S"
        Me.S.Size = New System.Drawing.Size(225, 265)
        Me.S.TabIndex = 4
        Me.S.TabStop = False
        Me.S.Text = "Special Skills"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.S01)
        Me.Panel9.Controls.Add(Me.S02)
        Me.Panel9.Controls.Add(Me.S03)
        Me.Panel9.Controls.Add(Me.S04)
        Me.Panel9.Controls.Add(Me.S05)
        Me.Panel9.Controls.Add(Me.S06)
        Me.Panel9.Controls.Add(Me.S07)
        Me.Panel9.Controls.Add(Me.S08)
        Me.Panel9.Controls.Add(Me.S09)
        Me.Panel9.Controls.Add(Me.S10)
        Me.Panel9.Controls.Add(Me.S11)
        Me.Panel9.Controls.Add(Me.S12)
        Me.Panel9.Controls.Add(Me.S13)
        Me.Panel9.Controls.Add(Me.S14)
        Me.Panel9.Controls.Add(Me.S15)
        Me.Panel9.Controls.Add(Me.S16)
        Me.Panel9.Controls.Add(Me.S17)
        Me.Panel9.Controls.Add(Me.S18)
        Me.Panel9.Controls.Add(Me.S19)
        Me.Panel9.Controls.Add(Me.S20)
        Me.Panel9.Controls.Add(Me.S21)
        Me.Panel9.Controls.Add(Me.S22)
        Me.Panel9.Controls.Add(Me.S23)
        Me.Panel9.AutoScroll = True
        Me.Panel9.Location = New System.Drawing.Point(3, 16)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(219, 224)
        Me.Panel9.TabIndex = 0
        '
        'S01
        '
        Me.S01.AutoSize = True
        Me.S01.Location = New System.Drawing.Point(3, 3)
        Me.S01.Name = "S01"
        Me.S01.TabIndex = 0
        Me.S01.Text = " S01 - Marauding"
        Me.S01.UseVisualStyleBackColor = True
        '
        'S02
        '
        Me.S02.AutoSize = True
        Me.S02.Location = New System.Drawing.Point(3, 21)
        Me.S02.Name = "S02"
        Me.S02.TabIndex = 1
        Me.S02.Text = " S02 - Passer"
        Me.S02.UseVisualStyleBackColor = True
        '
        'S03
        '
        Me.S03.AutoSize = True
        Me.S03.Location = New System.Drawing.Point(3, 39)
        Me.S03.Name = "S03"
        Me.S03.TabIndex = 2
        Me.S03.Text = " S03 - 1 O 1 Finish"
        Me.S03.UseVisualStyleBackColor = True
        '
        'S04
        '
        Me.S04.AutoSize = True
        Me.S04.Location = New System.Drawing.Point(3, 57)
        Me.S04.Name = "S04"
        Me.S04.TabIndex = 3
        Me.S04.Text = " S04 - PK Taker"
        Me.S04.UseVisualStyleBackColor = True
        '
        'S05
        '
        Me.S05.AutoSize = True
        Me.S05.Location = New System.Drawing.Point(3, 75)
        Me.S05.Name = "S05"
        Me.S05.TabIndex = 4
        Me.S05.Text = " S05 - 1 - Tocuh Play"
        Me.S05.UseVisualStyleBackColor = True
        '
        'S06
        '
        Me.S06.AutoSize = True
        Me.S06.Location = New System.Drawing.Point(3, 93)
        Me.S06.Name = "S06"
        Me.S06.TabIndex = 5
        Me.S06.Text = " S06 - OutSide curve"
        Me.S06.UseVisualStyleBackColor = True
        '
        'S07
        '
        Me.S07.AutoSize = True
        Me.S07.Location = New System.Drawing.Point(3, 111)
        Me.S07.Name = "S07"
        Me.S07.TabIndex = 6
        Me.S07.Text = " S07 - Man Marking"
        Me.S07.UseVisualStyleBackColor = True
        '
        'S08
        '
        Me.S08.AutoSize = True
        Me.S08.Location = New System.Drawing.Point(3, 129)
        Me.S08.Name = "S08"
        Me.S08.TabIndex = 7
        Me.S08.Text = " S08 - Slide Tackle"
        Me.S08.UseVisualStyleBackColor = True
        '
        'S09
        '
        Me.S09.AutoSize = True
        Me.S09.Location = New System.Drawing.Point(3, 147)
        Me.S09.Name = "S09"
        Me.S09.TabIndex = 8
        Me.S09.Text = " S09 - Covering"
        Me.S09.UseVisualStyleBackColor = True
        '
        'S10
        '
        Me.S10.AutoSize = True
        Me.S10.Location = New System.Drawing.Point(3, 165)
        Me.S10.Name = "S10"
        Me.S10.TabIndex = 9
        Me.S10.Text = " S10 - DF Leader"
        Me.S10.UseVisualStyleBackColor = True
        '
        'S11
        '
        Me.S11.AutoSize = True
        Me.S11.Location = New System.Drawing.Point(3, 183)
        Me.S11.Name = "S11"
        Me.S11.TabIndex = 10
        Me.S11.Text = " S11 - Penalty Saver"
        Me.S11.UseVisualStyleBackColor = True
        '
        'S12
        '
        Me.S12.AutoSize = True
        Me.S12.Location = New System.Drawing.Point(3, 201)
        Me.S12.Name = "S12"
        Me.S12.TabIndex = 11
        Me.S12.Text = " S12 - 1 O 1 Keepeer"
        Me.S12.UseVisualStyleBackColor = True
        '
        'S13
        '
        Me.S13.AutoSize = True
        Me.S13.Location = New System.Drawing.Point(3, 219)
        Me.S13.Name = "S13"
        Me.S13.TabIndex = 12
        Me.S13.Text = " S13 - Long Throw"
        Me.S13.UseVisualStyleBackColor = True
        '
        'S14
        '
        Me.S14.AutoSize = True
        Me.S14.Location = New System.Drawing.Point(3, 237)
        Me.S14.Name = "S14"
        Me.S14.TabIndex = 13
        Me.S14.Text = " S14 - Speed Merchant"
        Me.S14.UseVisualStyleBackColor = True
        '
        'S15
        '
        Me.S15.AutoSize = True
        Me.S15.Location = New System.Drawing.Point(3, 255)
        Me.S15.Name = "S15"
        Me.S15.TabIndex = 14
        Me.S15.Text = " S15 - Shoulder Feint Skills"
        Me.S15.UseVisualStyleBackColor = True
        '
        'S16
        '
        Me.S16.AutoSize = True
        Me.S16.Location = New System.Drawing.Point(3, 273)
        Me.S16.Name = "S16"
        Me.S16.TabIndex = 15
        Me.S16.Text = " S16 - Roulette Skills"
        Me.S16.UseVisualStyleBackColor = True
        '
        'S17
        '
        Me.S17.AutoSize = True
        Me.S17.Location = New System.Drawing.Point(3, 291)
        Me.S17.Name = "S17"
        Me.S17.TabIndex = 16
        Me.S17.Text = " S17 - Flip Flap Skills"
        Me.S17.UseVisualStyleBackColor = True
        '
        'S18
        '
        Me.S18.AutoSize = True
        Me.S18.Location = New System.Drawing.Point(3, 309)
        Me.S18.Name = "S18"
        Me.S18.TabIndex = 17
        Me.S18.Text = " S18 - Turing Skills"
        Me.S18.UseVisualStyleBackColor = True
        '
        'S19
        '
        Me.S19.AutoSize = True
        Me.S19.Location = New System.Drawing.Point(3, 327)
        Me.S19.Name = "S19"
        Me.S19.TabIndex = 18
        Me.S19.Text = " S19 - Scissors Skills"
        Me.S19.UseVisualStyleBackColor = True
        '
        'S20
        '
        Me.S20.AutoSize = True
        Me.S20.Location = New System.Drawing.Point(3, 345)
        Me.S20.Name = "S20"
        Me.S20.TabIndex = 19
        Me.S20.Text = " S20 - Flicking Skills"
        Me.S20.UseVisualStyleBackColor = True
        '
        'S21
        '
        Me.S21.AutoSize = True
        Me.S21.Location = New System.Drawing.Point(3, 363)
        Me.S21.Name = "S21"
        Me.S21.TabIndex = 20
        Me.S21.Text = " S21 - Step On Skills"
        Me.S21.UseVisualStyleBackColor = True
        '
        'S22
        '
        Me.S22.AutoSize = True
        Me.S22.Location = New System.Drawing.Point(3, 381)
        Me.S22.Name = "S22"
        Me.S22.TabIndex = 21
        Me.S22.Text = " S22 - Side Stepping Skills"
        Me.S22.UseVisualStyleBackColor = True
        '
        'S23
        '
        Me.S23.AutoSize = True
        Me.S23.Location = New System.Drawing.Point(3, 399)
        Me.S23.Name = "S23"
        Me.S23.TabIndex = 22
        Me.S23.Text = " S23 - Supper-Sub"
        Me.S23.UseVisualStyleBackColor = True
        '
        'lblBtn_SelectAllS
        '
        Me.lblBtn_SelectAllS.AutoSize = True
        Me.lblBtn_SelectAllS.Location = New System.Drawing.Point(6, 244)
        Me.lblBtn_SelectAllS.Name = "lblBtn_SelectAllS"
        Me.lblBtn_SelectAllS.TabIndex = 1
        Me.lblBtn_SelectAllS.TabStop = True
        Me.lblBtn_SelectAllS.Text = "Select All"
        '
        'btn_ApplySP
        '
        Me.btn_ApplySP.Location = New System.Drawing.Point(6, 310)
        Me.btn_ApplySP.Name = "btn_ApplySP"
        Me.btn_ApplySP.Size = New System.Drawing.Size(454, 23)
        Me.btn_ApplySP.TabIndex = 5
        Me.btn_ApplySP.Text = "Apply To All Players"
        Me.btn_ApplySP.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.txtLogBox)
        Me.GroupBox37.Controls.Add(Me.lblBtn_ClearLogBox)
        Me.GroupBox37.Location = New System.Drawing.Point(518, 350)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(466, 196)
        Me.GroupBox37.TabIndex = 8
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Log"
        '
        'txtLogBox
        '
        Me.txtLogBox.Location = New System.Drawing.Point(6, 17)
        Me.txtLogBox.Name = "txtLogBox"
        Me.txtLogBox.ReadOnly = True
        Me.txtLogBox.Size = New System.Drawing.Size(454, 150)
        Me.txtLogBox.TabIndex = 0
        '
        'lblBtn_ClearLogBox
        '
        Me.lblBtn_ClearLogBox.AutoSize = True
        Me.lblBtn_ClearLogBox.Location = New System.Drawing.Point(6, 172)
        Me.lblBtn_ClearLogBox.Name = "lblBtn_ClearLogBox"
        Me.lblBtn_ClearLogBox.TabIndex = 1
        Me.lblBtn_ClearLogBox.TabStop = True
        Me.lblBtn_ClearLogBox.Text = "Clear"

    End Sub

End Class
