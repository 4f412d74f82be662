<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlayerInfo_Edit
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Nationality = New System.Windows.Forms.ComboBox()
        Me.Spacing = New System.Windows.Forms.NumericUpDown()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Growth_bx = New System.Windows.Forms.ComboBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Commentry = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Face_ID_bx = New System.Windows.Forms.ComboBox()
        Me.Hair_ID_bx = New System.Windows.Forms.ComboBox()
        Me.InjuryI = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.StrongerFootCmb = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.WeightI = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.HeightI = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PL_Age = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPlShirtName = New System.Windows.Forms.TextBox()
        Me.txtMainPLName = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PL_ID = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CF = New System.Windows.Forms.CheckBox()
        Me.LWF = New System.Windows.Forms.CheckBox()
        Me.LMF = New System.Windows.Forms.CheckBox()
        Me.RWF = New System.Windows.Forms.CheckBox()
        Me.SS = New System.Windows.Forms.CheckBox()
        Me.DMF = New System.Windows.Forms.CheckBox()
        Me.CMF = New System.Windows.Forms.CheckBox()
        Me.AMF = New System.Windows.Forms.CheckBox()
        Me.CWP = New System.Windows.Forms.CheckBox()
        Me.LB = New System.Windows.Forms.CheckBox()
        Me.RMF = New System.Windows.Forms.CheckBox()
        Me.GK = New System.Windows.Forms.CheckBox()
        Me.RB = New System.Windows.Forms.CheckBox()
        Me.CB = New System.Windows.Forms.CheckBox()
        Me.lst_RegisterPos = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BallControl = New System.Windows.Forms.NumericUpDown()
        Me.Tenacity = New System.Windows.Forms.NumericUpDown()
        Me.KepeerSkills = New System.Windows.Forms.NumericUpDown()
        Me.ShortPassAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.DEFAwarness = New System.Windows.Forms.NumericUpDown()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.ATKAwarness = New System.Windows.Forms.NumericUpDown()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Swerve = New System.Windows.Forms.NumericUpDown()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.HeaderAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.FreeKickAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.WeakFootUsage = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.WeakFootAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Form = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TeamWork = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Jump = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.KickingPower = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ShotAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.LongPassSpeed = New System.Windows.Forms.NumericUpDown()
        Me.LongPassAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.ShortPassSpeed = New System.Windows.Forms.NumericUpDown()
        Me.DribbleSpeed = New System.Windows.Forms.NumericUpDown()
        Me.DribbleAccuracy = New System.Windows.Forms.NumericUpDown()
        Me.ExplosivePower = New System.Windows.Forms.NumericUpDown()
        Me.Responsiveness = New System.Windows.Forms.NumericUpDown()
        Me.TopSpeed = New System.Windows.Forms.NumericUpDown()
        Me.Stamina = New System.Windows.Forms.NumericUpDown()
        Me.BodyBalance = New System.Windows.Forms.NumericUpDown()
        Me.Defence = New System.Windows.Forms.NumericUpDown()
        Me.Attack = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.S18 = New System.Windows.Forms.CheckBox()
        Me.S23 = New System.Windows.Forms.CheckBox()
        Me.S22 = New System.Windows.Forms.CheckBox()
        Me.S21 = New System.Windows.Forms.CheckBox()
        Me.S20 = New System.Windows.Forms.CheckBox()
        Me.S19 = New System.Windows.Forms.CheckBox()
        Me.S17 = New System.Windows.Forms.CheckBox()
        Me.S16 = New System.Windows.Forms.CheckBox()
        Me.S15 = New System.Windows.Forms.CheckBox()
        Me.S14 = New System.Windows.Forms.CheckBox()
        Me.S13 = New System.Windows.Forms.CheckBox()
        Me.S12 = New System.Windows.Forms.CheckBox()
        Me.S11 = New System.Windows.Forms.CheckBox()
        Me.S10 = New System.Windows.Forms.CheckBox()
        Me.S09 = New System.Windows.Forms.CheckBox()
        Me.S08 = New System.Windows.Forms.CheckBox()
        Me.S07 = New System.Windows.Forms.CheckBox()
        Me.S06 = New System.Windows.Forms.CheckBox()
        Me.S05 = New System.Windows.Forms.CheckBox()
        Me.S04 = New System.Windows.Forms.CheckBox()
        Me.S03 = New System.Windows.Forms.CheckBox()
        Me.S02 = New System.Windows.Forms.CheckBox()
        Me.S01 = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.P17 = New System.Windows.Forms.CheckBox()
        Me.P19 = New System.Windows.Forms.CheckBox()
        Me.P18 = New System.Windows.Forms.CheckBox()
        Me.P16 = New System.Windows.Forms.CheckBox()
        Me.P15 = New System.Windows.Forms.CheckBox()
        Me.P14 = New System.Windows.Forms.CheckBox()
        Me.P13 = New System.Windows.Forms.CheckBox()
        Me.P12 = New System.Windows.Forms.CheckBox()
        Me.P11 = New System.Windows.Forms.CheckBox()
        Me.P10 = New System.Windows.Forms.CheckBox()
        Me.P09 = New System.Windows.Forms.CheckBox()
        Me.P08 = New System.Windows.Forms.CheckBox()
        Me.P07 = New System.Windows.Forms.CheckBox()
        Me.P06 = New System.Windows.Forms.CheckBox()
        Me.P05 = New System.Windows.Forms.CheckBox()
        Me.P04 = New System.Windows.Forms.CheckBox()
        Me.P03 = New System.Windows.Forms.CheckBox()
        Me.P02 = New System.Windows.Forms.CheckBox()
        Me.P01 = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.HeadDepth = New System.Windows.Forms.NumericUpDown()
        Me.HeadWidth = New System.Windows.Forms.NumericUpDown()
        Me.HeadLength = New System.Windows.Forms.NumericUpDown()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ScLera_Color = New System.Windows.Forms.ComboBox()
        Me.Eye_Color = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Plus = New System.Windows.Forms.NumericUpDown()
        Me.cmdIncrease = New System.Windows.Forms.Button()
        Me.cmdDecrease = New System.Windows.Forms.Button()
        Me.cmdEqualAbilit = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Celeb2 = New System.Windows.Forms.ComboBox()
        Me.Celeb1 = New System.Windows.Forms.ComboBox()
        Me.Penalty = New System.Windows.Forms.ComboBox()
        Me.FreeKick = New System.Windows.Forms.ComboBox()
        Me.Dropkick = New System.Windows.Forms.ComboBox()
        Me.Dribble = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtTemp = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblBootIndex = New System.Windows.Forms.Label()
        Me.PL_Boot_bx = New System.Windows.Forms.ComboBox()
        Me.img_Boot = New System.Windows.Forms.PictureBox()
        Me.lblurl = New System.Windows.Forms.Label()
        Me.Save = New System.Windows.Forms.SaveFileDialog()
        Me.lblimportProg = New System.Windows.Forms.Label()
        Me.Open = New System.Windows.Forms.OpenFileDialog()
        Me.NationIdList = New System.Windows.Forms.ListBox()
        Me.CommentryID = New System.Windows.Forms.ListBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Refresh_Face_HairBox = New System.Windows.Forms.Button()
        Me.btn_LoadFromPSD = New System.Windows.Forms.Button()
        Me.btn_SearchPSD = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmd_ImportPLSetting = New System.Windows.Forms.Button()
        Me.cmd_ExportPLSetting = New System.Windows.Forms.Button()
        Me.cmd_SavePLChange = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Spacing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeightI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeightI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL_Age, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.BallControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tenacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KepeerSkills, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShortPassAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DEFAwarness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ATKAwarness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Swerve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FreeKickAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeakFootUsage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeakFootAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Form, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TeamWork, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jump, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KickingPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShotAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongPassSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LongPassAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShortPassSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DribbleSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DribbleAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExplosivePower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Responsiveness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stamina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BodyBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Defence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Attack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.HeadDepth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeadLength, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.Plus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.img_Boot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Nationality)
        Me.GroupBox1.Controls.Add(Me.Spacing)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Growth_bx)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.Commentry)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Face_ID_bx)
        Me.GroupBox1.Controls.Add(Me.Hair_ID_bx)
        Me.GroupBox1.Controls.Add(Me.InjuryI)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.StrongerFootCmb)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.WeightI)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.HeightI)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PL_Age)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtPlShirtName)
        Me.GroupBox1.Controls.Add(Me.txtMainPLName)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.PL_ID)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(215, 358)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "General Info"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(191, 278)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(18, 45)
        Me.Button1.TabIndex = 81
        Me.Button1.Text = "MORE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Nationality
        '
        Me.Nationality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nationality.FormattingEnabled = True
        Me.Nationality.Items.AddRange(New Object() {"Afghanistan", "Aland Islands", "Albania", "Algeria", "American Samoa", "Andorra", "Angola", "Anguilla", "Antarctica", "Antiqua and Barbuda", "Argentina", "Armenia", "Aruba", "Australia", "Austria", "Azerbaijan", "Bahrain", "Bangladesh", "Barbados", "Belarus", "Belgium", "Belize", "Benin", "Bermuda", "Bhutan", "Bolivia", "Bosnia and Herzegovina", "Botswana", "Bouvet", "Brazil", "Brit. Indian Ocean Terr.", "British Virgin Islands", "Brune", "Bulgaria", "Burkina Faso", "Burundi", "Cambodia", "Cameroon", "Canada", "Cape Verde", "Cayman", "Central African Republic", "Cocos Islands", "Colombia", "Congo", "Cook Islands", "Costa Rica", "Cote d'Ivoire", "Croatia", "Cuba", "Cyprus", "Czech Republic", "Denmark", "Djibouti", "Dominica", "Dominican Republic", "Dr Congo", "East Timor", "Ecuador", "Egypt", "El Salvador", "England", "Equatorial Guinea", "Eritrea", "Estonia", "Ethiopia", "Falkland Islands", "Faroe Islands", "Fiji", "Finland", "France", "French Guiana", "French Polynesia", "French South Territories", "Gabon", "Gambia", "Georgia", "Germany", "Ghana", "Gibraltar", "Greece", "Greenland", "Grenada", "Guadeloupe", "Guam", "Guatemala", "Guernsey", "Guinea", "Guinea-Bissau", "Gyuana", "Haiti", "Heard Isl. and Mcd Isl.", "Honduras", "Hong Kong", "Hungary", "Chad", "Chile", "China", "Chinese Taipei", "Christmas Island", "Iceland", "India", "Indonesia", "Iran", "Iraq", "Ireland", "Isle Of Man", "Israel", "Italy", "Jamaica", "Japan", "Jersey", "Jordan", "Kazakhstan", "Kenya", "Kiribati", "Kuwait", "Kyrgyz Republic", "Laos", "Latvia", "Lebanon", "Lesotho", "Liberia", "Libya", "Liechtenstein", "Lithuania", "Luxembourg", "Macao", "Macedonia", "Madagascar", "Malawi", "Malaysia", "Maldives", "Mali", "Malta", "Marshall Islands", "Martinique", "Mauritania", "Mauritius", "Mayotte", "Mexico", "Micronesia", "Moldova", "Monaco", "Mongolia", "Montenegro", "Montserrat", "Morocco", "Mozambique", "Myanmar", "Namibia", "Nauru", "Nepal", "Netherlands", "Netherlands Antilles", "New Caledonia", "New Zealand", "Nicaragua", "Niger", "Nigeria", "Niue", "Norfolk Island", "North Korea", "Northern Ireland", "Northern Mariana Islands", "Norway", "Oman", "Pakistan", "Palau", "Palestine", "Panama", "Papua New Guinea", "Paraguay", "Peru", "Philippines", "Pitcairn Islands", "Poland", "Portugal", "Puerto Rico", "Qatar", "Réunion", "Romania", "Russia", "Rwanda", "S. Georgia & S. Sand Isl.", "St. Barthelemy", "St. Helena", "St. Kitts and Nevis", "St. Lucia", "St. Martin", "St. Pierre and Miquelon", "Samoa", "San Marino", "Sao Tome and Principe", "Saudi Arabia", "Scotland", "Senegal", "Serbia", "Seychelles", "Sierra Leone", "Singapore", "St. Maarten", "Slovakia", "Slovenia", "Solomon Islands", "Somalia", "South Africa", "South Korea", "Spain", "Sri Lanka", "St. Vincent & Grenadines", "Sudan", "Suriname", "Svalbard and Jan Mayen", "Swaziland", "Sweden", "Switzerland", "Syria", "Tahiti", "Tajikistan", "Tanzania", "Thailand", "The Bahamas", "The Comoros", "Togo", "Tokelau", "Tonga", "Trinidad and Tobago", "Tunisia", "Turkey", "Turkmenistan", "Turks and Caicos Islands", "Tuvalu", "U.S. Minor Outlying Isl.", "U.S. Virgin Islands", "Uae", "Uganda", "Ukraine", "Uruguay", "Usa", "Uzbekistan", "Vanuatu", "Vatican City", "Venezuela", "Vietnam", "Wales", "Wallis and Futuna", "Western Sahara", "Yemen", "Zambia", "Zimbabwe", "Free Nationality"})
        Me.Nationality.Location = New System.Drawing.Point(80, 104)
        Me.Nationality.Name = "Nationality"
        Me.Nationality.Size = New System.Drawing.Size(131, 21)
        Me.Nationality.TabIndex = 79
        '
        'Spacing
        '
        Me.Spacing.Location = New System.Drawing.Point(80, 128)
        Me.Spacing.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.Spacing.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Spacing.Name = "Spacing"
        Me.Spacing.Size = New System.Drawing.Size(50, 20)
        Me.Spacing.TabIndex = 74
        Me.Spacing.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(21, 131)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(52, 13)
        Me.Label54.TabIndex = 73
        Me.Label54.Text = "Spacing :"
        '
        'Growth_bx
        '
        Me.Growth_bx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Growth_bx.FormattingEnabled = True
        Me.Growth_bx.Location = New System.Drawing.Point(78, 328)
        Me.Growth_bx.Name = "Growth_bx"
        Me.Growth_bx.Size = New System.Drawing.Size(67, 21)
        Me.Growth_bx.TabIndex = 71
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(5, 330)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(71, 13)
        Me.Label52.TabIndex = 65
        Me.Label52.Text = "GrowthType :"
        '
        'Commentry
        '
        Me.Commentry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Commentry.FormattingEnabled = True
        InitializeCommentaryItems()
        InitializeGeneralAndAbilities()
        InitializeSkillsStylesAndLooks()
        InitializeButtonsAndForm()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeCommentaryItems()
        Me.Commentry.Items.AddRange(New Object() {"Commentary 01", "Commentary 02", "Commentary 03", "Commentary 04", "Commentary 05", "Commentary 06", "Commentary 07", "Commentary 08", "Commentary 09", "Free Commentary"})
    End Sub

End Class
