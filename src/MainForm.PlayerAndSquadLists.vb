' Handlers for the player, team and squad lists on the main form, plus a routine that tags the
' face, hair and kit id lists with the names of the players and teams that use them. The
' player-list handlers work in two modes, kept as text in Need_Find. With "No", PlayerList rows
' line up with lstPlayer_Temp and indices are used directly. With "Yes" (after a search or a
' sort), names are matched back to lstPlayer_Temp to get the index. The squad lists ListTeam1 and
' ListTeam2 and their list views map the selected name into lstPlayer_Temp, call PlayerData, and
' keep their number and id lists on the same row, while the double-click handlers open
' PlayerInfo_Edit for that player.
Imports System.IO
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks PlayerList by row, reads each player's face and hair ids from the open file, and
    ''' appends "[name]" to the matching row of FaceID_Temp_Manager and HairID_Temp_Manager. It then
    ''' does the same for each team's kit id in KitTextureID. A row's text grows with each user: if
    ''' row 12 reads X and players A and B both use face 12, it ends as X[A][B]. The function never
    ''' assigns a return value, so it returns Nothing and is used only for these list edits.
    ''' </summary>
    Public Shared Function Face_Hair_Kit_ExportID()
        MainForm.PB.Value = 0
        Dim b As Boolean
        Dim Offset As String
        Dim AgeByte As Byte
        Dim HairFlag As Byte
        Dim FaceId As Short
        Dim HairId As Short
        Dim Player As Integer
        For Player = 0 To MainForm.PlayerList.Items.Count - 1
            Offset = SearchManager.Find_PlayerOffset(Player)
            MainForm.PB.Value = Player / 160.22
            ' Offset holds the offset as text. With a numeric operand, VB's + converts the string to
            ' a number, so these reads add the field offset rather than concatenating.
            FaceId = DataManager.ReadDataInt16(MainForm.Open.FileName, Offset + &H78)
            HairId = DataManager.ReadDataInt16(MainForm.Open.FileName, Offset + &H76)
            AgeByte = DataManager.ReadDataByte(MainForm.Open.FileName, Offset + &HA8)
            ' The byte just before the hair id gates the hair tag, in the same way that the byte
            ' at +&HA8 gates the face tag.
            HairFlag = DataManager.ReadDataByte(MainForm.Open.FileName, Offset + &H76 - 1)
            ' A gate byte of 15 or lower skips the tag, and so does an id outside 1 to 1700, such
            ' as 0 or 1701.
            If AgeByte <= 15 Then
                b = False
            Else
                If (FaceId < 1) Or (FaceId > 1700) Then
                    b = False
                Else
                    ' SelectedIndex = FaceId needs at least FaceId + 1 items in the list. An id past
                    ' the end throws here, and this loop has no error handler.
                    MainForm.FaceID_Temp_Manager.SelectedIndex = FaceId
                    ' With FaceId 12, row 12 reading X and player Smith, the new text is X[Smith].
                    Dim Face_Text = MainForm.FaceID_Temp_Manager.SelectedItem.ToString & "[" & MainForm.PlayerList.Items.Item(Player).ToString & "]"
                    ' RemoveAt followed by Insert at the same index replaces the row's text in
                    ' place, so every other row keeps its index and later ids still land on the
                    ' right rows.
                    MainForm.FaceID_Temp_Manager.Items.RemoveAt(FaceId)
                    MainForm.FaceID_Temp_Manager.Items.Insert(FaceId, Face_Text)
                End If
            End If
            If HairFlag <= 15 Then
                b = False
            Else
                If (HairId < 1) Or (HairId > 1700) Then
                    b = False

                Else
                    ' The hair list gets the same in-place replacement, at row HairId.
                    MainForm.HairID_Temp_Manager.SelectedIndex = HairId
                    Dim Hair_Text = MainForm.HairID_Temp_Manager.SelectedItem.ToString & "[" & MainForm.PlayerList.Items.Item(Player).ToString & "]"
                    MainForm.HairID_Temp_Manager.Items.RemoveAt(HairId)
                    MainForm.HairID_Temp_Manager.Items.Insert(HairId, Hair_Text)
                End If
            End If
        Next
        Dim Kit As Integer
        Dim KitID As String
        ' From here on, any error, including one from the progress bar or an out-of-range kit row,
        ' is skipped and the next statement runs.
        On Error Resume Next
        For Kit = 0 To MainForm.TeamA_Box.Items.Count - 1
            ' The progress value adds to what the player loop left behind rather than being
            ' recomputed; a value past the bar's Maximum raises an error that the handler above
            ' skips.
            MainForm.PB.Value = MainForm.PB.Value + (Kit / 9.66)
            ' KitID is a String, so the Int16 read is stored as text and is converted back for the
            ' -1 test and the +1 arithmetic below.
            KitID = DataManager.ReadDataInt16(MainForm.Open.FileName, DataManager.TeamInfo.GetTeamKitOffset(Kit) + 2)
            ' A kit id of -1 leaves KitTextureID untouched for that team.
            If KitID = -1 Then
                b = False
            Else
                Dim Text_Kit As Object
                ' Kit ids sit one row down in KitTextureID: id 4 selects and replaces row 5.
                MainForm.KitTextureID.SelectedIndex = KitID + 1
                Text_Kit = MainForm.KitTextureID.SelectedItem.ToString & "[" & MainForm.TeamA_Box.Items.Item(Kit).ToString & "]"
                MainForm.KitTextureID.Items.RemoveAt(KitID + 1)
                MainForm.KitTextureID.Items.Insert(KitID + 1, Text_Kit)
            End If
        Next

        ' The kit loop moved the selection around, so it is put back on the first row before the
        ' loader window closes.
        MainForm.KitTextureID.SelectedIndex = 0
        MainForm.lbl_CData.Text = "By ╘╦" & ChrW(&H8E) & "E Data ╦"
        Loader1.Close()
        MainForm.lbl_CData.Text = ""

    End Function
    Private Sub btn_RefreshTree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_RefreshTree.Click
        ' Team names are reloaded into TeamList first, then the league and team tree is rebuilt.
        LoadTeamName(TeamList)
        AddLeague_Team_Tree()
    End Sub
    Private Sub TeamTreeView_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TeamTreeView.AfterSelect
        ' The comparison ignores case, and the loop doesn't stop at a hit, so with duplicate names
        ' the last matching row of TeamListSorted is selected.
        For i = 0 To TeamListSorted.Items.Count - 1
            If UCase(TeamListSorted.Items.Item(i)) = UCase(TeamTreeView.SelectedNode.Text) Then
                TeamListSorted.SelectedIndex = i
            End If
        Next
    End Sub
    Private Sub cmd_ExportTeamSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ExportTeamSetting.Click
        ' The export runs before the dialog opens, so it happens even when the user then cancels.
        Dim TeamData As String = TeamImport_Export.Export()
        ' Nothing is written unless the dialog returns OK.
        If SaveTeam.ShowDialog() = DialogResult.OK Then
            File.WriteAllText(SaveTeam.FileName, TeamData)
            Me.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
            Me.NotifyIcon1.BalloonTipTitle = "OF Manager 12"
            Me.NotifyIcon1.BalloonTipText = "OF Manager 12 Have Successful Team Data Save"
            Me.NotifyIcon1.ShowBalloonTip(5000)
        Else
            Me.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Error
            Me.NotifyIcon1.BalloonTipTitle = "OF Manager 12"
            Me.NotifyIcon1.BalloonTipText = "OF Manager 12 Have UnSuccessful Team Data Save"
            Me.NotifyIcon1.ShowBalloonTip(5000)
        End If
    End Sub
    Private Sub cmd_ImportPLSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ImportPLSetting.Click
        If OpenTeam.ShowDialog() = DialogResult.OK Then
            Dim TeamData = File.ReadAllText(OpenTeam.FileName)
            ' A failed import returns at once and shows no balloon, unlike a cancelled dialog,
            ' which shows the error balloon.
            If TeamImport_Export.Import(TeamData) = False Then
                Exit Sub
            End If
            Me.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
            Me.NotifyIcon1.BalloonTipTitle = "OF Manager 12"
            Me.NotifyIcon1.BalloonTipText = "OF Manager 12 Have Successful Team Data Import"
            Me.NotifyIcon1.ShowBalloonTip(5000)
        Else
            Me.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Error
            Me.NotifyIcon1.BalloonTipTitle = "OF Manager 12"
            Me.NotifyIcon1.BalloonTipText = "OF Manager 12 Have UnSuccessful Team Data Import"
            Me.NotifyIcon1.ShowBalloonTip(5000)
        End If
    End Sub
    Private Sub txtFindPlayer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFindPlayer.TextChanged
        ' Searching is possible only while the box has text.
        If txtFindPlayer.Text = "" Then
            cmdSearch.Enabled = False
        Else
            cmdSearch.Enabled = True
        End If
    End Sub
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Dim Found As Boolean
        Dim i As Integer
        Search_temp.Items.Clear()
        For i = 0 To PlayerList.Items.Count - 1
            ' Only whole names match, ignoring case, so "smith" finds "Smith" but not "Smithson".
            If UCase(PlayerList.Items.Item(i)) = UCase(txtFindPlayer.Text) Then
                Search_temp.Items.Add(PlayerList.Items.Item(i).ToString)
                ' From now on, PlayerList rows no longer line up with lstPlayer_Temp, so the
                ' selection handlers must look players up by name.
                Need_Find.Text = "Yes"
                Found = True
            End If
        Next
        ' With no match, PlayerList keeps its current contents.
        If Found = True Then
            PlayerList.Items.Clear()
            For i1 = 0 To Search_temp.Items.Count - 1
                PlayerList.Items.Add(Search_temp.Items.Item(i1).ToString)
            Next
        End If
        ' Clearing the box raises TextChanged, which disables cmdSearch again.
        txtFindPlayer.Text = ""
    End Sub
    Private Sub btn_SortPL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SortPL.CheckedChanged
        If btn_SortPL.Checked = True Then
            Need_Find.Text = "Yes"
            ' Sorting reorders the rows, so indices stop matching lstPlayer_Temp and name lookup
            ' is switched on.
            PlayerList.Sorted = True
        ElseIf btn_SortPL.Checked = False Then
            Need_Find.Text = "No"
            PlayerList.Sorted = False
            ' Turning sorting off rebuilds the full list in lstPlayer_Temp's order, which also
            ' undoes any search filter and makes direct indices valid again.
            PlayerList.Items.Clear()
            PlayerList.BeginUpdate()
            For i1 = 0 To lstPlayer_Temp.Items.Count - 1
                PlayerList.Items.Add(lstPlayer_Temp.Items.Item(i1).ToString)
            Next
            PlayerList.EndUpdate()
        End If
    End Sub
    Private Sub cmdSearchTeam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearchTeam.Click
        If Chk_DirectTeamSearch.Checked = True Then
            For i1 = 0 To TeamList.Items.Count - 1
                ' Direct mode needs a whole-name match, ignoring case. Whichever mode is used, the
                ' last matching row ends up selected.
                If UCase(TeamList.Items.Item(i1)) = UCase(txtTeamFind.Text) Then
                    TeamList.SelectedIndex = i1
                End If
            Next
        Else
            For i1 = 0 To TeamList.Items.Count - 1
                ' Mid takes as many leading characters as the search text has, so this is a prefix
                ' test: "ar" against "Arsenal" compares "AR" with "AR" and matches.
                If InStr(UCase(Mid(TeamList.Items.Item(i1), 1, txtTeamFind.Text.Length)), UCase(txtTeamFind.Text)) <> 0 Then
                    TeamList.SelectedIndex = i1
                End If
            Next
        End If
    End Sub
    Private Sub PlayerList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerList.SelectedIndexChanged
        If Need_Find.Text = "Yes" Then
            For i = 0 To lstPlayer_Temp.Items.Count - 1
                ' Text is "" while the selection is cleared (as when the editor renames the entry).
                If UCase(PlayerList.Text) = UCase(lstPlayer_Temp.Items.Item(i).ToString) Then
                    ' PlayerData runs once for every row with that name, ending with the last one.
                    PlayerData(i)
                End If
            Next
        Else
            ' Here the PlayerList index is passed straight to PlayerData, which holds only while
            ' the rows line up with lstPlayer_Temp.
            PlayerData(PlayerList.SelectedIndex)
        End If
    End Sub
    Private Sub PlayerList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayerList.DoubleClick
        If Need_Find.Text = "Yes" Then
            If (PlayerList.SelectedIndex < 0) Or (PlayerList.SelectedIndex > PlayerList.Items.Count) Then Exit Sub
            For i = 0 To lstPlayer_Temp.Items.Count - 1
                ' If no name matches, lstPlayer_Temp keeps its previous selection, and that player
                ' is the one opened.
                If UCase(PlayerList.SelectedItem.ToString) = UCase(lstPlayer_Temp.Items.Item(i).ToString) Then
                    lstPlayer_Temp.SelectedIndex = i
                End If
            Next
            ' Any editor already open is closed before it is reopened for the new player. Unlike
            ' the squad-list handlers, this one does not set Player_Edit_Run.
            If Player_Edit_Run.Text = "Yes" Then
                PlayerInfo_Edit.Close()
            End If
            ' lblItem and lblIndexPL carry the player's name and lstPlayer_Temp index for the
            ' editor that is shown next.
            lblItem.Text = lstPlayer_Temp.Items(lstPlayer_Temp.SelectedIndex)
            lblIndexPL.Text = lstPlayer_Temp.SelectedIndex
            PlayerInfo_Edit.Text = "OF Manager 12 / " & lblItem.Text
            PlayerInfo_Edit.Show()
            Me.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
            Me.NotifyIcon1.BalloonTipTitle = "OF Manager 2012 - Edit Player"
            Me.NotifyIcon1.BalloonTipText = "OF Manager 2012 - Start Editing - " & lstPlayer_Temp.SelectedItem.ToString
            Me.NotifyIcon1.ShowBalloonTip(2000)
        Else
            If (PlayerList.SelectedIndex < 0) Or (PlayerList.SelectedIndex > PlayerList.Items.Count) Then Exit Sub

            If Player_Edit_Run.Text = "Yes" Then
                PlayerInfo_Edit.Close()
            End If
            ' In unsorted, unfiltered mode the PlayerList index is already the lstPlayer_Temp
            ' index.
            lblItem.Text = PlayerList.Items(PlayerList.SelectedIndex)
            lblIndexPL.Text = PlayerList.SelectedIndex
            PlayerInfo_Edit.Text = "OF Manager 12 / " & lblItem.Text
            PlayerInfo_Edit.Show()
            Me.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
            Me.NotifyIcon1.BalloonTipTitle = "OF Manager 2012 - Edit Player"
            Me.NotifyIcon1.BalloonTipText = "OF Manager 2012 - Start Editing - " & PlayerList.SelectedItem.ToString
            Me.NotifyIcon1.ShowBalloonTip(2000)
        End If
    End Sub
    ''' <summary>
    ''' An empty selection is forced to the first row, when the list has one, which fires this
    ''' handler again.
    ''' </summary>
    Private Sub ListTeam1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListTeam1.SelectedIndexChanged
        For i = 0 To lstPlayer_Temp.Items.Count - 1
            If ListTeam1.SelectedItem = Nothing And ListTeam1.Items.Count > 0 Then
                ListTeam1.SelectedIndex = 0
            End If
            ' This comparison is case-sensitive, unlike the PlayerList lookups.
            If ListTeam1.SelectedItem = lstPlayer_Temp.Items.Item(i).ToString Then
                lstPlayer_Temp.SelectedIndex = i
            End If
        Next
        PlayerData(lstPlayer_Temp.SelectedIndex)
        On Error Resume Next
        ' The number and id lists run parallel to ListTeam1 row by row. Any row they cannot take
        ' raises an error that is skipped, leaving their old selection.
        lst_Team1Number.SelectedIndex = ListTeam1.SelectedIndex
        Team_NumList1.SelectedIndex = ListTeam1.SelectedIndex
        Team1_IDList.SelectedIndex = ListTeam1.SelectedIndex
        EditData_Num1_Team1.Text = lst_Team1Number.SelectedItem
    End Sub
    Private Sub ListView_Team1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView_Team1.SelectedIndexChanged
        On Error Resume Next
        ' A list view also raises this event when its selection is cleared; SelectedIndices is
        ' then empty, Item(0) fails, and ListTeam1 keeps its row.
        ListTeam1.SelectedIndex = ListView_Team1.SelectedIndices.Item(0)
    End Sub
    Private Sub ListTeam1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListTeam1.DoubleClick
        If (ListTeam1.SelectedIndex < 0) Or (ListTeam1.SelectedIndex > ListTeam1.Items.Count) Then Exit Sub
        If Player_Edit_Run.Text = "Yes" Then
            PlayerInfo_Edit.Close()
        End If
        ' Recording that the editor is open lets the next double-click close it first.
        Player_Edit_Run.Text = "Yes"
        For i = 0 To lstPlayer_Temp.Items.Count - 1
            ' The squad row's name is matched exactly against lstPlayer_Temp to find the player's
            ' index.
            If ListTeam1.SelectedItem.ToString = lstPlayer_Temp.Items.Item(i).ToString Then
                lstPlayer_Temp.SelectedIndex = i
            End If
        Next
        lblItem.Text = lstPlayer_Temp.Items(lstPlayer_Temp.SelectedIndex)
        lblIndexPL.Text = lstPlayer_Temp.SelectedIndex
        ' The editor title puts the team name selected in TeamA_Box in front of the player's name.
        PlayerInfo_Edit.Text = "OF Manager 12 / " & TeamA_Box.SelectedItem.ToString & " / " & lblItem.Text & " /"
        PlayerInfo_Edit.Show()
        Me.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipTitle = "OF Manager 2012 - Edit Player"
        Me.NotifyIcon1.BalloonTipText = "OF Manager 2012 - Start Editing - " & lstPlayer_Temp.SelectedItem.ToString
        Me.NotifyIcon1.ShowBalloonTip(2000)
    End Sub
    Private Sub ListView_Team1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView_Team1.DoubleClick
        ' Reading Item(0) requires at least one selected item in the list view.
        If (ListView_Team1.SelectedIndices.Item(0) < 0) Or (ListView_Team1.SelectedIndices.Item(0) > ListView_Team1.Items.Count) Then Exit Sub
        If Player_Edit_Run.Text = "Yes" Then
            PlayerInfo_Edit.Close()
        End If
        Player_Edit_Run.Text = "Yes"
        For i = 0 To lstPlayer_Temp.Items.Count - 1
            ' The player is taken from ListTeam1's selection, which
            ' ListView_Team1_SelectedIndexChanged has already mirrored from the list view.
            If ListTeam1.SelectedItem.ToString = lstPlayer_Temp.Items.Item(i).ToString Then
                lstPlayer_Temp.SelectedIndex = i
            End If
        Next
        lblItem.Text = lstPlayer_Temp.Items(lstPlayer_Temp.SelectedIndex)
        lblIndexPL.Text = lstPlayer_Temp.SelectedIndex
        PlayerInfo_Edit.Text = "OF Manager 12 / " & TeamA_Box.SelectedItem.ToString & " / " & lblItem.Text & " /"
        PlayerInfo_Edit.Show()
        Me.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipTitle = "OF Manager 2012 - Edit Player"
        Me.NotifyIcon1.BalloonTipText = "OF Manager 2012 - Start Editing - " & lstPlayer_Temp.SelectedItem.ToString
        Me.NotifyIcon1.ShowBalloonTip(2000)
    End Sub
    Private Sub ListTeam2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListTeam2.SelectedIndexChanged
        For i = 0 To lstPlayer_Temp.Items.Count - 1
            ' The same logic as ListTeam1, applied to the second squad and its own number and id
            ' lists.
            If ListTeam2.SelectedItem = Nothing And ListTeam2.Items.Count > 0 Then
                ListTeam2.SelectedIndex = 0
            End If
            If ListTeam2.SelectedItem = lstPlayer_Temp.Items.Item(i).ToString Then
                lstPlayer_Temp.SelectedIndex = i
            End If
        Next
        PlayerData(lstPlayer_Temp.SelectedIndex)
        On Error Resume Next
        ' The second squad's number and id lists follow ListTeam2's row, and any row they cannot
        ' take is skipped.
        lst_Team2Number.SelectedIndex = ListTeam2.SelectedIndex
        Team_NumList2.SelectedIndex = ListTeam2.SelectedIndex
        Team2_IDList.SelectedIndex = ListTeam2.SelectedIndex
        EditData_Num2_Team2.Text = lst_Team2Number.SelectedItem
    End Sub
    Private Sub ListView_Team2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView_Team2.SelectedIndexChanged
        On Error Resume Next
        ' Clearing the list view's selection leaves ListTeam2 on its current row.
        ListTeam2.SelectedIndex = ListView_Team2.SelectedIndices.Item(0)
    End Sub
    Private Sub ListTeam2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListTeam2.DoubleClick
        If (ListTeam2.SelectedIndex < 0) Or (ListTeam2.SelectedIndex > ListTeam2.Items.Count) Then Exit Sub
        If Player_Edit_Run.Text = "Yes" Then
            PlayerInfo_Edit.Close()
        End If
        Player_Edit_Run.Text = "Yes"
        For i = 0 To lstPlayer_Temp.Items.Count - 1
            If ListTeam2.SelectedItem.ToString = lstPlayer_Temp.Items.Item(i).ToString Then
                lstPlayer_Temp.SelectedIndex = i
            End If
        Next
        lblItem.Text = lstPlayer_Temp.Items(lstPlayer_Temp.SelectedIndex)
        lblIndexPL.Text = lstPlayer_Temp.SelectedIndex
        ' The second squad's editor title uses the team name selected in TeamB_Box.
        PlayerInfo_Edit.Text = "OF Manager 12 / " & TeamB_Box.SelectedItem.ToString & " / " & lblItem.Text & " /"
        PlayerInfo_Edit.Show()
        Me.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipTitle = "OF Manager 2012 - Edit Player"
        Me.NotifyIcon1.BalloonTipText = "OF Manager 2012 - Start Editing - " & lstPlayer_Temp.SelectedItem.ToString
        Me.NotifyIcon1.ShowBalloonTip(2000)
    End Sub
End Class
