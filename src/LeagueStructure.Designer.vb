<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LeagueStructure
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LeagueStructure))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btn_RefreshTree = New System.Windows.Forms.Button
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btn_Apply = New System.Windows.Forms.Button
        Me.LeagueTeamsList = New System.Windows.Forms.ListBox
        Me.LeagueBox = New System.Windows.Forms.ComboBox
        Me.btn_Transfer = New System.Windows.Forms.Button
        Me.ID_List = New System.Windows.Forms.ListBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btn_RefreshTree)
        Me.GroupBox1.Controls.Add(Me.TreeView1)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(244, 499)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "All Teams"
        '
        'btn_RefreshTree
        '
        Me.btn_RefreshTree.Image = CType(resources.GetObject("btn_RefreshTree.Image"), System.Drawing.Image)
        Me.btn_RefreshTree.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_RefreshTree.Location = New System.Drawing.Point(6, 451)
        Me.btn_RefreshTree.Name = "btn_RefreshTree"
        Me.btn_RefreshTree.Size = New System.Drawing.Size(232, 41)
        Me.btn_RefreshTree.TabIndex = 478
        Me.btn_RefreshTree.Text = "Refresh List"
        Me.btn_RefreshTree.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_RefreshTree.UseVisualStyleBackColor = True
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(6, 17)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(232, 434)
        Me.TreeView1.TabIndex = 2
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btn_Apply)
        Me.GroupBox2.Controls.Add(Me.LeagueTeamsList)
        Me.GroupBox2.Location = New System.Drawing.Point(301, 29)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(244, 472)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Selected League Teams"
        '
        'btn_Apply
        '
        Me.btn_Apply.Image = CType(resources.GetObject("btn_Apply.Image"), System.Drawing.Image)
        Me.btn_Apply.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Apply.Location = New System.Drawing.Point(6, 424)
        Me.btn_Apply.Name = "btn_Apply"
        Me.btn_Apply.Size = New System.Drawing.Size(233, 41)
        Me.btn_Apply.TabIndex = 5
        Me.btn_Apply.Text = "Apply"
        Me.btn_Apply.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Apply.UseVisualStyleBackColor = True
        '
        'LeagueTeamsList
        '
        Me.LeagueTeamsList.FormattingEnabled = True
        Me.LeagueTeamsList.Location = New System.Drawing.Point(6, 17)
        Me.LeagueTeamsList.Name = "LeagueTeamsList"
        Me.LeagueTeamsList.Size = New System.Drawing.Size(232, 407)
        Me.LeagueTeamsList.TabIndex = 3
        '
        'LeagueBox
        '
        Me.LeagueBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LeagueBox.FormattingEnabled = True
        Me.LeagueBox.Location = New System.Drawing.Point(301, 6)
        Me.LeagueBox.Name = "LeagueBox"
        Me.LeagueBox.Size = New System.Drawing.Size(244, 21)
        Me.LeagueBox.TabIndex = 1
        '
        'btn_Transfer
        '
        Me.btn_Transfer.Image = CType(resources.GetObject("btn_Transfer.Image"), System.Drawing.Image)
        Me.btn_Transfer.Location = New System.Drawing.Point(252, 250)
        Me.btn_Transfer.Name = "btn_Transfer"
        Me.btn_Transfer.Size = New System.Drawing.Size(42, 27)
        Me.btn_Transfer.TabIndex = 2
        Me.btn_Transfer.UseVisualStyleBackColor = True
        '
        'ID_List
        '
        Me.ID_List.FormattingEnabled = True
        Me.ID_List.Location = New System.Drawing.Point(563, 46)
        Me.ID_List.Name = "ID_List"
        Me.ID_List.Size = New System.Drawing.Size(61, 407)
        Me.ID_List.TabIndex = 3
        '
        'LeagueStructure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(550, 506)
        Me.Controls.Add(Me.ID_List)
        Me.Controls.Add(Me.btn_Transfer)
        Me.Controls.Add(Me.LeagueBox)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(556, 534)
        Me.Name = "LeagueStructure"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OF Manager 12 / Leagues / LeagueStructure"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LeagueTeamsList As System.Windows.Forms.ListBox
    Friend WithEvents LeagueBox As System.Windows.Forms.ComboBox
    Friend WithEvents btn_Transfer As System.Windows.Forms.Button
    Friend WithEvents btn_Apply As System.Windows.Forms.Button
    Friend WithEvents ID_List As System.Windows.Forms.ListBox
    Friend WithEvents btn_RefreshTree As System.Windows.Forms.Button

End Class
