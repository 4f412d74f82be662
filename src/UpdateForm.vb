''' <summary>
''' Shows an update dialog once the splash screen is gone. On load it reads a downloaded info text
''' file and pulls the offered version and release notes out of it by bracketed markers. It shows
''' them next to the running version from AboutBox1 and then deletes the file. The raw text stays in
''' txtTemp, so Button1_Click can later take the update link from it and open it through explorer.
''' cmdSkip_Click hands control back to MainForm.
''' </summary>
Public Class UpdateForm


    ''' <summary>
    ''' Every close the user asks for is cancelled, so with no control box the dialog leaves the
    ''' screen only through Hide in cmdSkip_Click. A close for the application's exit or for
    ''' Windows shutting down goes through.
    ''' </summary>
    Private Sub UpdateForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then e.Cancel = True
    End Sub
    Private Sub UpdateForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The two-second pause blocks the UI thread while the splash is still up. TopMost is
        ' cleared before Hide so the splash cannot sit above this form.
        System.Threading.Thread.Sleep(2000)
        SplashScreen.TopMost = False
        SplashScreen.Hide()
        ' 209 is the collapsed height; chk_advance_CheckedChanged switches between this and the
        ' expanded 359.
        Me.Size = New System.Drawing.Size(457, 209)

        ' ReadAllText throws if the file is missing, and this method deletes the file at its end,
        ' so each download supports one load.
        txtTemp.Text = System.IO.File.ReadAllText(Application.StartupPath & "\docs\omTemp\info.txt")
        lblYOurVersion.Text = AboutBox1.LabelVersion.Text


        Dim startPos As Integer
        Dim endPos As Integer
        Dim strOut As String
        Dim fullstrOut As String

        Dim startPosx As Integer
        Dim endPosx As Integer
        Dim strOutx As String
        Dim fullstrOutx As String

        fullstrOutx = "[{THE TOOL VERSION INFO}]"
        fullstrOut = "[{CODE THE TOOL VERSION}]"


        ' Scans from one past the marker's end for the first "]" within 100 characters. Mid then
        ' takes i characters starting right after the marker. Example: marker at 1 (length 25)
        ' followed by "[1.2]" gives endPos 26, "]" at 30, i = 4, result "[1.2". With no "]" in
        ' range, startPos stays 1 and one character is taken.
        If InStr(txtTemp.Text, fullstrOut) Then
            endPos = 0
            startPos = 1
            endPos = InStr(txtTemp.Text, fullstrOut) + Len(fullstrOut)
            startPos = 1
            For i As Integer = 1 To 100
                strOut = Mid(txtTemp.Text, endPos + i, 1)
                If strOut = "]" Then
                    startPos = i
                    Exit For
                End If
            Next

            lblupdateversion.Text = Mid(txtTemp.Text, InStr(txtTemp.Text, fullstrOut) + Len(fullstrOut), startPos)

        End If
        ' Runs the same extraction into the same label, so the shown result does not change.
        If InStr(txtTemp.Text, fullstrOut) Then
            endPosx = 0
            startPosx = 1
            endPosx = InStr(txtTemp.Text, fullstrOut) + Len(fullstrOut)
            startPosx = 1
            For i As Integer = 1 To 100
                strOutx = Mid(txtTemp.Text, endPosx + i, 1)
                If strOutx = "]" Then
                    startPosx = i
                    Exit For
                End If
            Next
            lblupdateversion.Text = Mid(txtTemp.Text, InStr(txtTemp.Text, fullstrOut) + Len(fullstrOut), startPosx)

        End If

        ' Same scan for the notes, but it reaches 10000 characters so longer text fits. The first
        ' "]" ends the notes, so the notes cannot contain one.
        If InStr(txtTemp.Text, fullstrOutx) Then
            endPosx = 0
            startPosx = 1
            endPosx = InStr(txtTemp.Text, fullstrOutx) + Len(fullstrOutx)
            startPosx = 1
            For i As Integer = 1 To 10000
                strOutx = Mid(txtTemp.Text, endPosx + i, 1)
                If strOutx = "]" Then
                    startPosx = i
                    Exit For
                End If
            Next
            txtInfo.Text = Mid(txtTemp.Text, InStr(txtTemp.Text, fullstrOutx) + Len(fullstrOutx), startPosx)

        End If

        ' The parsed text lives on in txtTemp, which Button1_Click still reads after the file is
        ' gone.
        If IO.File.Exists(Application.StartupPath & "\docs\omTemp\info.txt") Then
            Kill(Application.StartupPath & "\docs\omTemp\info.txt")
        End If


    End Sub

    Private Sub chk_advance_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_advance.CheckedChanged
        If chk_advance.Checked = True Then
            Me.Size = New System.Drawing.Size(457, 359)
            chk_advance.Text = "Hide New info"
        Else
            Me.Size = New System.Drawing.Size(457, 209)
            chk_advance.Text = "Show New info"
        End If
    End Sub

    Private Sub cmdSkip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSkip.Click
        ' Hide is used rather than Close because FormClosing cancels user closes. The form object
        ' stays alive.
        Hide()
        MainForm.skipdata()
        MainForm.Show()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim startPos As Integer
        Dim endPos As Integer
        Dim strOut As String
        Dim fullstrOut As String

        fullstrOut = "[{UPDATE LINK}]"
        Dim UpdateUrl As String = ""
        If InStr(txtTemp.Text, fullstrOut) Then
            endPos = 0
            startPos = 1
            endPos = InStr(txtTemp.Text, fullstrOut) + Len(fullstrOut)
            startPos = 1
            For i As Integer = 1 To 100
                strOut = Mid(txtTemp.Text, endPos + i, 1)
                If strOut = "]" Then
                    startPos = i
                    Exit For
                End If
            Next
            UpdateUrl = Mid(txtTemp.Text, InStr(txtTemp.Text, fullstrOut) + Len(fullstrOut), startPos)
            ' Embedded quotes are stripped and the value is wrapped in one pair, so explorer
            ' receives it as a single argument.
            Dim startInfo As New ProcessStartInfo("explorer", """" & UpdateUrl.Replace("""", "") & """")
            startInfo.WindowStyle = ProcessWindowStyle.Maximized
            Process.Start(startInfo)

            ' The balloon is raised through MainForm's tray icon, which outlives this dialog, for
            ' five seconds.
            MainForm.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
            MainForm.NotifyIcon1.BalloonTipTitle = "OF Manager 12"
            MainForm.NotifyIcon1.BalloonTipText = "OF Manager 12 Have Successful Update Link Direction"
            MainForm.NotifyIcon1.ShowBalloonTip(5000)

        End If

    End Sub
End Class
