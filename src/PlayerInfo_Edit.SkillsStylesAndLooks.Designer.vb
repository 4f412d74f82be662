Partial Class PlayerInfo_Edit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeSkillsStylesAndLooks()
        Me.S14.UseVisualStyleBackColor = True
        '
        'S13
        '
        Me.S13.AutoSize = True
        Me.S13.Location = New System.Drawing.Point(3, 175)
        Me.S13.Name = "S13"
        Me.S13.Size = New System.Drawing.Size(114, 17)
        Me.S13.TabIndex = 113
        Me.S13.Text = " S13 - Long Throw"
        Me.S13.UseVisualStyleBackColor = True
        '
        'S12
        '
        Me.S12.AutoSize = True
        Me.S12.Location = New System.Drawing.Point(3, 160)
        Me.S12.Name = "S12"
        Me.S12.Size = New System.Drawing.Size(126, 17)
        Me.S12.TabIndex = 112
        Me.S12.Text = " S12 - 1 O 1 Keepeer"
        Me.S12.UseVisualStyleBackColor = True
        '
        'S11
        '
        Me.S11.AutoSize = True
        Me.S11.Location = New System.Drawing.Point(3, 146)
        Me.S11.Name = "S11"
        Me.S11.Size = New System.Drawing.Size(123, 17)
        Me.S11.TabIndex = 111
        Me.S11.Text = " S11 - Penalty Saver"
        Me.S11.UseVisualStyleBackColor = True
        '
        'S10
        '
        Me.S10.AutoSize = True
        Me.S10.Location = New System.Drawing.Point(3, 132)
        Me.S10.Name = "S10"
        Me.S10.Size = New System.Drawing.Size(107, 17)
        Me.S10.TabIndex = 110
        Me.S10.Text = " S10 - DF Leader"
        Me.S10.UseVisualStyleBackColor = True
        '
        'S09
        '
        Me.S09.AutoSize = True
        Me.S09.Location = New System.Drawing.Point(3, 117)
        Me.S09.Name = "S09"
        Me.S09.Size = New System.Drawing.Size(99, 17)
        Me.S09.TabIndex = 109
        Me.S09.Text = " S09 - Covering"
        Me.S09.UseVisualStyleBackColor = True
        '
        'S08
        '
        Me.S08.AutoSize = True
        Me.S08.Location = New System.Drawing.Point(3, 102)
        Me.S08.Name = "S08"
        Me.S08.Size = New System.Drawing.Size(116, 17)
        Me.S08.TabIndex = 108
        Me.S08.Text = " S08 - Slide Tackle"
        Me.S08.UseVisualStyleBackColor = True
        '
        'S07
        '
        Me.S07.AutoSize = True
        Me.S07.Location = New System.Drawing.Point(3, 88)
        Me.S07.Name = "S07"
        Me.S07.Size = New System.Drawing.Size(119, 17)
        Me.S07.TabIndex = 107
        Me.S07.Text = " S07 - Man Marking"
        Me.S07.UseVisualStyleBackColor = True
        '
        'S06
        '
        Me.S06.AutoSize = True
        Me.S06.Location = New System.Drawing.Point(3, 75)
        Me.S06.Name = "S06"
        Me.S06.Size = New System.Drawing.Size(125, 17)
        Me.S06.TabIndex = 106
        Me.S06.Text = " S06 - OutSide curve"
        Me.S06.UseVisualStyleBackColor = True
        '
        'S05
        '
        Me.S05.AutoSize = True
        Me.S05.Location = New System.Drawing.Point(3, 61)
        Me.S05.Name = "S05"
        Me.S05.Size = New System.Drawing.Size(126, 17)
        Me.S05.TabIndex = 105
        Me.S05.Text = " S05 - 1 - Tocuh Play"
        Me.S05.UseVisualStyleBackColor = True
        '
        'S04
        '
        Me.S04.AutoSize = True
        Me.S04.Location = New System.Drawing.Point(3, 47)
        Me.S04.Name = "S04"
        Me.S04.Size = New System.Drawing.Size(102, 17)
        Me.S04.TabIndex = 104
        Me.S04.Text = " S04 - PK Taker"
        Me.S04.UseVisualStyleBackColor = True
        '
        'S03
        '
        Me.S03.AutoSize = True
        Me.S03.Location = New System.Drawing.Point(3, 33)
        Me.S03.Name = "S03"
        Me.S03.Size = New System.Drawing.Size(113, 17)
        Me.S03.TabIndex = 103
        Me.S03.Text = " S03 - 1 O 1 Finish"
        Me.S03.UseVisualStyleBackColor = True
        '
        'S02
        '
        Me.S02.AutoSize = True
        Me.S02.Location = New System.Drawing.Point(3, 18)
        Me.S02.Name = "S02"
        Me.S02.Size = New System.Drawing.Size(89, 17)
        Me.S02.TabIndex = 102
        Me.S02.Text = " S02 - Passer"
        Me.S02.UseVisualStyleBackColor = True
        '
        'S01
        '
        Me.S01.AutoSize = True
        Me.S01.Location = New System.Drawing.Point(3, 4)
        Me.S01.Name = "S01"
        Me.S01.Size = New System.Drawing.Size(107, 17)
        Me.S01.TabIndex = 101
        Me.S01.Text = " S01 - Marauding"
        Me.S01.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Panel2)
        Me.GroupBox6.Location = New System.Drawing.Point(402, 250)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(171, 239)
        Me.GroupBox6.TabIndex = 60
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Playing Styles"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.P17)
        Me.Panel2.Controls.Add(Me.P19)
        Me.Panel2.Controls.Add(Me.P18)
        Me.Panel2.Controls.Add(Me.P16)
        Me.Panel2.Controls.Add(Me.P15)
        Me.Panel2.Controls.Add(Me.P14)
        Me.Panel2.Controls.Add(Me.P13)
        Me.Panel2.Controls.Add(Me.P12)
        Me.Panel2.Controls.Add(Me.P11)
        Me.Panel2.Controls.Add(Me.P10)
        Me.Panel2.Controls.Add(Me.P09)
        Me.Panel2.Controls.Add(Me.P08)
        Me.Panel2.Controls.Add(Me.P07)
        Me.Panel2.Controls.Add(Me.P06)
        Me.Panel2.Controls.Add(Me.P05)
        Me.Panel2.Controls.Add(Me.P04)
        Me.Panel2.Controls.Add(Me.P03)
        Me.Panel2.Controls.Add(Me.P02)
        Me.Panel2.Controls.Add(Me.P01)
        Me.Panel2.Location = New System.Drawing.Point(5, 14)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(160, 218)
        Me.Panel2.TabIndex = 0
        '
        'P17
        '
        Me.P17.AutoSize = True
        Me.P17.Location = New System.Drawing.Point(3, 242)
        Me.P17.Name = "P17"
        Me.P17.Size = New System.Drawing.Size(126, 17)
        Me.P17.TabIndex = 54
        Me.P17.Text = " P17 - Chasting Back"
        Me.P17.UseVisualStyleBackColor = True
        '
        'P19
        '
        Me.P19.AutoSize = True
        Me.P19.Location = New System.Drawing.Point(3, 274)
        Me.P19.Name = "P19"
        Me.P19.Size = New System.Drawing.Size(129, 17)
        Me.P19.TabIndex = 56
        Me.P19.Text = " P19 - Fox In The Box"
        Me.P19.UseVisualStyleBackColor = True
        '
        'P18
        '
        Me.P18.AutoSize = True
        Me.P18.Location = New System.Drawing.Point(3, 258)
        Me.P18.Name = "P18"
        Me.P18.Size = New System.Drawing.Size(99, 17)
        Me.P18.TabIndex = 55
        Me.P18.Text = " P18 - Talisman"
        Me.P18.UseVisualStyleBackColor = True
        '
        'P16
        '
        Me.P16.AutoSize = True
        Me.P16.Location = New System.Drawing.Point(3, 227)
        Me.P16.Name = "P16"
        Me.P16.Size = New System.Drawing.Size(124, 17)
        Me.P16.TabIndex = 53
        Me.P16.Text = " P16 - Extra Attacker"
        Me.P16.UseVisualStyleBackColor = True
        '
        'P15
        '
        Me.P15.AutoSize = True
        Me.P15.Location = New System.Drawing.Point(3, 212)
        Me.P15.Name = "P15"
        Me.P15.Size = New System.Drawing.Size(123, 17)
        Me.P15.TabIndex = 52
        Me.P15.Text = " P15 - Free Doaming"
        Me.P15.UseVisualStyleBackColor = True
        '
        'P14
        '
        Me.P14.AutoSize = True
        Me.P14.Location = New System.Drawing.Point(3, 197)
        Me.P14.Name = "P14"
        Me.P14.Size = New System.Drawing.Size(115, 17)
        Me.P14.TabIndex = 51
        Me.P14.Text = " P14 - Dummy Run"
        Me.P14.UseVisualStyleBackColor = True
        '
        'P13
        '
        Me.P13.AutoSize = True
        Me.P13.Location = New System.Drawing.Point(3, 181)
        Me.P13.Name = "P13"
        Me.P13.Size = New System.Drawing.Size(122, 17)
        Me.P13.TabIndex = 50
        Me.P13.Text = " P13 - Goal Poacher"
        Me.P13.UseVisualStyleBackColor = True
        '
        'P12
        '
        Me.P12.AutoSize = True
        Me.P12.Location = New System.Drawing.Point(3, 166)
        Me.P12.Name = "P12"
        Me.P12.Size = New System.Drawing.Size(97, 17)
        Me.P12.TabIndex = 49
        Me.P12.Text = " P12 - Enforcer"
        Me.P12.UseVisualStyleBackColor = True
        '
        'P11
        '
        Me.P11.AutoSize = True
        Me.P11.Location = New System.Drawing.Point(3, 151)
        Me.P11.Name = "P11"
        Me.P11.Size = New System.Drawing.Size(119, 17)
        Me.P11.TabIndex = 48
        Me.P11.Text = " P11 - Long Ranger"
        Me.P11.UseVisualStyleBackColor = True
        '
        'P10
        '
        Me.P10.AutoSize = True
        Me.P10.Location = New System.Drawing.Point(3, 136)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(116, 17)
        Me.P10.TabIndex = 47
        Me.P10.Text = " P10 - Incisive Run"
        Me.P10.UseVisualStyleBackColor = True
        '
        'P09
        '
        Me.P09.AutoSize = True
        Me.P09.Location = New System.Drawing.Point(3, 121)
        Me.P09.Name = "P09"
        Me.P09.Size = New System.Drawing.Size(127, 17)
        Me.P09.TabIndex = 46
        Me.P09.Text = " P09 - Cut Back Pass"
        Me.P09.UseVisualStyleBackColor = True
        '
        'P08
        '
        Me.P08.AutoSize = True
        Me.P08.Location = New System.Drawing.Point(3, 107)
        Me.P08.Name = "P08"
        Me.P08.Size = New System.Drawing.Size(112, 17)
        Me.P08.TabIndex = 45
        Me.P08.Text = " P08 - Box To Box"
        Me.P08.UseVisualStyleBackColor = True
        '
        'P07
        '
        Me.P07.AutoSize = True
        Me.P07.Location = New System.Drawing.Point(3, 93)
        Me.P07.Name = "P07"
        Me.P07.Size = New System.Drawing.Size(109, 17)
        Me.P07.TabIndex = 44
        Me.P07.Text = " P07 - Early Cross"
        Me.P07.UseVisualStyleBackColor = True
        '
        'P06
        '
        Me.P06.AutoSize = True
        Me.P06.Location = New System.Drawing.Point(3, 78)
        Me.P06.Name = "P06"
        Me.P06.Size = New System.Drawing.Size(122, 17)
        Me.P06.TabIndex = 43
        Me.P06.Text = " P06 - PinPoint Pass"
        Me.P06.UseVisualStyleBackColor = True
        '
        'P05
        '
        Me.P05.AutoSize = True
        Me.P05.Location = New System.Drawing.Point(3, 64)
        Me.P05.Name = "P05"
        Me.P05.Size = New System.Drawing.Size(114, 17)
        Me.P05.TabIndex = 42
        Me.P05.Text = " P05 - Mazing Run"
        Me.P05.UseVisualStyleBackColor = True
        '
        'P04
        '
        Me.P04.AutoSize = True
        Me.P04.Location = New System.Drawing.Point(3, 49)
        Me.P04.Name = "P04"
        Me.P04.Size = New System.Drawing.Size(114, 17)
        Me.P04.TabIndex = 41
        Me.P04.Text = " P04 - Darting Run"
        Me.P04.UseVisualStyleBackColor = True
        '
        'P03
        '
        Me.P03.AutoSize = True
        Me.P03.Location = New System.Drawing.Point(3, 34)
        Me.P03.Name = "P03"
        Me.P03.Size = New System.Drawing.Size(100, 17)
        Me.P03.TabIndex = 40
        Me.P03.Text = " P03 - TrickSter"
        Me.P03.UseVisualStyleBackColor = True
        '
        'P02
        '
        Me.P02.AutoSize = True
        Me.P02.Location = New System.Drawing.Point(3, 19)
        Me.P02.Name = "P02"
        Me.P02.Size = New System.Drawing.Size(115, 17)
        Me.P02.TabIndex = 39
        Me.P02.Text = " P02 - Anchor Man"
        Me.P02.UseVisualStyleBackColor = True
        '
        'P01
        '
        Me.P01.AutoSize = True
        Me.P01.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.P01.Location = New System.Drawing.Point(3, 4)
        Me.P01.Name = "P01"
        Me.P01.Size = New System.Drawing.Size(124, 17)
        Me.P01.TabIndex = 38
        Me.P01.Text = " P01 - Classic NO.10"
        Me.P01.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.HeadDepth)
        Me.GroupBox7.Controls.Add(Me.HeadWidth)
        Me.GroupBox7.Controls.Add(Me.HeadLength)
        Me.GroupBox7.Controls.Add(Me.Label39)
        Me.GroupBox7.Controls.Add(Me.Label38)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.ScLera_Color)
        Me.GroupBox7.Controls.Add(Me.Eye_Color)
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Enabled = False
        Me.GroupBox7.Location = New System.Drawing.Point(578, 175)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(254, 142)
        Me.GroupBox7.TabIndex = 61
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Appreance"
        '
        'HeadDepth
        '
        Me.HeadDepth.Enabled = False
        Me.HeadDepth.Location = New System.Drawing.Point(173, 114)
        Me.HeadDepth.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.HeadDepth.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.HeadDepth.Name = "HeadDepth"
        Me.HeadDepth.Size = New System.Drawing.Size(48, 20)
        Me.HeadDepth.TabIndex = 87
        '
        'HeadWidth
        '
        Me.HeadWidth.Enabled = False
        Me.HeadWidth.Location = New System.Drawing.Point(173, 91)
        Me.HeadWidth.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.HeadWidth.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.HeadWidth.Name = "HeadWidth"
        Me.HeadWidth.Size = New System.Drawing.Size(48, 20)
        Me.HeadWidth.TabIndex = 86
        '
        'HeadLength
        '
        Me.HeadLength.Enabled = False
        Me.HeadLength.Location = New System.Drawing.Point(172, 68)
        Me.HeadLength.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.HeadLength.Minimum = New Decimal(New Integer() {7, 0, 0, -2147483648})
        Me.HeadLength.Name = "HeadLength"
        Me.HeadLength.Size = New System.Drawing.Size(49, 20)
        Me.HeadLength.TabIndex = 85
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Enabled = False
        Me.Label39.Location = New System.Drawing.Point(44, 116)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(71, 13)
        Me.Label39.TabIndex = 10
        Me.Label39.Text = "Head Depth :"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Enabled = False
        Me.Label38.Location = New System.Drawing.Point(45, 94)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(70, 13)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "Head Width :"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Enabled = False
        Me.Label37.Location = New System.Drawing.Point(40, 71)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(75, 13)
        Me.Label37.TabIndex = 8
        Me.Label37.Text = "Head Length :"
        '
        'ScLera_Color
        '
        Me.ScLera_Color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ScLera_Color.Enabled = False
        Me.ScLera_Color.FormattingEnabled = True
        Me.ScLera_Color.Items.AddRange(New Object() {"Light", "Dark"})
        Me.ScLera_Color.Location = New System.Drawing.Point(123, 42)
        Me.ScLera_Color.Name = "ScLera_Color"
        Me.ScLera_Color.Size = New System.Drawing.Size(99, 21)
        Me.ScLera_Color.TabIndex = 7
        '
        'Eye_Color
        '
        Me.Eye_Color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Eye_Color.Enabled = False
        Me.Eye_Color.FormattingEnabled = True
        Me.Eye_Color.Items.AddRange(New Object() {"Black ", "Gray", "Green", "Blue", "LightBlue", "Dark Brown", "Brown", "Orange", "Yellow"})
        Me.Eye_Color.Location = New System.Drawing.Point(122, 16)
        Me.Eye_Color.Name = "Eye_Color"
        Me.Eye_Color.Size = New System.Drawing.Size(100, 21)
        Me.Eye_Color.TabIndex = 6
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Enabled = False
        Me.Label36.Location = New System.Drawing.Point(40, 47)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(74, 13)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "ScLera Color :"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Enabled = False
        Me.Label35.Location = New System.Drawing.Point(54, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(58, 13)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "Eye Color :"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Plus)
        Me.GroupBox9.Controls.Add(Me.cmdIncrease)
        Me.GroupBox9.Controls.Add(Me.cmdDecrease)
        Me.GroupBox9.Controls.Add(Me.cmdEqualAbilit)
        Me.GroupBox9.Location = New System.Drawing.Point(402, 488)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(171, 51)
        Me.GroupBox9.TabIndex = 63
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Ability Plus"
        '
        'Plus
        '
        Me.Plus.Location = New System.Drawing.Point(8, 20)
        Me.Plus.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Plus.Name = "Plus"
        Me.Plus.Size = New System.Drawing.Size(39, 20)
        Me.Plus.TabIndex = 73
        Me.Plus.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmdIncrease
        '
        Me.cmdIncrease.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIncrease.Location = New System.Drawing.Point(134, 18)
        Me.cmdIncrease.Name = "cmdIncrease"
        Me.cmdIncrease.Size = New System.Drawing.Size(29, 23)
        Me.cmdIncrease.TabIndex = 72
        Me.cmdIncrease.Text = " - "
        Me.cmdIncrease.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdIncrease.UseVisualStyleBackColor = True
        '
        'cmdDecrease
        '
        Me.cmdDecrease.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDecrease.Location = New System.Drawing.Point(57, 18)
        Me.cmdDecrease.Name = "cmdDecrease"
        Me.cmdDecrease.Size = New System.Drawing.Size(29, 23)
        Me.cmdDecrease.TabIndex = 71
        Me.cmdDecrease.Text = " + "
        Me.cmdDecrease.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDecrease.UseVisualStyleBackColor = True
        '
        'cmdEqualAbilit
        '
        Me.cmdEqualAbilit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEqualAbilit.Location = New System.Drawing.Point(96, 18)
        Me.cmdEqualAbilit.Name = "cmdEqualAbilit"
        Me.cmdEqualAbilit.Size = New System.Drawing.Size(29, 23)
        Me.cmdEqualAbilit.TabIndex = 70
        Me.cmdEqualAbilit.Text = " = "
        Me.cmdEqualAbilit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEqualAbilit.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Celeb2)
        Me.GroupBox8.Controls.Add(Me.Celeb1)
        Me.GroupBox8.Controls.Add(Me.Penalty)
        Me.GroupBox8.Controls.Add(Me.FreeKick)
        Me.GroupBox8.Controls.Add(Me.Dropkick)
        Me.GroupBox8.Controls.Add(Me.Dribble)
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Location = New System.Drawing.Point(578, 321)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(254, 168)
        Me.GroupBox8.TabIndex = 64
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Motion"
        '
        'Celeb2
        '
        Me.Celeb2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Celeb2.FormattingEnabled = True
        Me.Celeb2.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104"})
        Me.Celeb2.Location = New System.Drawing.Point(172, 145)
        Me.Celeb2.Name = "Celeb2"
        Me.Celeb2.Size = New System.Drawing.Size(49, 21)
        Me.Celeb2.TabIndex = 98
        '
        'Celeb1
        '
        Me.Celeb1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Celeb1.FormattingEnabled = True
        Me.Celeb1.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104"})
        Me.Celeb1.Location = New System.Drawing.Point(172, 119)
        Me.Celeb1.Name = "Celeb1"
        Me.Celeb1.Size = New System.Drawing.Size(49, 21)
        Me.Celeb1.TabIndex = 97
        '
        'Penalty
        '
        Me.Penalty.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Penalty.FormattingEnabled = True
        Me.Penalty.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.Penalty.Location = New System.Drawing.Point(172, 65)
        Me.Penalty.Name = "Penalty"
        Me.Penalty.Size = New System.Drawing.Size(49, 21)
        Me.Penalty.TabIndex = 96
        '
        'FreeKick
        '
        Me.FreeKick.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FreeKick.FormattingEnabled = True
        Me.FreeKick.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11"})
        Me.FreeKick.Location = New System.Drawing.Point(172, 39)
        Me.FreeKick.Name = "FreeKick"
        Me.FreeKick.Size = New System.Drawing.Size(49, 21)
        Me.FreeKick.TabIndex = 95
        '
        'Dropkick
        '
        Me.Dropkick.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Dropkick.FormattingEnabled = True
        Me.Dropkick.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.Dropkick.Location = New System.Drawing.Point(172, 92)
        Me.Dropkick.Name = "Dropkick"
        Me.Dropkick.Size = New System.Drawing.Size(49, 21)
        Me.Dropkick.TabIndex = 94
        '
        'Dribble
        '
        Me.Dribble.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Dribble.FormattingEnabled = True
        Me.Dribble.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.Dribble.Location = New System.Drawing.Point(172, 12)
        Me.Dribble.Name = "Dribble"
        Me.Dribble.Size = New System.Drawing.Size(49, 21)
        Me.Dribble.TabIndex = 93
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(23, 149)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(92, 13)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "Goal Celebrate 2 :"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(23, 122)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(92, 13)
        Me.Label44.TabIndex = 9
        Me.Label44.Text = "Goal Celebrate 1 :"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(55, 93)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(60, 13)
        Me.Label43.TabIndex = 8
        Me.Label43.Text = "Drop Kick :"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(43, 66)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(72, 13)
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "Penalty Kick :"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(57, 41)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(58, 13)
        Me.Label41.TabIndex = 6
        Me.Label41.Text = "Free Kick :"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(60, 15)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(54, 13)
        Me.Label40.TabIndex = 5
        Me.Label40.Text = "Dribbling :"
        '
        'txtTemp
        '
        Me.txtTemp.Enabled = False
        Me.txtTemp.Location = New System.Drawing.Point(455, 284)
        Me.txtTemp.Name = "txtTemp"
        Me.txtTemp.Size = New System.Drawing.Size(86, 20)
        Me.txtTemp.TabIndex = 70
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblBootIndex)
        Me.GroupBox5.Controls.Add(Me.PL_Boot_bx)
        Me.GroupBox5.Controls.Add(Me.img_Boot)
        Me.GroupBox5.Location = New System.Drawing.Point(578, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(254, 166)
        Me.GroupBox5.TabIndex = 71
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Boot"
        '
        'lblBootIndex
        '
        Me.lblBootIndex.AutoSize = True
        Me.lblBootIndex.Location = New System.Drawing.Point(202, 111)
        Me.lblBootIndex.Name = "lblBootIndex"
        Me.lblBootIndex.Size = New System.Drawing.Size(0, 13)
        Me.lblBootIndex.TabIndex = 81
        Me.lblBootIndex.Visible = False
        '
        'PL_Boot_bx
        '
        Me.PL_Boot_bx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PL_Boot_bx.FormattingEnabled = True
        Me.PL_Boot_bx.Items.AddRange(New Object() {"WEPES Heritage II Black / Black", "adidas adipower Predator White / Ultra Liliac", "adidas adipower Predator Sharp Blue / Met. Electricity", "adidas adizero F50 Prime Electricity / Anodized Sharp Purple", "adidas adiPure IV White / Black / Gold", "Nike CTR360 Maestri II Elite White / Yellow", "Nike Mercurial Vapor Superfly III Purple", "Nike Total 90 Laser Elite White / Blue", "Nike Tiempo Legend Elite Dark Red", "Puma PowerCat 1.10 Black / White / Fluo Orange", "Puma v1.11 i Fluo Green / Midnight Navy / White", "Puma King Finale i Black / White / Puma Red", "Umbro Speciali R White / Black / High Risk Red", "Umbro GT Yellow / Black / Silver", "Umbro Geometra White / Black / High Risk Red", "Mizuno Wave Ignitus II Blue Danube / Dress Blue / White", "Mizuno Supersonic Wave II Pearl / Blue Danube / Black", "Mizuno Morelia Pearl / Evergreen / Cyber Yellow", "WEPES Heritage II White / Black", "WEPES Heritage II Dark Red / White / Black", "WEPES Heritage II White / Red", "WEPES Heritage II White / Blue / Cyan", "WEPES Heritage II Black / White", "WEPES EX II White / Navy", "WEPES EX II Silver / Black / Gold", "WEPES EX II White / Gold / Black", "WEPES SP1000 Electronic", "WEPES SP1000 Cyan", "WEPES SP1000 Puple / Honeydew", "WEPES Classic Black / White", "WEPES Classic Black / White", "adidas adipower Predator Black/Electricity Pred ", "adidas adizero F50 Prime Anodized Blue / White / Macaw", "adidas adizero F50 Prime Anodized Purple / White / Infrared", "adidas adiPure IV Black / Electricity", "adidas adiPure IV Black / Blue", "Nike CTR360 Maestri II Elite Black / White Challege Red", "Nike Mercurial Vapor Superfly III Yellow Volt", "Nike Mercurial Vapor Superfly III White", "Nike Total 90 Laser Elite Metallic Blue", "Nike Tiempo Legend IV Elite Black / Orange", "Puma PowerCat 1.10 Puma Red / Black / Puma Silver", "Puma v1.11 i Black / White / Blazing Yellow", "Puma King Finale Special Pack i Black / Black / Team Gold", "Adidas AdiPower Predator Black / Warning / White", "Adidas AdiPower Predator White / Predator Sharp Blue Met. / Black / Warning", "Adidas F50 Adizero High Energy / Electricity / White", "Adidas F50 Adizero Black / Warning / Electricity", "Nike CTR360 Complete Control Kanga Lite / Carbon Fiber Chasis", "Nike Mercurial Explosive Speed Grey / Pink / NavyBlue", "Nike T90 Deadly Strike White / Orange / Balck", "Nike Tiempo Legen IV Elite White / Gold", "Umbro Speciali 92 Black / White / Gold", "Umbro GT II  Blue Radiance / Black / Orange Popsicle", "Umbro Geometra Black / White / Vived Blue / SV Yellow", "Mizuno Ignitus II Purple / Gold", "Mizuno Supersonic Wave II Pearl / Black / Pink", "Mizuno Morelia NEO Green / Black / Chinese Red"})
        Me.PL_Boot_bx.Location = New System.Drawing.Point(5, 135)
        Me.PL_Boot_bx.Name = "PL_Boot_bx"
        Me.PL_Boot_bx.Size = New System.Drawing.Size(241, 21)
        Me.PL_Boot_bx.TabIndex = 1
        '
        'img_Boot
        '
        Me.img_Boot.Location = New System.Drawing.Point(72, 16)
        Me.img_Boot.Name = "img_Boot"
        Me.img_Boot.Size = New System.Drawing.Size(108, 109)
        Me.img_Boot.TabIndex = 0
        Me.img_Boot.TabStop = False
        '
        'lblurl
        '
        Me.lblurl.AutoSize = True
        Me.lblurl.Location = New System.Drawing.Point(915, 443)
        Me.lblurl.Name = "lblurl"
        Me.lblurl.Size = New System.Drawing.Size(0, 13)
        Me.lblurl.TabIndex = 76
        '
        'Save
        '
        Me.Save.Filter = "OF Manager Lib | *.om"
        '
        'lblimportProg
        '
        Me.lblimportProg.AutoSize = True
        Me.lblimportProg.Location = New System.Drawing.Point(866, 651)
        Me.lblimportProg.Name = "lblimportProg"
        Me.lblimportProg.Size = New System.Drawing.Size(67, 13)
        Me.lblimportProg.TabIndex = 77
        Me.lblimportProg.Text = "lblimportProg"
        '
        'Open
        '
        Me.Open.Filter = "OF Manager Lib | *.om"
        '
        'NationIdList
        '
        Me.NationIdList.FormattingEnabled = True
        Me.NationIdList.Items.AddRange(New Object() {"1001", "1185", "1165", "1040", "1137", "1166", "1041", "1092", "1130", "1093", "50", "1167", "1094", "57", "21", "1168", "1002", "1003", "1096", "1169", "9", "1097", "1042", "1098", "1004", "1128", "1170", "1043", "1131", "45", "1086", "1120", "1005", "27", "1044", "1045", "1006", "36", "1099", "1046", "1100", "1047", "1149", "44", "1087", "1138", "42", "1051", "24", "1101", "1171", "13", "15", "1052", "1102", "1103", "1050", "1039", "51", "34", "1104", "5", "1053", "1054", "1172", "1055", "1134", "1173", "1139", "18", "8", "1122", "1150", "1132", "1056", "1057", "1174", "14", "1058", "1188", "28", "1125", "1105", "1106", "1151", "1107", "1190", "1059", "1060", "1135", "1108", "1133", "43", "1007", "22", "1048", "47", "54", "1030", "1148", "1175", "1008", "1009", "55", "1010", "1", "1191", "1164", "12", "41", "52", "1192", "1011", "1176", "1061", "1152", "1013", "1035", "1014", "59", "1015", "1062", "1063", "1064", "1177", "1178", "1179", "1016", "1180", "1065", "1066", "1017", "1018", "1067", "1181", "1153", "1109", "1068", "1069", "1088", "40", "1154", "1182", "1193", "1019", "1551", "1110", "32", "1070", "1020", "1071", "1155", "1021", "10", "1111", "1140", "1141", "1112", "1072", "35", "1156", "1157", "1012", "2", "1158", "16", "1022", "1023", "1159", "1024", "1113", "1142", "48", "46", "1025", "1160", "19", "6", "1114", "1026", "1089", "26", "31", "1073", "1136", "1814", "1090", "1115", "1116", "1815", "1126", "1143", "1183", "1074", "56", "3", "38", "1550", "1075", "1076", "1027", "2238", "20", "23", "1144", "1077", "37", "53", "7", "1028", "1117", "1078", "1123", "1194", "1079", "17", "11", "1029", "1145", "1036", "1080", "1031", "1095", "1049", "1081", "1161", "1146", "1118", "33", "29", "1037", "1119", "1162", "1127", "1121", "1032", "1082", "30", "49", "39", "1184", "1147", "1038", "1129", "1033", "4", "1163", "1091", "1034", "1083", "1084", "1376"})
        Me.NationIdList.Location = New System.Drawing.Point(1019, 10)
        Me.NationIdList.Name = "NationIdList"
        Me.NationIdList.Size = New System.Drawing.Size(141, 654)
        Me.NationIdList.TabIndex = 78
        '
        'CommentryID
        '
        Me.CommentryID.FormattingEnabled = True
    End Sub

End Class
