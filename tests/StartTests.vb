Imports System.Reflection
Imports OF_Manager_12.My.MyProject

Public Class StartTests

    <Fact>
    Public Sub ProgramStartsOnTheSplashWhichShowsTheMainWindow_AndBrowserOpensOnTheStandIn()
        ' Runs the startup sequence on the UI thread so that the forms and the browser control can
        ' be created and shown.
        Ui.Run(Sub()
                   Dim App As New OF_Manager_12.My.MyApplication()
                   ' OnCreateMainForm is non-public and MainForm is a protected property of
                   ' WindowsFormsApplicationBase, so both are reached by reflection; the form the
                   ' startup code assigns must be the splash screen.
                   GetType(OF_Manager_12.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(App, Nothing)
                   Dim Main As Form = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(App)
                   Assert.Same(Forms.SplashScreen, Main)

                   Main.Show()
                   ' The main window appears some time after the splash is shown, so the test
                   ' polls for it instead of checking at once.
                   Ui.WaitFor(Function() Forms.MainForm.Visible)

                   Forms.Browser.Show()
                   Assert.Equal("http://www.homepage.example/", Forms.Browser.Browser1.Url.AbsoluteUri)
                   ' The address box must show the URL as it was given, not the normalized
                   ' AbsoluteUri.
                   Assert.Equal(Forms.Browser.Browser1.Url.OriginalString, Forms.Browser.txtAdress.Text)
                   Forms.Browser.Close()
               End Sub)
    End Sub

End Class
