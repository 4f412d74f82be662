Public Class SplashScreen

    Dim b As Boolean = False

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
        LoadA()
    End Sub

    Private Function LoadA()
        MainForm.Show()

        Exit Function

    End Function

End Class
