''' <summary>
''' Lets this form close only when the main form's data label holds one exact text; otherwise it
''' cancels the close and shows a tray balloon warning.
''' </summary>
Public Class UsefullLoader
    Private Sub UsefullLoader_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If MainForm.lbl_CData.Text = "By ╘╦" & ChrW(&H8E) & "E Data ╦" Then
            e.Cancel = False
        Else
            MainForm.NotifyIcon1.BalloonTipTitle = "OF Manager - Forming Error !"
            MainForm.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Warning
            MainForm.NotifyIcon1.BalloonTipText = "You Can't Close This Form"
            MainForm.NotifyIcon1.ShowBalloonTip(2000)
            ' Any other label text, empty included, keeps the form open.
            e.Cancel = True
        End If
    End Sub
End Class
