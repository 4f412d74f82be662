Imports System.Threading

''' <summary>
''' Runs every test body on one STA thread, so the program's default form instances
''' (My.Forms, which are kept per thread) are the same in every test, as in the program.
''' </summary>
Friend Module Ui
    Private ReadOnly Work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private Worker As Thread

    Sub Run(ByVal Body As Action)
        SyncLock Work
            If Worker Is Nothing Then
                Worker = New Thread(Sub()
                                        ' An exception in an event handler fails the test instead of opening a dialog.
                                        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                                        For Each Job In Work.GetConsumingEnumerable()
                                            Job()
                                        Next
                                    End Sub)
                Worker.SetApartmentState(ApartmentState.STA)
                Worker.IsBackground = True
                Worker.Start()
            End If
        End SyncLock
        Dim Failure As Exception = Nothing
        Dim Done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         Body()
                     Catch ex As Exception
                         Failure = ex
                     End Try
                     Done.Set()
                 End Sub)
        Done.Wait()
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    ''' <summary>What a click on the control does, shown or not.</summary>
    Sub Click(ByVal Target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>What a double click on the control does.</summary>
    Sub DoubleClick(ByVal Target As Control)
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>Pumps messages until the condition holds; fails after the timeout.</summary>
    Sub WaitFor(ByVal Condition As Func(Of Boolean), Optional ByVal Seconds As Integer = 30)
        Dim Limit = DateTime.Now.AddSeconds(Seconds)
        While Not Condition()
            If DateTime.Now > Limit Then Throw New TimeoutException("condition not met")
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub
End Module

''' <summary>
''' Answers the next modal box the program shows, from a timer: a message box with Result, a file
''' dialog with FileName (OK) or Cancel. Mono's file dialogs are answered through their own controls.
''' </summary>
Friend Class Answer
    Private WithEvents Clock As New System.Windows.Forms.Timer With {.Interval = 50}
    Private ReadOnly Result As DialogResult
    Private ReadOnly FileName As String
    Public Text As String

    Sub New(ByVal Result As DialogResult, Optional ByVal FileName As String = Nothing)
        Me.Result = Result
        Me.FileName = FileName
        Clock.Start()
    End Sub

    Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        For Each Box As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If Not (Box.Modal AndAlso Box.Visible) Then Continue For
            Clock.Stop()
            Dim All As New List(Of Control)
            Dim Walk As Action(Of Control) = Sub(c)
                                                 For Each k As Control In c.Controls
                                                     All.Add(k)
                                                     Walk(k)
                                                 Next
                                             End Sub
            Walk(Box)
            Text = String.Join(" ", All.Select(Function(c) c.Text))
            If Box.GetType().FullName.Contains("CommonDialog") Then
                ' The name is typed at once and the button pressed a second later: a file dialog
                ' that is still filling its view when it closes can hang Mono.
                If Result = DialogResult.OK Then All.OfType(Of ComboBox).First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = FileName
                Dim Press = All.OfType(Of Button).First(Function(b) If(Result = DialogResult.OK, b.Text = "Save" OrElse b.Text = "Open", b.Text = "Cancel"))
                Dim Later As New System.Windows.Forms.Timer With {.Interval = 1000}
                AddHandler Later.Tick, Sub()
                                           Later.Stop()
                                           Press.PerformClick()
                                       End Sub
                Later.Start()
            Else
                ' Mono draws a message box's text itself; it keeps it in a private field.
                Dim Message = Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                If Message IsNot Nothing Then Text = CStr(Message.GetValue(Box))
                Box.DialogResult = Result
            End If
        Next
    End Sub
End Class
