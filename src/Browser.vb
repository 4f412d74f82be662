Imports Skybound.Gecko
Public Class Browser
    ''' <summary>
    ''' Gecko's runtime is loaded from a XULRunner folder under the application's startup folder,
    ''' after the designer controls have been created.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        'Note: This is important -- Change this path to location where you
        'downloaded XULRunner!
        Xpcom.Initialize(Application.StartupPath + "\XULRunner")
    End Sub

    ''' <summary>
    ''' Navigates to whatever is typed in the address box. The tab text is set now, and the
    ''' DocumentCompleted and Navigated handlers set it again once the new page reports its title.
    ''' </summary>
    Private Sub btn_Go_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Go.Click
        Browser1.Navigate(txtAdress.Text)
        TabControl1.SelectedTab.Text = Browser1.DocumentTitle
    End Sub

    ''' <summary>
    ''' Keeps the tab caption and the address box in step with the page the browser is showing, so
    ''' the box reflects the browser's own URL rather than what was typed.
    ''' </summary>
    Private Sub Browser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browser1.DocumentCompleted
        TabControl1.SelectedTab.Text = Browser1.DocumentTitle
        txtAdress.Text = Browser1.Url.OriginalString
    End Sub

    ''' <summary>
    ''' Does the same sync as DocumentCompleted, but on navigation, so links followed inside the
    ''' page also update the address box and tab.
    ''' </summary>
    Private Sub Browser1_Navigated(ByVal sender As System.Object, ByVal e As GeckoNavigatedEventArgs) Handles Browser1.Navigated
        TabControl1.SelectedTab.Text = Browser1.DocumentTitle
        txtAdress.Text = Browser1.Url.OriginalString
    End Sub

    ''' <summary>
    ''' Steps back in history, then refreshes the address box and tab caption. The Backward menu
    ''' item repeats these exact steps.
    ''' </summary>
    Private Sub btn_Backward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Backward.Click
        Browser1.GoBack()
        txtAdress.Text = Browser1.Url.OriginalString
        TabControl1.SelectedTab.Text = Browser1.DocumentTitle
    End Sub

    Private Sub btn_Forward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Forward.Click
        Browser1.GoForward()
        txtAdress.Text = Browser1.Url.OriginalString
        TabControl1.SelectedTab.Text = Browser1.DocumentTitle
    End Sub

    ''' <summary>
    ''' Halts loading and shows whatever URL and title the browser holds at that point. The Stop
    ''' menu item does the same.
    ''' </summary>
    Private Sub btn_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Stop.Click
        Browser1.Stop()
        TabControl1.SelectedTab.Text = Browser1.DocumentTitle
        txtAdress.Text = Browser1.Url.OriginalString
    End Sub

    ''' <summary>
    ''' Opens the URL held in the lblurl label of PlayerInfo_Edit if that label is non-empty.
    ''' Otherwise it falls back to the fixed home page.
    ''' </summary>
    Private Sub Browser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If PlayerInfo_Edit.lblurl.Text <> "" Then
            Browser1.Navigate(PlayerInfo_Edit.lblurl.Text)

        Else
            Browser1.Navigate("http://www.homepage.example")
        End If

    End Sub

    ''' <summary>
    ''' Stretches the tab control to the form and derives the other sizes from it. For example, an
    ''' 800x600 form gives a tab control of 800x600, a browser of 780x473, a tool strip 650 wide and
    ''' an address box 483 wide.
    ''' </summary>
    Private Sub Browser_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        TabControl1.Height = Me.Height
        TabControl1.Width = Me.Width
        Browser1.Width = TabControl1.Width - 20
        Browser1.Height = TabControl1.Height - 127

        ToolStrip1.Width = TabControl1.Width - 150
        txtAdress.Width = ToolStrip1.Width - 167
    End Sub

    ''' <summary>
    ''' Mirrors Gecko's status text, such as loading progress, into the status label.
    ''' </summary>
    Private Sub Browser1_StatusTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browser1.StatusTextChanged
        lblLoad.Text = Browser1.StatusText
    End Sub

    ''' <summary>
    ''' Saves only when the dialog is confirmed with OK and a file name was entered.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If Save.ShowDialog() = DialogResult.OK AndAlso Save.FileName <> "" Then
            Browser1.SaveDocument(Save.FileName)
        End If
    End Sub

    Private Sub VeiwSourceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VeiwSourceToolStripMenuItem.Click
        Browser1.ViewSource()
    End Sub

    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripMenuItem.Click
        Browser1.GoForward()
        txtAdress.Text = Browser1.Url.OriginalString
        TabControl1.SelectedTab.Text = Browser1.DocumentTitle
    End Sub

    Private Sub BackwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackwardToolStripMenuItem.Click
        Browser1.GoBack()
        txtAdress.Text = Browser1.Url.OriginalString
        TabControl1.SelectedTab.Text = Browser1.DocumentTitle
    End Sub

    Private Sub StopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem.Click
        Browser1.Stop()
        TabControl1.SelectedTab.Text = Browser1.DocumentTitle
        txtAdress.Text = Browser1.Url.OriginalString
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        Browser1.Refresh()
    End Sub

    Private Sub GoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoToolStripMenuItem.Click
        Browser1.Navigate(txtAdress.Text)
        TabControl1.SelectedTab.Text = Browser1.DocumentTitle
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Chr(13) is the Enter key, so pressing Enter in the address box does the same as the Go
    ''' button.
    ''' </summary>
    Private Sub txtAdress_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAdress.KeyPress
        If e.KeyChar = Chr(13) Then
            Browser1.Navigate(txtAdress.Text)
            TabControl1.SelectedTab.Text = Browser1.DocumentTitle
        End If
    End Sub

End Class
