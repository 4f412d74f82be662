''' <summary>
''' Closes the about dialog on OK, and when the status label is clicked, opens a web page through
''' explorer, maximized and focused, without waiting.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub ToolStripStatusLabel1_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel1.Click
        Shell("explorer http://fanpage.example/", AppWinStyle.MaximizedFocus, False, -1)

    End Sub
End Class
