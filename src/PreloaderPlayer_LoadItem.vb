''' <summary>
''' Shows a staged loading message while PlayerInfo_Edit imports data. Timer1 advances the bar one
''' step per tick, relabels it, then imports and closes on the tenth step; Timer2 closes early once
''' lblimportProg reads "Loaded" or "Invalid".
''' </summary>
Public Class PreloaderPlayer_LoadItem

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        ProgressBar1.Value += 1
        Select Case ProgressBar1.Value
            Case 1
                lbldata.Text = "Load From Directory.. "
            Case 2
                lbldata.Text = "Decrption .. "
            Case 3
                lbldata.Text = "Valid Encryption : . "
            Case 4
                lbldata.Text = "Valid Encryption : .. "
            Case 5
                lbldata.Text = "Valid Encryption : ... "
            Case 6
                lbldata.Text = "Valid Encryption : .... "
            Case 7
                lbldata.Text = "Load Details .."
            Case 8
                lbldata.Text = "Importing To Form ."
            Case 9
                lbldata.Text = "Compelete Proccess .!"
            Case 10

        End Select
        ' Import_Info runs only on the tenth tick, so every earlier message appears before any
        ' import work starts.
        If ProgressBar1.Value = 10 Then
            PlayerInfo_Edit.Import_Info()
            Me.Close()
        End If

    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If PlayerInfo_Edit.lblimportProg.Text = "Loaded" Or PlayerInfo_Edit.lblimportProg.Text = "Invalid" Then
            ' Stopping Timer1 keeps it from reaching its tenth step and calling Import_Info again
            ' after the import has ended.
            Timer1.Enabled = False
            Me.Close()
        End If
    End Sub
End Class
