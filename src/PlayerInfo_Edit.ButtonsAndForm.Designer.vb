Partial Class PlayerInfo_Edit
    Inherits System.Windows.Forms.Form

    Friend WithEvents Eye_Color As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents HeadDepth As System.Windows.Forms.NumericUpDown
    Friend WithEvents HeadWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents HeadLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Swerve As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents HeaderAccuracy As System.Windows.Forms.NumericUpDown
    Friend WithEvents FreeKickAccuracy As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents DEFAwarness As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents ATKAwarness As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Face_ID_bx As System.Windows.Forms.ComboBox
    Friend WithEvents Hair_ID_bx As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents cmd_SavePLChange As System.Windows.Forms.Button
    Friend WithEvents cmd_ImportPLSetting As System.Windows.Forms.Button
    Friend WithEvents cmd_ExportPLSetting As System.Windows.Forms.Button
    Friend WithEvents cmdIncrease As System.Windows.Forms.Button
    Friend WithEvents cmdDecrease As System.Windows.Forms.Button
    Friend WithEvents cmdEqualAbilit As System.Windows.Forms.Button
    Friend WithEvents Plus As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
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
    Friend WithEvents Commentry As System.Windows.Forms.ComboBox
    Friend WithEvents ShortPassAccuracy As System.Windows.Forms.NumericUpDown
    Friend WithEvents BallControl As System.Windows.Forms.NumericUpDown
    Friend WithEvents Tenacity As System.Windows.Forms.NumericUpDown
    Friend WithEvents KepeerSkills As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtTemp As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PL_Boot_bx As System.Windows.Forms.ComboBox
    Friend WithEvents img_Boot As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents S18 As System.Windows.Forms.CheckBox
    Friend WithEvents S23 As System.Windows.Forms.CheckBox
    Friend WithEvents S22 As System.Windows.Forms.CheckBox
    Friend WithEvents S21 As System.Windows.Forms.CheckBox
    Friend WithEvents S20 As System.Windows.Forms.CheckBox
    Friend WithEvents S19 As System.Windows.Forms.CheckBox
    Friend WithEvents S17 As System.Windows.Forms.CheckBox
    Friend WithEvents S16 As System.Windows.Forms.CheckBox
    Friend WithEvents S15 As System.Windows.Forms.CheckBox
    Friend WithEvents S14 As System.Windows.Forms.CheckBox
    Friend WithEvents S13 As System.Windows.Forms.CheckBox
    Friend WithEvents S12 As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeButtonsAndForm()
        Me.CommentryID.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "0"})
        Me.CommentryID.Location = New System.Drawing.Point(1166, 10)
        Me.CommentryID.Name = "CommentryID"
        Me.CommentryID.Size = New System.Drawing.Size(141, 654)
        Me.CommentryID.TabIndex = 80
        '
        'Refresh_Face_HairBox
        '
        Me.Refresh_Face_HairBox.Location = New System.Drawing.Point(578, 493)
        Me.Refresh_Face_HairBox.Name = "Refresh_Face_HairBox"
        Me.Refresh_Face_HairBox.Size = New System.Drawing.Size(104, 23)
        Me.Refresh_Face_HairBox.TabIndex = 82
        Me.Refresh_Face_HairBox.Text = "Refresh Face/Hair"
        Me.Refresh_Face_HairBox.UseVisualStyleBackColor = True
        '
        'btn_SearchPSD
        '
        Me.btn_SearchPSD.Location = New System.Drawing.Point(684, 493)
        Me.btn_SearchPSD.Name = "btn_SearchPSD"
        Me.btn_SearchPSD.Size = New System.Drawing.Size(64, 23)
        Me.btn_SearchPSD.TabIndex = 83
        Me.btn_SearchPSD.Text = "Search PSD"
        Me.btn_SearchPSD.UseVisualStyleBackColor = True
        '
        'btn_LoadFromPSD
        '
        Me.btn_LoadFromPSD.Location = New System.Drawing.Point(750, 493)
        Me.btn_LoadFromPSD.Name = "btn_LoadFromPSD"
        Me.btn_LoadFromPSD.Size = New System.Drawing.Size(82, 23)
        Me.btn_LoadFromPSD.TabIndex = 84
        Me.btn_LoadFromPSD.Text = "Load From PSD"
        Me.btn_LoadFromPSD.UseVisualStyleBackColor = True
        '
        'cmd_ImportPLSetting
        '
        Me.cmd_ImportPLSetting.Location = New System.Drawing.Point(578, 516)
        Me.cmd_ImportPLSetting.Name = "cmd_ImportPLSetting"
        Me.cmd_ImportPLSetting.Size = New System.Drawing.Size(62, 23)
        Me.cmd_ImportPLSetting.TabIndex = 85
        Me.cmd_ImportPLSetting.Text = "Import"
        Me.cmd_ImportPLSetting.UseVisualStyleBackColor = True
        '
        'cmd_ExportPLSetting
        '
        Me.cmd_ExportPLSetting.Location = New System.Drawing.Point(642, 516)
        Me.cmd_ExportPLSetting.Name = "cmd_ExportPLSetting"
        Me.cmd_ExportPLSetting.Size = New System.Drawing.Size(62, 23)
        Me.cmd_ExportPLSetting.TabIndex = 86
        Me.cmd_ExportPLSetting.Text = "Export"
        Me.cmd_ExportPLSetting.UseVisualStyleBackColor = True
        '
        'cmd_SavePLChange
        '
        Me.cmd_SavePLChange.Location = New System.Drawing.Point(706, 516)
        Me.cmd_SavePLChange.Name = "cmd_SavePLChange"
        Me.cmd_SavePLChange.Size = New System.Drawing.Size(62, 23)
        Me.cmd_SavePLChange.TabIndex = 87
        Me.cmd_SavePLChange.Text = "Save"
        Me.cmd_SavePLChange.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(770, 516)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(62, 23)
        Me.cmdCancel.TabIndex = 88
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'PlayerInfo_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(838, 545)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.Refresh_Face_HairBox)
        Me.Controls.Add(Me.btn_SearchPSD)
        Me.Controls.Add(Me.btn_LoadFromPSD)
        Me.Controls.Add(Me.cmd_ImportPLSetting)
        Me.Controls.Add(Me.cmd_ExportPLSetting)
        Me.Controls.Add(Me.cmd_SavePLChange)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.txtTemp)
        Me.Controls.Add(Me.lblurl)
        Me.Controls.Add(Me.lblimportProg)
        Me.Controls.Add(Me.NationIdList)
        Me.Controls.Add(Me.CommentryID)
        Me.Name = "PlayerInfo_Edit"
        Me.Text = "OF Manager 12 - Player Edit"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Spacing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WeightI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeightI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL_Age, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.BallControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tenacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KepeerSkills, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortPassAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DEFAwarness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ATKAwarness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Swerve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FreeKickAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WeakFootUsage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WeakFootAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Form, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeamWork, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jump, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KickingPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShotAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongPassSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongPassAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortPassSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DribbleSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DribbleAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExplosivePower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Responsiveness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stamina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BodyBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Defence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Attack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.HeadDepth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeadLength, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.Plus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.img_Boot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
