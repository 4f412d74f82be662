Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents TeamLineUpPos As System.Windows.Forms.ListBox
    Friend WithEvents TeamTreeView As System.Windows.Forms.TreeView
    Friend WithEvents btn_RefreshTree As System.Windows.Forms.Button
    Friend WithEvents ListView_LineUp As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btn_Lineup_Up As System.Windows.Forms.Button
    Friend WithEvents btn_Lineup_Down As System.Windows.Forms.Button
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents lblSlot2 As System.Windows.Forms.Label
    Friend WithEvents ListView_Team2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView_Team1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Captian_Box As System.Windows.Forms.ComboBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents btn_LeagueStructureEdit As System.Windows.Forms.Button
    Friend WithEvents PB As System.Windows.Forms.ProgressBar
    Friend WithEvents lblLoadingInfo As System.Windows.Forms.Label
    Friend WithEvents LoadWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents DataWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrLoad As System.Windows.Forms.Timer
    Friend WithEvents TeamLoad As System.ComponentModel.BackgroundWorker
    Friend WithEvents TeamSave As System.ComponentModel.BackgroundWorker
    Friend WithEvents MainProgress As System.Windows.Forms.Timer
    Friend WithEvents StadiumWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents LeagueWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents League_StadiumWorker As System.ComponentModel.BackgroundWorker
    Public WithEvents TeamIDDataList As System.Windows.Forms.ListBox
    Friend WithEvents OffsetKit As System.Windows.Forms.ListBox
    Friend WithEvents OffsetTransfer As System.Windows.Forms.ListBox
    Friend WithEvents OffsetStrategy As System.Windows.Forms.ListBox
    Public WithEvents LeagueList As System.Windows.Forms.ListBox
    Public WithEvents StadiumLists As System.Windows.Forms.ListBox

    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents btn_SortPL As System.Windows.Forms.CheckBox
    Friend WithEvents Proccessing As System.Windows.Forms.Label
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents Team2_IDList As System.Windows.Forms.ListBox
    Friend WithEvents Team1_IDList As System.Windows.Forms.ListBox
    Friend WithEvents lst_Team2Number As System.Windows.Forms.ListBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeFormLayout()
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 660)
        Me.Controls.Add(Me.PB)
        Me.Controls.Add(Me.lblLoadingInfo)
        Me.Controls.Add(Me.Proccessing)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OF Manager 12"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Transfer1_Menu.ResumeLayout(False)
        Me.Transfer2_Menu.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.CF_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LWF_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RWF_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SS_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AMF_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LMF_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RMF_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMF_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DMF_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LB_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RB_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CB_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CWP_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GK_Pos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Age, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.GK_KitModel_Numer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GK_NameY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GK_NameS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GK_NameC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GK_BackNumberY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GK_BackNumberS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.GK_FrontNumberX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GK_FrontNumberY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GK_FrontNumberS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.GK_ShorNumX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GK_ShorNumY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GK_ShorNumS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.PL1_KitModel_Numer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL1_NameY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL1_NameS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL1_NameC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL1_BackNumberY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL1_BackNumberS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.PL1_FrontNumberX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL1_FrontNumberY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL1_FrontNumberS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.PL1_ShorNumX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL1_ShorNumY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL1_ShorNumS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.PL2_KitModel_Numer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL2_NameY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL2_NameS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL2_NameC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL2_BackNumberY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL2_BackNumberS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.PL2_FrontNumberX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL2_FrontNumberY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL2_FrontNumberS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.PL2_ShorNumX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL2_ShorNumY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PL2_ShorNumS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.Attack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Defence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BodyBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stamina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Responsiveness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExplosivePower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DribbleAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DribbleSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortPassAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShortPassSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongPassAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LongPassSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShotAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KickingPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FreeKickAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Swerve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jump, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BallControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tenacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KepeerSkills, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TeamWork, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.PL_Age, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.P.ResumeLayout(False)
        Me.P.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.S.ResumeLayout(False)
        Me.S.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
