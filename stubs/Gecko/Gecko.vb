' Stand-in for the GeckoFX browser control (Skybound.Gecko) and its XULRunner runtime, which no
' registry serves. It is a plain control that keeps the address and its history and raises the
' events the program handles; it draws nothing and fetches nothing. Its title is the address.
Imports System.Windows.Forms

Namespace Skybound.Gecko

    Public NotInheritable Class Xpcom
        Private Sub New()
        End Sub

        ''' <summary>
        ''' The body is empty here and the folder is ignored, whereas the GeckoFX Xpcom.Initialize
        ''' starts the XULRunner runtime found in that folder.
        ''' </summary>
        Public Shared Sub Initialize(ByVal binDirectory As String)
        End Sub
    End Class

    Public Class GeckoNavigatedEventArgs
        Inherits EventArgs

        Public ReadOnly Uri As Uri

        Public Sub New(ByVal value As Uri)
            Uri = value
        End Sub
    End Class

    Public Class GeckoWebBrowser
        Inherits Control

        Private ReadOnly History As New List(Of Uri)
        Private Position As Integer = -1

        Public Event Navigated(ByVal sender As Object, ByVal e As GeckoNavigatedEventArgs)
        Public Event DocumentCompleted(ByVal sender As Object, ByVal e As EventArgs)
        Public Event StatusTextChanged(ByVal sender As Object, ByVal e As EventArgs)

        Public ReadOnly Property Url() As Uri
            Get
                If Position < 0 Then Return New Uri("about:blank")
                Return History(Position)
            End Get
        End Property

        Public ReadOnly Property DocumentTitle() As String
            Get
                Return Url.OriginalString
            End Get
        End Property

        Private _statusText As String = ""
        Public ReadOnly Property StatusText() As String
            Get
                Return _statusText
            End Get
        End Property

        Public Sub Navigate(ByVal url As String)
            Dim address As Uri = Nothing
            If Not Uri.TryCreate(url, UriKind.Absolute, address) Then address = New Uri("http://" & url)
            History.RemoveRange(Position + 1, History.Count - Position - 1)
            History.Add(address)
            Position = History.Count - 1
            Arrive()
        End Sub

        Public Sub GoBack()
            If Position > 0 Then Position -= 1 : Arrive()
        End Sub

        Public Sub GoForward()
            If Position < History.Count - 1 Then Position += 1 : Arrive()
        End Sub

        Public Sub [Stop]()
            SetStatus("")
        End Sub

        ''' <summary>
        ''' This stub writes only the address as text, whereas GeckoFX saves the loaded document to
        ''' the file.
        ''' </summary>
        Public Sub SaveDocument(ByVal filename As String)
            IO.File.WriteAllText(filename, Url.OriginalString)
        End Sub

        Public Sub ViewSource()
            MessageBox.Show(Url.OriginalString, DocumentTitle)
        End Sub

        Private Sub Arrive()
            SetStatus(Url.OriginalString)
            RaiseEvent Navigated(Me, New GeckoNavigatedEventArgs(Url))
            RaiseEvent DocumentCompleted(Me, EventArgs.Empty)
            SetStatus("Done")
        End Sub

        Private Sub SetStatus(ByVal text As String)
            _statusText = text
            RaiseEvent StatusTextChanged(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
