Partial Class PlayerInfo_Edit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeGeneralAndAbilities()
        '
        'Commentry
        '
        Me.Commentry.Location = New System.Drawing.Point(80, 80)
        Me.Commentry.Name = "Commentry"
        Me.Commentry.Size = New System.Drawing.Size(131, 21)
        Me.Commentry.TabIndex = 63
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 83)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 13)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Commentry :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Nationality : "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(30, 307)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 13)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "Hair ID :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(24, 280)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 13)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Face ID :"
        '
        'Face_ID_bx
        '
        Me.Face_ID_bx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Face_ID_bx.FormattingEnabled = True
        Me.Face_ID_bx.Location = New System.Drawing.Point(78, 277)
        Me.Face_ID_bx.Name = "Face_ID_bx"
        Me.Face_ID_bx.Size = New System.Drawing.Size(109, 21)
        Me.Face_ID_bx.TabIndex = 58
        '
        'Hair_ID_bx
        '
        Me.Hair_ID_bx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Hair_ID_bx.FormattingEnabled = True
        Me.Hair_ID_bx.Location = New System.Drawing.Point(78, 302)
        Me.Hair_ID_bx.Name = "Hair_ID_bx"
        Me.Hair_ID_bx.Size = New System.Drawing.Size(109, 21)
        Me.Hair_ID_bx.TabIndex = 59
        '
        'InjuryI
        '
        Me.InjuryI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InjuryI.FormattingEnabled = True
        Me.InjuryI.Items.AddRange(New Object() {"A", "B", "C"})
        Me.InjuryI.Location = New System.Drawing.Point(78, 251)
        Me.InjuryI.Name = "InjuryI"
        Me.InjuryI.Size = New System.Drawing.Size(44, 21)
        Me.InjuryI.TabIndex = 49
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(36, 253)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "Injury :"
        '
        'StrongerFootCmb
        '
        Me.StrongerFootCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StrongerFootCmb.FormattingEnabled = True
        Me.StrongerFootCmb.Items.AddRange(New Object() {"Right", "Left"})
        Me.StrongerFootCmb.Location = New System.Drawing.Point(78, 223)
        Me.StrongerFootCmb.Name = "StrongerFootCmb"
        Me.StrongerFootCmb.Size = New System.Drawing.Size(67, 21)
        Me.StrongerFootCmb.TabIndex = 47
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 225)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "StrongFoot :"
        '
        'WeightI
        '
        Me.WeightI.Location = New System.Drawing.Point(79, 198)
        Me.WeightI.Maximum = New Decimal(New Integer() {129, 0, 0, 0})
        Me.WeightI.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.WeightI.Name = "WeightI"
        Me.WeightI.Size = New System.Drawing.Size(50, 20)
        Me.WeightI.TabIndex = 45
        Me.WeightI.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 201)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "Weight(KG) : "
        '
        'HeightI
        '
        Me.HeightI.Location = New System.Drawing.Point(80, 175)
        Me.HeightI.Maximum = New Decimal(New Integer() {220, 0, 0, 0})
        Me.HeightI.Minimum = New Decimal(New Integer() {148, 0, 0, 0})
        Me.HeightI.Name = "HeightI"
        Me.HeightI.Size = New System.Drawing.Size(50, 20)
        Me.HeightI.TabIndex = 43
        Me.HeightI.Value = New Decimal(New Integer() {148, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 178)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "Height(CM) : "
        '
        'PL_Age
        '
        Me.PL_Age.Location = New System.Drawing.Point(80, 151)
        Me.PL_Age.Maximum = New Decimal(New Integer() {45, 0, 0, 0})
        Me.PL_Age.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.PL_Age.Name = "PL_Age"
        Me.PL_Age.Size = New System.Drawing.Size(50, 20)
        Me.PL_Age.TabIndex = 41
        Me.PL_Age.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(41, 153)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Age :"
        '
        'txtPlShirtName
        '
        Me.txtPlShirtName.Location = New System.Drawing.Point(79, 58)
        Me.txtPlShirtName.MaxLength = 15
        Me.txtPlShirtName.Name = "txtPlShirtName"
        Me.txtPlShirtName.Size = New System.Drawing.Size(132, 20)
        Me.txtPlShirtName.TabIndex = 35
        '
        'txtMainPLName
        '
        Me.txtMainPLName.Location = New System.Drawing.Point(79, 38)
        Me.txtMainPLName.MaxLength = 25
        Me.txtMainPLName.Name = "txtMainPLName"
        Me.txtMainPLName.Size = New System.Drawing.Size(132, 20)
        Me.txtMainPLName.TabIndex = 34
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(9, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 13)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Shirt Name :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(33, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Name :"
        '
        'PL_ID
        '
        Me.PL_ID.BackColor = System.Drawing.SystemColors.Window
        Me.PL_ID.Enabled = False
        Me.PL_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PL_ID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PL_ID.Location = New System.Drawing.Point(79, 18)
        Me.PL_ID.MaxLength = 25
        Me.PL_ID.Name = "PL_ID"
        Me.PL_ID.ReadOnly = True
        Me.PL_ID.Size = New System.Drawing.Size(132, 20)
        Me.PL_ID.TabIndex = 29
        Me.PL_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Player ID : "
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CF)
        Me.GroupBox4.Controls.Add(Me.LWF)
        Me.GroupBox4.Controls.Add(Me.LMF)
        Me.GroupBox4.Controls.Add(Me.RWF)
        Me.GroupBox4.Controls.Add(Me.SS)
        Me.GroupBox4.Controls.Add(Me.DMF)
        Me.GroupBox4.Controls.Add(Me.CMF)
        Me.GroupBox4.Controls.Add(Me.AMF)
        Me.GroupBox4.Controls.Add(Me.CWP)
        Me.GroupBox4.Controls.Add(Me.LB)
        Me.GroupBox4.Controls.Add(Me.RMF)
        Me.GroupBox4.Controls.Add(Me.GK)
        Me.GroupBox4.Controls.Add(Me.RB)
        Me.GroupBox4.Controls.Add(Me.CB)
        Me.GroupBox4.Controls.Add(Me.lst_RegisterPos)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 369)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(215, 170)
        Me.GroupBox4.TabIndex = 54
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Postition"
        '
        'CF
        '
        Me.CF.AutoSize = True
        Me.CF.Location = New System.Drawing.Point(162, 40)
        Me.CF.Name = "CF"
        Me.CF.Size = New System.Drawing.Size(39, 17)
        Me.CF.TabIndex = 29
        Me.CF.Text = "CF"
        Me.CF.UseVisualStyleBackColor = True
        '
        'LWF
        '
        Me.LWF.AutoSize = True
        Me.LWF.Location = New System.Drawing.Point(14, 40)
        Me.LWF.Name = "LWF"
        Me.LWF.Size = New System.Drawing.Size(49, 17)
        Me.LWF.TabIndex = 28
        Me.LWF.Text = "LWF"
        Me.LWF.UseVisualStyleBackColor = True
        '
        'LMF
        '
        Me.LMF.AutoSize = True
        Me.LMF.Location = New System.Drawing.Point(162, 94)
        Me.LMF.Name = "LMF"
        Me.LMF.Size = New System.Drawing.Size(47, 17)
        Me.LMF.TabIndex = 27
        Me.LMF.Text = "LMF"
        Me.LMF.UseVisualStyleBackColor = True
        '
        'RWF
        '
        Me.RWF.AutoSize = True
        Me.RWF.Location = New System.Drawing.Point(162, 59)
        Me.RWF.Name = "RWF"
        Me.RWF.Size = New System.Drawing.Size(51, 17)
        Me.RWF.TabIndex = 26
        Me.RWF.Text = "RWF"
        Me.RWF.UseVisualStyleBackColor = True
        '
        'SS
        '
        Me.SS.AutoSize = True
        Me.SS.Location = New System.Drawing.Point(14, 58)
        Me.SS.Name = "SS"
        Me.SS.Size = New System.Drawing.Size(40, 17)
        Me.SS.TabIndex = 25
        Me.SS.Text = "SS"
        Me.SS.UseVisualStyleBackColor = True
        '
        'DMF
        '
        Me.DMF.AutoSize = True
        Me.DMF.Location = New System.Drawing.Point(14, 76)
        Me.DMF.Name = "DMF"
        Me.DMF.Size = New System.Drawing.Size(49, 17)
        Me.DMF.TabIndex = 24
        Me.DMF.Text = "DMF"
        Me.DMF.UseVisualStyleBackColor = True
        '
        'CMF
        '
        Me.CMF.AutoSize = True
        Me.CMF.Location = New System.Drawing.Point(162, 76)
        Me.CMF.Name = "CMF"
        Me.CMF.Size = New System.Drawing.Size(48, 17)
        Me.CMF.TabIndex = 23
        Me.CMF.Text = "CMF"
        Me.CMF.UseVisualStyleBackColor = True
        '
        'AMF
        '
        Me.AMF.AutoSize = True
        Me.AMF.Location = New System.Drawing.Point(162, 110)
        Me.AMF.Name = "AMF"
        Me.AMF.Size = New System.Drawing.Size(48, 17)
        Me.AMF.TabIndex = 22
        Me.AMF.Text = "AMF"
        Me.AMF.UseVisualStyleBackColor = True
        '
        'CWP
        '
        Me.CWP.AutoSize = True
        Me.CWP.Location = New System.Drawing.Point(162, 128)
        Me.CWP.Name = "CWP"
        Me.CWP.Size = New System.Drawing.Size(51, 17)
        Me.CWP.TabIndex = 21
        Me.CWP.Text = "CWP"
        Me.CWP.UseVisualStyleBackColor = True
        '
        'LB
        '
        Me.LB.AutoSize = True
        Me.LB.Location = New System.Drawing.Point(162, 146)
        Me.LB.Name = "LB"
        Me.LB.Size = New System.Drawing.Size(39, 17)
        Me.LB.TabIndex = 20
        Me.LB.Text = "LB"
        Me.LB.UseVisualStyleBackColor = True
        '
        'RMF
        '
        Me.RMF.AutoSize = True
        Me.RMF.Location = New System.Drawing.Point(14, 94)
        Me.RMF.Name = "RMF"
        Me.RMF.Size = New System.Drawing.Size(49, 17)
        Me.RMF.TabIndex = 19
        Me.RMF.Text = "RMF"
        Me.RMF.UseVisualStyleBackColor = True
        '
        'GK
        '
        Me.GK.AutoSize = True
        Me.GK.Location = New System.Drawing.Point(14, 146)
        Me.GK.Name = "GK"
        Me.GK.Size = New System.Drawing.Size(41, 17)
        Me.GK.TabIndex = 18
        Me.GK.Text = "GK"
        Me.GK.UseVisualStyleBackColor = True
        '
        'RB
        '
        Me.RB.AutoSize = True
        Me.RB.Location = New System.Drawing.Point(14, 128)
        Me.RB.Name = "RB"
        Me.RB.Size = New System.Drawing.Size(41, 17)
        Me.RB.TabIndex = 17
        Me.RB.Text = "RB"
        Me.RB.UseVisualStyleBackColor = True
        '
        'CB
        '
        Me.CB.AutoSize = True
        Me.CB.Location = New System.Drawing.Point(14, 111)
        Me.CB.Name = "CB"
        Me.CB.Size = New System.Drawing.Size(40, 17)
        Me.CB.TabIndex = 16
        Me.CB.Text = "CB"
        Me.CB.UseVisualStyleBackColor = True
        '
        'lst_RegisterPos
        '
        Me.lst_RegisterPos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lst_RegisterPos.FormattingEnabled = True
        Me.lst_RegisterPos.Items.AddRange(New Object() {"GK", "CWP", "CB", "LB", "RB", "DMF", "CMF", "LMF", "RMF", "AMF", "LWF", "RWF", "SS", "CF"})
        Me.lst_RegisterPos.Location = New System.Drawing.Point(95, 14)
        Me.lst_RegisterPos.Name = "lst_RegisterPos"
        Me.lst_RegisterPos.Size = New System.Drawing.Size(115, 21)
        Me.lst_RegisterPos.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.lst_RegisterPos, "Change Registered Player Position")
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(10, 18)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(76, 13)
        Me.Label34.TabIndex = 14
        Me.Label34.Text = "Registered In :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BallControl)
        Me.GroupBox2.Controls.Add(Me.Tenacity)
        Me.GroupBox2.Controls.Add(Me.KepeerSkills)
        Me.GroupBox2.Controls.Add(Me.ShortPassAccuracy)
        Me.GroupBox2.Controls.Add(Me.DEFAwarness)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.ATKAwarness)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Swerve)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.HeaderAccuracy)
        Me.GroupBox2.Controls.Add(Me.FreeKickAccuracy)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.WeakFootUsage)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.WeakFootAccuracy)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Form)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.TeamWork)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Jump)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.KickingPower)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.ShotAccuracy)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.LongPassSpeed)
        Me.GroupBox2.Controls.Add(Me.LongPassAccuracy)
        Me.GroupBox2.Controls.Add(Me.ShortPassSpeed)
        Me.GroupBox2.Controls.Add(Me.DribbleSpeed)
        Me.GroupBox2.Controls.Add(Me.DribbleAccuracy)
        Me.GroupBox2.Controls.Add(Me.ExplosivePower)
        Me.GroupBox2.Controls.Add(Me.Responsiveness)
        Me.GroupBox2.Controls.Add(Me.TopSpeed)
        Me.GroupBox2.Controls.Add(Me.Stamina)
        Me.GroupBox2.Controls.Add(Me.BodyBalance)
        Me.GroupBox2.Controls.Add(Me.Defence)
        Me.GroupBox2.Controls.Add(Me.Attack)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.lbl2)
        Me.GroupBox2.Controls.Add(Me.lbl1)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Location = New System.Drawing.Point(229, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(171, 533)
        Me.GroupBox2.TabIndex = 55
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ability"
        '
        'BallControl
        '
        Me.BallControl.Location = New System.Drawing.Point(127, 363)
        Me.BallControl.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.BallControl.Name = "BallControl"
        Me.BallControl.Size = New System.Drawing.Size(37, 20)
        Me.BallControl.TabIndex = 109
        '
        'Tenacity
        '
        Me.Tenacity.Location = New System.Drawing.Point(127, 381)
        Me.Tenacity.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Tenacity.Name = "Tenacity"
        Me.Tenacity.Size = New System.Drawing.Size(37, 20)
        Me.Tenacity.TabIndex = 110
        '
        'KepeerSkills
        '
        Me.KepeerSkills.Location = New System.Drawing.Point(127, 400)
        Me.KepeerSkills.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.KepeerSkills.Name = "KepeerSkills"
        Me.KepeerSkills.Size = New System.Drawing.Size(37, 20)
        Me.KepeerSkills.TabIndex = 108
        '
        'ShortPassAccuracy
        '
        Me.ShortPassAccuracy.Location = New System.Drawing.Point(127, 181)
        Me.ShortPassAccuracy.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ShortPassAccuracy.Name = "ShortPassAccuracy"
        Me.ShortPassAccuracy.Size = New System.Drawing.Size(37, 20)
        Me.ShortPassAccuracy.TabIndex = 107
        '
        'DEFAwarness
        '
        Me.DEFAwarness.Enabled = False
        Me.DEFAwarness.Location = New System.Drawing.Point(127, 509)
        Me.DEFAwarness.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.DEFAwarness.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DEFAwarness.Name = "DEFAwarness"
        Me.DEFAwarness.Size = New System.Drawing.Size(37, 20)
        Me.DEFAwarness.TabIndex = 106
        Me.DEFAwarness.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Enabled = False
        Me.Label50.Location = New System.Drawing.Point(5, 511)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(86, 13)
        Me.Label50.TabIndex = 105
        Me.Label50.Text = "DEF Awarness : "
        '
        'ATKAwarness
        '
        Me.ATKAwarness.Enabled = False
        Me.ATKAwarness.Location = New System.Drawing.Point(127, 491)
        Me.ATKAwarness.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.ATKAwarness.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ATKAwarness.Name = "ATKAwarness"
        Me.ATKAwarness.Size = New System.Drawing.Size(37, 20)
        Me.ATKAwarness.TabIndex = 104
        Me.ATKAwarness.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Enabled = False
        Me.Label51.Location = New System.Drawing.Point(5, 493)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(86, 13)
        Me.Label51.TabIndex = 103
        Me.Label51.Text = "ATK Awarness : "
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(5, 310)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(52, 13)
        Me.Label46.TabIndex = 99
        Me.Label46.Text = "Swerve : "
        '
        'Swerve
        '
        Me.Swerve.Location = New System.Drawing.Point(127, 309)
        Me.Swerve.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Swerve.Name = "Swerve"
        Me.Swerve.Size = New System.Drawing.Size(37, 20)
        Me.Swerve.TabIndex = 100
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(5, 328)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(96, 13)
        Me.Label47.TabIndex = 101
        Me.Label47.Text = "HeaderAccuracy : "
        '
        'HeaderAccuracy
        '
        Me.HeaderAccuracy.Location = New System.Drawing.Point(127, 327)
        Me.HeaderAccuracy.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.HeaderAccuracy.Name = "HeaderAccuracy"
        Me.HeaderAccuracy.Size = New System.Drawing.Size(37, 20)
        Me.HeaderAccuracy.TabIndex = 102
        '
        'FreeKickAccuracy
        '
        Me.FreeKickAccuracy.Location = New System.Drawing.Point(127, 290)
        Me.FreeKickAccuracy.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.FreeKickAccuracy.Name = "FreeKickAccuracy"
        Me.FreeKickAccuracy.Size = New System.Drawing.Size(37, 20)
        Me.FreeKickAccuracy.TabIndex = 98
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(5, 292)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(106, 13)
        Me.Label48.TabIndex = 97
        Me.Label48.Text = "FreeKick Accuracy : "
        '
        'WeakFootUsage
        '
        Me.WeakFootUsage.Enabled = False
        Me.WeakFootUsage.Location = New System.Drawing.Point(127, 472)
        Me.WeakFootUsage.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.WeakFootUsage.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.WeakFootUsage.Name = "WeakFootUsage"
        Me.WeakFootUsage.Size = New System.Drawing.Size(37, 20)
        Me.WeakFootUsage.TabIndex = 96
        Me.WeakFootUsage.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Enabled = False
        Me.Label33.Location = New System.Drawing.Point(5, 475)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(103, 13)
        Me.Label33.TabIndex = 95
        Me.Label33.Text = "Weak Foot Usage : "
        '
        'WeakFootAccuracy
        '
        Me.WeakFootAccuracy.Location = New System.Drawing.Point(127, 454)
        Me.WeakFootAccuracy.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.WeakFootAccuracy.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.WeakFootAccuracy.Name = "WeakFootAccuracy"
        Me.WeakFootAccuracy.Size = New System.Drawing.Size(37, 20)
        Me.WeakFootAccuracy.TabIndex = 94
        Me.WeakFootAccuracy.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(5, 457)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(117, 13)
        Me.Label32.TabIndex = 93
        Me.Label32.Text = "Weak Foot Accuracy : "
        '
        'Form
        '
        Me.Form.Location = New System.Drawing.Point(127, 436)
        Me.Form.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.Form.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Form.Name = "Form"
        Me.Form.Size = New System.Drawing.Size(37, 20)
        Me.Form.TabIndex = 92
        Me.Form.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(5, 365)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(69, 13)
        Me.Label27.TabIndex = 83
        Me.Label27.Text = "Ball Control : "
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(5, 439)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(39, 13)
        Me.Label31.TabIndex = 91
        Me.Label31.Text = "Form : "
        '
        'TeamWork
        '
        Me.TeamWork.Location = New System.Drawing.Point(127, 418)
        Me.TeamWork.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.TeamWork.Name = "TeamWork"
        Me.TeamWork.Size = New System.Drawing.Size(37, 20)
        Me.TeamWork.TabIndex = 90
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(5, 383)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 13)
        Me.Label28.TabIndex = 85
        Me.Label28.Text = "Tenacity : "
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(5, 420)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(72, 13)
        Me.Label30.TabIndex = 89
        Me.Label30.Text = "Team Work : "
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(5, 401)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 13)
        Me.Label29.TabIndex = 87
        Me.Label29.Text = "Keeper Skills : "
        '
        'Jump
        '
        Me.Jump.Location = New System.Drawing.Point(127, 345)
        Me.Jump.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Jump.Name = "Jump"
        Me.Jump.Size = New System.Drawing.Size(37, 20)
        Me.Jump.TabIndex = 68
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(5, 346)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 13)
        Me.Label26.TabIndex = 67
        Me.Label26.Text = "Jump : "
        '
        'KickingPower
        '
        Me.KickingPower.Location = New System.Drawing.Point(127, 272)
        Me.KickingPower.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.KickingPower.Name = "KickingPower"
        Me.KickingPower.Size = New System.Drawing.Size(37, 20)
        Me.KickingPower.TabIndex = 66
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(5, 274)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(84, 13)
        Me.Label25.TabIndex = 65
        Me.Label25.Text = "Kicking Power : "
        '
        'ShotAccuracy
        '
        Me.ShotAccuracy.Location = New System.Drawing.Point(127, 254)
        Me.ShotAccuracy.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ShotAccuracy.Name = "ShotAccuracy"
        Me.ShotAccuracy.Size = New System.Drawing.Size(37, 20)
        Me.ShotAccuracy.TabIndex = 64
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(5, 256)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(86, 13)
        Me.Label24.TabIndex = 63
        Me.Label24.Text = "Shot Accuracy : "
        '
        'LongPassSpeed
        '
        Me.LongPassSpeed.Location = New System.Drawing.Point(127, 236)
        Me.LongPassSpeed.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.LongPassSpeed.Name = "LongPassSpeed"
        Me.LongPassSpeed.Size = New System.Drawing.Size(37, 20)
        Me.LongPassSpeed.TabIndex = 62
        '
        'LongPassAccuracy
        '
        Me.LongPassAccuracy.Location = New System.Drawing.Point(127, 218)
        Me.LongPassAccuracy.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.LongPassAccuracy.Name = "LongPassAccuracy"
        Me.LongPassAccuracy.Size = New System.Drawing.Size(37, 20)
        Me.LongPassAccuracy.TabIndex = 61
        '
        'ShortPassSpeed
        '
        Me.ShortPassSpeed.Location = New System.Drawing.Point(127, 199)
        Me.ShortPassSpeed.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ShortPassSpeed.Name = "ShortPassSpeed"
        Me.ShortPassSpeed.Size = New System.Drawing.Size(37, 20)
        Me.ShortPassSpeed.TabIndex = 60
        '
        'DribbleSpeed
        '
        Me.DribbleSpeed.Location = New System.Drawing.Point(127, 163)
        Me.DribbleSpeed.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.DribbleSpeed.Name = "DribbleSpeed"
        Me.DribbleSpeed.Size = New System.Drawing.Size(37, 20)
        Me.DribbleSpeed.TabIndex = 58
        '
        'DribbleAccuracy
        '
        Me.DribbleAccuracy.Location = New System.Drawing.Point(127, 145)
        Me.DribbleAccuracy.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.DribbleAccuracy.Name = "DribbleAccuracy"
        Me.DribbleAccuracy.Size = New System.Drawing.Size(37, 20)
        Me.DribbleAccuracy.TabIndex = 57
        '
        'ExplosivePower
        '
        Me.ExplosivePower.Location = New System.Drawing.Point(127, 127)
        Me.ExplosivePower.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.ExplosivePower.Name = "ExplosivePower"
        Me.ExplosivePower.Size = New System.Drawing.Size(37, 20)
        Me.ExplosivePower.TabIndex = 56
        '
        'Responsiveness
        '
        Me.Responsiveness.Location = New System.Drawing.Point(127, 108)
        Me.Responsiveness.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Responsiveness.Name = "Responsiveness"
        Me.Responsiveness.Size = New System.Drawing.Size(37, 20)
        Me.Responsiveness.TabIndex = 55
        '
        'TopSpeed
        '
        Me.TopSpeed.Location = New System.Drawing.Point(127, 90)
        Me.TopSpeed.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.TopSpeed.Name = "TopSpeed"
        Me.TopSpeed.Size = New System.Drawing.Size(37, 20)
        Me.TopSpeed.TabIndex = 54
        '
        'Stamina
        '
        Me.Stamina.Location = New System.Drawing.Point(127, 72)
        Me.Stamina.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Stamina.Name = "Stamina"
        Me.Stamina.Size = New System.Drawing.Size(37, 20)
        Me.Stamina.TabIndex = 53
        '
        'BodyBalance
        '
        Me.BodyBalance.Location = New System.Drawing.Point(127, 54)
        Me.BodyBalance.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.BodyBalance.Name = "BodyBalance"
        Me.BodyBalance.Size = New System.Drawing.Size(37, 20)
        Me.BodyBalance.TabIndex = 52
        '
        'Defence
        '
        Me.Defence.Location = New System.Drawing.Point(127, 36)
        Me.Defence.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Defence.Name = "Defence"
        Me.Defence.Size = New System.Drawing.Size(37, 20)
        Me.Defence.TabIndex = 51
        '
        'Attack
        '
        Me.Attack.Location = New System.Drawing.Point(127, 17)
        Me.Attack.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Attack.Name = "Attack"
        Me.Attack.Size = New System.Drawing.Size(37, 20)
        Me.Attack.TabIndex = 50
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(5, 238)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 13)
        Me.Label22.TabIndex = 49
        Me.Label22.Text = "Long Pass Speed : "
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(5, 219)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(114, 13)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "Long Pass Accuracy : "
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(5, 201)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(101, 13)
        Me.Label21.TabIndex = 47
        Me.Label21.Text = "Short Pass Speed : "
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(5, 183)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(115, 13)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "Short Pass Accuracy : "
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Location = New System.Drawing.Point(5, 165)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(83, 13)
        Me.lbl2.TabIndex = 45
        Me.lbl2.Text = "Dribble Speed : "
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(5, 146)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(97, 13)
        Me.lbl1.TabIndex = 44
        Me.lbl1.Text = "Dribble Accuracy : "
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(5, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(94, 13)
        Me.Label17.TabIndex = 43
        Me.Label17.Text = "Explosive Power : "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(5, 111)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(94, 13)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "Responsiveness : "
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(5, 94)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 13)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "Top Speed : "
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 75)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 13)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "Stamina : "
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(5, 55)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 13)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "Body Balance : "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(5, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "Defence : "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "Attack : "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel1)
        Me.GroupBox3.Location = New System.Drawing.Point(402, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(171, 244)
        Me.GroupBox3.TabIndex = 56
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Special Skills [ Skill Cards ]"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.S18)
        Me.Panel1.Controls.Add(Me.S23)
        Me.Panel1.Controls.Add(Me.S22)
        Me.Panel1.Controls.Add(Me.S21)
        Me.Panel1.Controls.Add(Me.S20)
        Me.Panel1.Controls.Add(Me.S19)
        Me.Panel1.Controls.Add(Me.S17)
        Me.Panel1.Controls.Add(Me.S16)
        Me.Panel1.Controls.Add(Me.S15)
        Me.Panel1.Controls.Add(Me.S14)
        Me.Panel1.Controls.Add(Me.S13)
        Me.Panel1.Controls.Add(Me.S12)
        Me.Panel1.Controls.Add(Me.S11)
        Me.Panel1.Controls.Add(Me.S10)
        Me.Panel1.Controls.Add(Me.S09)
        Me.Panel1.Controls.Add(Me.S08)
        Me.Panel1.Controls.Add(Me.S07)
        Me.Panel1.Controls.Add(Me.S06)
        Me.Panel1.Controls.Add(Me.S05)
        Me.Panel1.Controls.Add(Me.S04)
        Me.Panel1.Controls.Add(Me.S03)
        Me.Panel1.Controls.Add(Me.S02)
        Me.Panel1.Controls.Add(Me.S01)
        Me.Panel1.Location = New System.Drawing.Point(5, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(160, 223)
        Me.Panel1.TabIndex = 0
        '
        'S18
        '
        Me.S18.AutoSize = True
        Me.S18.Location = New System.Drawing.Point(3, 246)
        Me.S18.Name = "S18"
        Me.S18.Size = New System.Drawing.Size(114, 17)
        Me.S18.TabIndex = 118
        Me.S18.Text = " S18 - Turing Skills"
        Me.S18.UseVisualStyleBackColor = True
        '
        'S23
        '
        Me.S23.AutoSize = True
        Me.S23.Location = New System.Drawing.Point(3, 324)
        Me.S23.Name = "S23"
        Me.S23.Size = New System.Drawing.Size(113, 17)
        Me.S23.TabIndex = 123
        Me.S23.Text = " S23 - Supper-Sub"
        Me.S23.UseVisualStyleBackColor = True
        '
        'S22
        '
        Me.S22.AutoSize = True
        Me.S22.Location = New System.Drawing.Point(3, 309)
        Me.S22.Name = "S22"
        Me.S22.Size = New System.Drawing.Size(150, 17)
        Me.S22.TabIndex = 122
        Me.S22.Text = " S22 - Side Stepping Skills"
        Me.S22.UseVisualStyleBackColor = True
        '
        'S21
        '
        Me.S21.AutoSize = True
        Me.S21.Location = New System.Drawing.Point(3, 293)
        Me.S21.Name = "S21"
        Me.S21.Size = New System.Drawing.Size(123, 17)
        Me.S21.TabIndex = 121
        Me.S21.Text = " S21 - Step On Skills"
        Me.S21.UseVisualStyleBackColor = True
        '
        'S20
        '
        Me.S20.AutoSize = True
        Me.S20.Location = New System.Drawing.Point(3, 278)
        Me.S20.Name = "S20"
        Me.S20.Size = New System.Drawing.Size(120, 17)
        Me.S20.TabIndex = 120
        Me.S20.Text = " S20 - Flicking Skills"
        Me.S20.UseVisualStyleBackColor = True
        '
        'S19
        '
        Me.S19.AutoSize = True
        Me.S19.Location = New System.Drawing.Point(3, 262)
        Me.S19.Name = "S19"
        Me.S19.Size = New System.Drawing.Size(123, 17)
        Me.S19.TabIndex = 119
        Me.S19.Text = " S19 - Scissors Skills"
        Me.S19.UseVisualStyleBackColor = True
        '
        'S17
        '
        Me.S17.AutoSize = True
        Me.S17.Location = New System.Drawing.Point(3, 231)
        Me.S17.Name = "S17"
        Me.S17.Size = New System.Drawing.Size(123, 17)
        Me.S17.TabIndex = 117
        Me.S17.Text = " S17 - Flip Flap Skills"
        Me.S17.UseVisualStyleBackColor = True
        '
        'S16
        '
        Me.S16.AutoSize = True
        Me.S16.Location = New System.Drawing.Point(3, 218)
        Me.S16.Name = "S16"
        Me.S16.Size = New System.Drawing.Size(124, 17)
        Me.S16.TabIndex = 116
        Me.S16.Text = " S16 - Roulette Skills"
        Me.S16.UseVisualStyleBackColor = True
        '
        'S15
        '
        Me.S15.AutoSize = True
        Me.S15.Location = New System.Drawing.Point(3, 204)
        Me.S15.Name = "S15"
        Me.S15.Size = New System.Drawing.Size(152, 17)
        Me.S15.TabIndex = 115
        Me.S15.Text = " S15 - Shoulder Feint Skills"
        Me.S15.UseVisualStyleBackColor = True
        '
        'S14
        '
        Me.S14.AutoSize = True
        Me.S14.Location = New System.Drawing.Point(3, 189)
        Me.S14.Name = "S14"
        Me.S14.Size = New System.Drawing.Size(136, 17)
        Me.S14.TabIndex = 114
        Me.S14.Text = " S14 - Speed Merchant"
    End Sub
End Class
