' Player editing window that fills its lists, loads the player's data and tracks whether the
' editor is open. On load it copies the face and hair ID lists from the main form's temporary
' manager lists, fills the growth list with the values 0 through 255, and then calls
' LoadPlayerData. Opening and closing set the main form's Player_Edit_Run label to "Yes" and "No",
' so other code can check whether the editor is open. On closing it also closes the Browser and
' LoadPSD forms and disposes the item preloader.
Partial Public Class PlayerInfo_Edit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' There are eleven S checkboxes here and nineteen P checkboxes, P01 to P19, declared below.
    ''' </summary>
    Friend WithEvents S11 As System.Windows.Forms.CheckBox
    Friend WithEvents S10 As System.Windows.Forms.CheckBox
    Friend WithEvents S09 As System.Windows.Forms.CheckBox
    Friend WithEvents S08 As System.Windows.Forms.CheckBox
    Friend WithEvents S07 As System.Windows.Forms.CheckBox
    Friend WithEvents S06 As System.Windows.Forms.CheckBox
    Friend WithEvents S05 As System.Windows.Forms.CheckBox
    Friend WithEvents S04 As System.Windows.Forms.CheckBox
    Friend WithEvents S03 As System.Windows.Forms.CheckBox
    Friend WithEvents S02 As System.Windows.Forms.CheckBox
    Friend WithEvents S01 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents P17 As System.Windows.Forms.CheckBox
    Friend WithEvents P19 As System.Windows.Forms.CheckBox
    Friend WithEvents P18 As System.Windows.Forms.CheckBox
    Friend WithEvents P16 As System.Windows.Forms.CheckBox
    Friend WithEvents P15 As System.Windows.Forms.CheckBox
    Friend WithEvents P14 As System.Windows.Forms.CheckBox
    Friend WithEvents P13 As System.Windows.Forms.CheckBox
    Friend WithEvents P12 As System.Windows.Forms.CheckBox
    Friend WithEvents P11 As System.Windows.Forms.CheckBox
    Friend WithEvents P10 As System.Windows.Forms.CheckBox
    Friend WithEvents P09 As System.Windows.Forms.CheckBox
    Friend WithEvents P08 As System.Windows.Forms.CheckBox
    Friend WithEvents P07 As System.Windows.Forms.CheckBox
    Friend WithEvents P06 As System.Windows.Forms.CheckBox
    Friend WithEvents P05 As System.Windows.Forms.CheckBox
    Friend WithEvents P04 As System.Windows.Forms.CheckBox
    Friend WithEvents P03 As System.Windows.Forms.CheckBox
    Friend WithEvents P02 As System.Windows.Forms.CheckBox
    Friend WithEvents P01 As System.Windows.Forms.CheckBox
    Friend WithEvents Spacing As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents btn_SearchPSD As System.Windows.Forms.Button
    Friend WithEvents btn_LoadFromPSD As System.Windows.Forms.Button
    Friend WithEvents lblurl As System.Windows.Forms.Label
    Friend WithEvents Save As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lblimportProg As System.Windows.Forms.Label
    Friend WithEvents Open As System.Windows.Forms.OpenFileDialog
    Friend WithEvents NationIdList As System.Windows.Forms.ListBox
    Friend WithEvents Nationality As System.Windows.Forms.ComboBox
    Friend WithEvents CommentryID As System.Windows.Forms.ListBox
    Friend WithEvents Dropkick As System.Windows.Forms.ComboBox
    Friend WithEvents Dribble As System.Windows.Forms.ComboBox
    Friend WithEvents Penalty As System.Windows.Forms.ComboBox
    Friend WithEvents FreeKick As System.Windows.Forms.ComboBox
    Friend WithEvents Celeb1 As System.Windows.Forms.ComboBox
    Friend WithEvents Celeb2 As System.Windows.Forms.ComboBox
    Friend WithEvents Growth_bx As System.Windows.Forms.ComboBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Refresh_Face_HairBox As System.Windows.Forms.Button
    Friend WithEvents lblBootIndex As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Runs for every close path, including the window's close button, so the main form's flag is
    ''' reset however the editor is dismissed.
    ''' </summary>
    Private Sub PlayerInfo_Edit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Browser.Close()
        LoadPSD.Close()
        ' Disposed rather than closed: a preloader created only by this line would otherwise keep
        ' its import timer running.
        PreloaderPlayer_LoadItem.Dispose()
        MainForm.Player_Edit_Run.Text = "No"
    End Sub

    Private Sub PlayerInfo_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before the lists are filled, so the flag already reads "Yes" while loading runs.
        MainForm.Player_Edit_Run.Text = "Yes"
        Dim index As Integer
        Dim index2 As Integer
        Dim index3 As Integer

        ' Cleared first so that each load starts from the main form's current lists rather than
        ' adding to entries left in the boxes.
        Face_ID_bx.Items.Clear()
        Hair_ID_bx.Items.Clear()
        ' Each entry is copied as its ToString text, so these boxes hold strings and not the
        ' manager's own item objects. An empty manager list leaves the box empty, because the loop
        ' then runs zero times.
        For index2 = 0 To MainForm.FaceID_Temp_Manager.Items.Count - 1
            Face_ID_bx.Items.Add(MainForm.FaceID_Temp_Manager.Items(index2).ToString)
        Next

        For index = 0 To MainForm.HairID_Temp_Manager.Items.Count - 1
            Hair_ID_bx.Items.Add(MainForm.HairID_Temp_Manager.Items(index).ToString)
        Next

        ' &HFF is 255, so this adds 256 entries, from 0 to 255. Each item's index equals its
        ' value; for example, index 10 holds 10. The values are added as Integers, not strings.
        For index3 = 0 To &HFF
            Growth_bx.Items.Add(index3)
        Next index3

        ' Called last, once the face, hair and growth lists already hold their entries.
        LoadPlayerData()
    End Sub

End Class
