<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoadPSD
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
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.txtStats = New System.Windows.Forms.TextBox()
        Me.btn_Load = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Location = New System.Drawing.Point(9, 9)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(260, 13)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "Paste the player's stats here, one ""Name : value"" a line :"
        '
        'txtStats
        '
        Me.txtStats.Location = New System.Drawing.Point(12, 28)
        Me.txtStats.Multiline = True
        Me.txtStats.Name = "txtStats"
        Me.txtStats.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtStats.Size = New System.Drawing.Size(300, 330)
        Me.txtStats.TabIndex = 1
        '
        'btn_Load
        '
        Me.btn_Load.Location = New System.Drawing.Point(202, 364)
        Me.btn_Load.Name = "btn_Load"
        Me.btn_Load.Size = New System.Drawing.Size(110, 23)
        Me.btn_Load.TabIndex = 2
        Me.btn_Load.Text = "Load In Editor"
        Me.btn_Load.UseVisualStyleBackColor = True
        '
        'LoadPSD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 396)
        Me.Controls.Add(Me.btn_Load)
        Me.Controls.Add(Me.txtStats)
        Me.Controls.Add(Me.lblInfo)
        Me.Name = "LoadPSD"
        Me.Text = "OF Manager 12 - Load From PSD"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents txtStats As System.Windows.Forms.TextBox
    Friend WithEvents btn_Load As System.Windows.Forms.Button

End Class
