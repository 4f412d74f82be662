Public Class Loader1
    ''' <summary>
    ''' Closing proceeds only when the main form's data label shows exactly this fixed text; any
    ''' other text cancels the close and shows a warning balloon instead.
    ''' </summary>
    Private Sub Loader1_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If MainForm.lbl_CData.Text = "By ╘╦" & ChrW(&H8E) & "E Data ╦" Then
            e.Cancel = False
        Else
            ' Title, icon and text are set before ShowBalloonTip so the balloon shows these
            ' values.
            MainForm.NotifyIcon1.BalloonTipTitle = "OF Manager - Forming Error !"
            MainForm.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Warning
            MainForm.NotifyIcon1.BalloonTipText = "You Can't Close This Form"
            MainForm.NotifyIcon1.ShowBalloonTip(2000)
            e.Cancel = True
        End If
    End Sub
End Class
