Public Class SplashScreen

    Dim TimerStarted As Boolean = False

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Initialize()

    End Sub

    ''' <summary>
    ''' We want all the initialization to take place before painting our background
    ''' </summary>
    Private Sub Initialize()
    End Sub

    ''' <summary>
    ''' The image is drawn at the fixed 340x265 form size.
    ''' </summary>
    Protected Overloads Overrides Sub OnPaintBackground(ByVal pevent As PaintEventArgs)
        Dim g As Graphics = pevent.Graphics
        g.DrawImage(Me.BackgroundImage, New Rectangle(0, 0, 340, 265))

        ' The main window is shown on every background paint, not just the first.
        ShowMainForm()
    End Sub

    Private Function ShowMainForm()
        MainForm.Show()

        ' The first paint starts Timer1, which ends the start-up once the main window is up.
        If Not TimerStarted Then
            TimerStarted = True
            Timer1.Start()
        End If
        Exit Function

    End Function

    ''' <summary>
    ''' info.txt stands for the update server's answer: when it is there, UpdateForm shows its notes
    ''' (and hides the splash); otherwise the start-up ends without an update.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        If System.IO.File.Exists(Application.StartupPath & "\docs\omTemp\info.txt") Then
            UpdateForm.Show()
        Else
            MainForm.skipdata()
        End If
    End Sub

End Class
