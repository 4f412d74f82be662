''' <summary>
''' On load, fills ListView1 with one row per face ID from MainForm, pairing each with the hair ID
''' at the same index as its second column.
''' </summary>
Public Class FACE_HAIR

    Private Sub FACE_HAIR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ListView1.Items.Clear()
        Dim List_1(0 To MainForm.FaceID_Temp_Manager.Items.Count - 1) As ListViewItem
        For x As Integer = 0 To MainForm.FaceID_Temp_Manager.Items.Count - 1
            List_1(x) = New ListViewItem
            List_1(x) = Me.ListView1.Items.Add(MainForm.FaceID_Temp_Manager.Items.Item(x).ToString) 'Add Items to ListView
            ' The hair list is read by the face list's index, so it must hold at least as many
            ' items as the face list.
            List_1(x).SubItems.Add(MainForm.HairID_Temp_Manager.Items.Item(x).ToString)
        Next
    End Sub

End Class
