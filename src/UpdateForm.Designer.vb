<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpdateForm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblupdateversion = New System.Windows.Forms.Label()
        Me.lblYOurVersion = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtInfo = New System.Windows.Forms.TextBox()
        Me.txtTemp = New System.Windows.Forms.TextBox()
        Me.chk_advance = New System.Windows.Forms.CheckBox()
        Me.cmdSkip = New System.Windows.Forms.Button()
        Me.Save = New System.Windows.Forms.SaveFileDialog()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(170, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "OF Manager 12"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(4, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(164, 163)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(174, 118)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(272, 54)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Go To Update ! "
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblupdateversion)
        Me.Panel1.Controls.Add(Me.lblYOurVersion)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(174, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(272, 67)
        Me.Panel1.TabIndex = 4
        '
        'lblupdateversion
        '
        Me.lblupdateversion.AutoSize = True
        Me.lblupdateversion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblupdateversion.Location = New System.Drawing.Point(140, 39)
        Me.lblupdateversion.Name = "lblupdateversion"
        Me.lblupdateversion.Size = New System.Drawing.Size(93, 15)
        Me.lblupdateversion.TabIndex = 3
        Me.lblupdateversion.Text = "Avilable Version"
        '
        'lblYOurVersion
        '
        Me.lblYOurVersion.AutoSize = True
        Me.lblYOurVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblYOurVersion.Location = New System.Drawing.Point(140, 11)
        Me.lblYOurVersion.Name = "lblYOurVersion"
        Me.lblYOurVersion.Size = New System.Drawing.Size(75, 15)
        Me.lblYOurVersion.TabIndex = 2
        Me.lblYOurVersion.Text = "You Version "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Avilable Version : "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(50, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "You Version : "
        '
        'txtInfo
        '
        Me.txtInfo.Location = New System.Drawing.Point(4, 191)
        Me.txtInfo.Multiline = True
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.ReadOnly = True
        Me.txtInfo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtInfo.Size = New System.Drawing.Size(442, 130)
        Me.txtInfo.TabIndex = 6
        '
        'txtTemp
        '
        Me.txtTemp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTemp.Location = New System.Drawing.Point(472, 22)
        Me.txtTemp.Multiline = True
        Me.txtTemp.Name = "txtTemp"
        Me.txtTemp.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtTemp.Size = New System.Drawing.Size(588, 299)
        Me.txtTemp.TabIndex = 23
        '
        'chk_advance
        '
        Me.chk_advance.AutoSize = True
        Me.chk_advance.Location = New System.Drawing.Point(176, 101)
        Me.chk_advance.Name = "chk_advance"
        Me.chk_advance.Size = New System.Drawing.Size(98, 17)
        Me.chk_advance.TabIndex = 24
        Me.chk_advance.Text = "Show New info"
        Me.chk_advance.UseVisualStyleBackColor = True
        '
        'cmdSkip
        '
        Me.cmdSkip.BackColor = System.Drawing.SystemColors.Info
        Me.cmdSkip.Location = New System.Drawing.Point(332, 3)
        Me.cmdSkip.Name = "cmdSkip"
        Me.cmdSkip.Size = New System.Drawing.Size(114, 23)
        Me.cmdSkip.TabIndex = 25
        Me.cmdSkip.Text = "Skip >>"
        Me.cmdSkip.UseVisualStyleBackColor = False
        '
        'Save
        '
        Me.Save.Filter = "Text File | *.txt"
        Me.Save.Title = "Save Update Link For OF Manager 12"
        '
        'UpdateForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(451, 183)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdSkip)
        Me.Controls.Add(Me.chk_advance)
        Me.Controls.Add(Me.txtTemp)
        Me.Controls.Add(Me.txtInfo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(457, 205)
        Me.MaximumSize = New System.Drawing.Size(457, 359)
        Me.MinimumSize = New System.Drawing.Size(457, 209)
        Me.Name = "UpdateForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Version Avilable For OF Manager 12 !"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblupdateversion As System.Windows.Forms.Label
    Friend WithEvents lblYOurVersion As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtInfo As System.Windows.Forms.TextBox
    Friend WithEvents txtTemp As System.Windows.Forms.TextBox
    Friend WithEvents chk_advance As System.Windows.Forms.CheckBox
    Friend WithEvents cmdSkip As System.Windows.Forms.Button
    Friend WithEvents Save As System.Windows.Forms.SaveFileDialog
End Class
