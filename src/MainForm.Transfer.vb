' Manages moving players between two team rosters and listing players from an opened data file,
' all through WinForms list controls on the main form. Each team is held in four parallel
' ListBoxes: names, IDs and two copies of the shirt numbers. Their rows must stay in the same
' order, so every add, remove or move changes all four at the same row. After a change, the team's
' index in TeamListSorted is found by name, and DataManager.Team.Transfer receives that index with
' the team's ID and number lists. Each handler then refreshes the slot labels against a limit of
' 32 and redraws the ListView of the changed team.
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Team 1 shirt numbers, row-aligned with ListTeam1. This is the list handed to
    ''' DataManager.Team.Transfer, while Team_NumList1 is the copy the ListView reads.
    ''' </summary>
    Friend WithEvents lst_Team1Number As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Receives player IDs when GeneralTeam_Box loads a single team's players.
    ''' </summary>
    Friend WithEvents Genral_IDList As System.Windows.Forms.ListBox
    Friend WithEvents lst_TeamTemp As System.Windows.Forms.ListBox

    ''' <summary>
    ''' Rebuilds the transfer views: row i shows the shirt number and name of ListTeam1/2 row i.
    ''' The last flag rebuilds both.
    ''' </summary>
    Public Sub UpdateTransfer_ListView(ByVal Team1 As Boolean, ByVal Team2 As Boolean, ByVal Both As Boolean)
        If Team1 Or Both Then FillTransfer_ListView(ListView_Team1, ListTeam1, Team_NumList1)
        If Team2 Or Both Then FillTransfer_ListView(ListView_Team2, ListTeam2, Team_NumList2)
    End Sub

    ''' <summary>
    ''' Row i pairs Numbers row i with Names row i. When Numbers has fewer rows, the extra names get
    ''' an empty number column, and Numbers rows past the end of Names are ignored. Clearing first
    ''' means repeated calls never duplicate rows.
    ''' </summary>
    Private Sub FillTransfer_ListView(ByVal View As ListView, ByVal Names As ListBox, ByVal Numbers As ListBox)
        View.Items.Clear()
        For i = 0 To Names.Items.Count - 1
            Dim Number As String = ""
            If i < Numbers.Items.Count Then Number = Numbers.Items(i).ToString
            View.Items.Add(Number).SubItems.Add(Names.Items(i).ToString)
        Next
    End Sub

    ''' <summary>
    ''' Reloads team 2 when a team is picked. The name search is case-insensitive and keeps the last
    ''' matching row; with no match, index stays at its default of 0 and 0 is passed on.
    ''' </summary>
    Private Sub TeamB_Box_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TeamB_Box.SelectedIndexChanged
        Dim index As Integer
        ' Both lists are cleared here so the reload does not append to the previous team's rows.
        ListTeam2.Items.Clear()
        Team_NumList2.Items.Clear()
        For t = 0 To TeamListSorted.Items.Count - 1
            If UCase(TeamListSorted.Items(t)) = UCase(TeamB_Box.SelectedItem.ToString) Then
                index = t
            End If
        Next
        DataManager.Team.Load_TeamPlayers(index, lst_PlayerID, lstPlayer_Temp, ListTeam2, lst_Team2Number, Team2_IDList, False)

        ' Team_NumList2 is rebuilt as a string copy of lst_Team2Number so the ListView numbers
        ' line up with the loaded names.
        For i = 0 To lst_Team2Number.Items.Count - 1
            Team_NumList2.Items.Add(lst_Team2Number.Items(i).ToString)
        Next

        ' Free slots count down from 32, so a 25-player roster shows "7 - Free Slot".
        lblSlot2.Text = (32 - ListTeam2.Items.Count) & " - Free Slot"
        UpdateTransfer_ListView(False, True, False)
        Need_Find.Text = "Yes"
    End Sub

    Private Sub GeneralTeam_Box_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeneralTeam_Box.SelectedIndexChanged

        Dim index As Integer
        ' Row 0 of the combo lists every player in the file instead of one team.
        If GeneralTeam_Box.SelectedIndex = 0 Then
            PlayerList.Items.Clear()
            lstPlayer_Temp.Items.Clear()
            ' The whole file is read again each time row 0 is chosen, replacing complete_OF with
            ' the file's current contents.
            complete_OF = File.ReadAllBytes(Open.FileName)
            ' BeginUpdate and EndUpdate hold off redrawing while the _playersCount rows are added.
            PlayerList.BeginUpdate()
            For i = 0 To _playersCount - 1

                ' Each row is first added as its index and then replaced by the name, so row i
                ' always belongs to player i in both lists.
                PlayerList.Items.Add(i)
                lstPlayer_Temp.Items.Add(i)
                ReDim SinglePlayer(_playersSIZE - 1)
                ' Player records are fixed-size and back to back: record i starts at
                ' _playersStartOFFSET + i * _playersSIZE. With a record size of 100, record 3
                ' starts 300 bytes past the start offset.
                Buffer.BlockCopy(complete_OF, _playersStartOFFSET + (i * _playersSIZE), SinglePlayer, 0, _playersSIZE)

                ' The name is the 46 bytes at record offset 50, decoded as UTF-8 and cut at the
                ' first NUL, so unused trailing bytes are dropped.
                PlayerName = (New System.Text.UTF8Encoding().GetString(SinglePlayer, 50, 46)).Split(Chr(0))(0)

                If PlayerName = "" Then
                    ' An empty name shows as a padded index in both lists, so player 7 reads
                    ' "<unnamed_ 0007>".
                    PlayerList.Items(i) = "<unnamed_ " & (i.ToString("0000")) & ">"
                    lstPlayer_Temp.Items(i) = PlayerList.Items(i)
                Else
                    PlayerList.Items(i) = PlayerName
                    lstPlayer_Temp.Items(i) = PlayerName
                End If
            Next
            PlayerList.EndUpdate()
            ' Need_Find is "No" only after this full listing; loading any single team sets it to
            ' "Yes".
            Need_Find.Text = "No"
        Else

            Need_Find.Text = "Yes"
            ' Same case-insensitive, last-match name lookup as the team boxes; no match leaves
            ' index at 0.
            For t = 0 To TeamListSorted.Items.Count - 1
                If UCase(TeamListSorted.Items(t)) = UCase(GeneralTeam_Box.SelectedItem.ToString) Then
                    index = t
                End If
            Next
            PlayerList.Items.Clear()
            ' Only PlayerList is cleared before loading. lst_Team1Number, the same number list
            ' team 1 uses, is the one handed over here, along with Genral_IDList.
            DataManager.Team.Load_TeamPlayers(index, lst_PlayerID, lstPlayer_Temp, PlayerList, lst_Team1Number, Genral_IDList, False)
        End If
    End Sub
    ''' <summary>
    ''' Removes the selected team 1 player from all four parallel lists. The RemoveAt calls use
    ''' ListTeam1.SelectedIndex and must run before the name is removed, because removing the name
    ''' changes the selection and the index would then point at another row.
    ''' </summary>
    Private Sub Remove_PL_FromTeam1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remove_PL_FromTeam1.Click
        Dim index As Integer

        Team1_IDList.Items.RemoveAt(ListTeam1.SelectedIndex)

        lst_Team1Number.Items.RemoveAt(ListTeam1.SelectedIndex)
        Team_NumList1.Items.RemoveAt(ListTeam1.SelectedIndex)
        ListTeam1.Items.Remove(ListTeam1.SelectedItem)
        ' Re-selecting row 0 keeps a valid selection for the next remove or move; an empty team is
        ' left with no selection.
        If ListTeam1.Items.Count > 0 Then ListTeam1.SelectedIndex = 0
        lblSlot1.Text = (32 - ListTeam1.Items.Count) & " - Free Slot"
        lblSlot2.Text = (32 - ListTeam2.Items.Count) & " - Free Slot"
        For t = 0 To TeamListSorted.Items.Count - 1
            If UCase(TeamListSorted.Items(t)) = UCase(TeamA_Box.SelectedItem.ToString) Then
                index = t
            End If
        Next
        ' The updated ID and number lists are handed over with team A's index from TeamListSorted.
        DataManager.Team.Transfer(index, Team1_IDList, lst_Team1Number)
        UpdateTransfer_ListView(True, False, False)
    End Sub

    Private Sub RemovePL_2_FromTeam2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemovePL_2_FromTeam2.Click
        Dim index As Integer

        Team2_IDList.Items.RemoveAt(ListTeam2.SelectedIndex)

        lst_Team2Number.Items.RemoveAt(ListTeam2.SelectedIndex)
        Team_NumList2.Items.RemoveAt(ListTeam2.SelectedIndex)
        ListTeam2.Items.Remove(ListTeam2.SelectedItem)
        If ListTeam2.Items.Count > 0 Then ListTeam2.SelectedIndex = 0
        lblSlot1.Text = (32 - ListTeam1.Items.Count) & " - Free Slot"
        lblSlot2.Text = (32 - ListTeam2.Items.Count) & " - Free Slot"
        For t = 0 To TeamListSorted.Items.Count - 1
            If UCase(TeamListSorted.Items(t)) = UCase(TeamB_Box.SelectedItem.ToString) Then
                index = t
            End If
        Next
        DataManager.Team.Transfer(index, Team2_IDList, lst_Team2Number)
        UpdateTransfer_ListView(False, True, False)
    End Sub

    ''' <summary>
    ''' Empties all four team 1 lists at once, so the slot label shows 32 and Transfer receives
    ''' empty ID and number lists.
    ''' </summary>
    Private Sub RemoveAllPlayers_FromTeam1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllPlayers_FromTeam1.Click
        Dim index As Integer
        Team1_IDList.Items.Clear()
        lst_Team1Number.Items.Clear()
        Team_NumList1.Items.Clear()
        ListTeam1.Items.Clear()
        lblSlot1.Text = (32 - ListTeam1.Items.Count) & " - Free Slot"
        lblSlot2.Text = (32 - ListTeam2.Items.Count) & " - Free Slot"
        For t = 0 To TeamListSorted.Items.Count - 1
            If UCase(TeamListSorted.Items(t)) = UCase(TeamA_Box.SelectedItem.ToString) Then
                index = t
            End If
        Next
        DataManager.Team.Transfer(index, Team1_IDList, lst_Team1Number)

        UpdateTransfer_ListView(True, False, False)
    End Sub

    Private Sub RemoveAllPlayers_FromTeam2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllPlayers_FromTeam2.Click
        Dim index As Integer
        Team2_IDList.Items.Clear()
        lst_Team2Number.Items.Clear()
        Team_NumList2.Items.Clear()
        ListTeam2.Items.Clear()
        lblSlot1.Text = (32 - ListTeam1.Items.Count) & " - Free Slot"
        lblSlot2.Text = (32 - ListTeam2.Items.Count) & " - Free Slot"
        For t = 0 To TeamListSorted.Items.Count - 1
            If UCase(TeamListSorted.Items(t)) = UCase(TeamB_Box.SelectedItem.ToString) Then
                index = t
            End If
        Next
        DataManager.Team.Transfer(index, Team2_IDList, lst_Team2Number)
        UpdateTransfer_ListView(False, True, False)
    End Sub

    ''' <summary>
    ''' Copies the selected team 2 player into team 1 without removing it from team 2, reading the
    ''' selected item of each team 2 list. A full team of 32 is refused.
    ''' </summary>
    Private Sub AddTo1st_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddTo1st_Menu.Click
        Dim index As Integer
        Dim play_in_team1 As Integer = ListTeam1.Items.Count

        If play_in_team1 = 32 Then
            MsgBox("No More Free Slot In Team1 For Add Player", MsgBoxStyle.Critical)
        Else

            Team1_IDList.Items.Add(Team2_IDList.SelectedItem)
            lst_Team1Number.Items.Add(lst_Team2Number.SelectedItem)
            Team_NumList1.Items.Add(lst_Team2Number.SelectedItem)


            ListTeam1.Items.Add(ListTeam2.SelectedItem)
            lblSlot1.Text = (32 - ListTeam1.Items.Count) & " - Free Slot"

            For t = 0 To TeamListSorted.Items.Count - 1
                If UCase(TeamListSorted.Items(t)) = UCase(TeamA_Box.SelectedItem.ToString) Then
                    index = t
                End If
            Next

            ' Both teams are passed to Transfer, team A's index first and then team B's, even
            ' though only team 1's lists changed.
            DataManager.Team.Transfer(index, Team1_IDList, lst_Team1Number)
            For t = 0 To TeamListSorted.Items.Count - 1
                If UCase(TeamListSorted.Items(t)) = UCase(TeamB_Box.SelectedItem.ToString) Then
                    index = t
                End If
            Next
            DataManager.Team.Transfer(index, Team2_IDList, lst_Team2Number)
        End If

        ' This redraw runs even when the add was refused, which just repeats the current view.
        UpdateTransfer_ListView(True, False, False)

    End Sub

    ''' <summary>
    ''' Copies the selected team 1 player into team 2, leaving team 1 unchanged; a full team 2 of 32
    ''' is refused.
    ''' </summary>
    Private Sub AddTo2nd_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddTo2nd_Menu.Click
        Dim index As Integer
        Dim play_in_team2 As Integer = ListTeam2.Items.Count

        If play_in_team2 = 32 Then
            MsgBox("No More Free Slot In Team2 For Add Player", MsgBoxStyle.Critical)
        Else

            Team2_IDList.Items.Add(Team1_IDList.SelectedItem)
            lst_Team2Number.Items.Add(lst_Team1Number.SelectedItem)

            Team_NumList2.Items.Add(lst_Team1Number.SelectedItem)
            ListTeam2.Items.Add(ListTeam1.SelectedItem)
            lblSlot2.Text = (32 - ListTeam2.Items.Count) & " - Free Slot"

            For t = 0 To TeamListSorted.Items.Count - 1
                If UCase(TeamListSorted.Items(t)) = UCase(TeamA_Box.SelectedItem.ToString) Then
                    index = t
                End If
            Next

            DataManager.Team.Transfer(index, Team1_IDList, lst_Team1Number)
            For t = 0 To TeamListSorted.Items.Count - 1
                If UCase(TeamListSorted.Items(t)) = UCase(TeamB_Box.SelectedItem.ToString) Then
                    index = t
                End If
            Next
            DataManager.Team.Transfer(index, Team2_IDList, lst_Team2Number)
        End If
        UpdateTransfer_ListView(False, True, False)
    End Sub
    ''' <summary>
    ''' Moves the selected team 1 player to team 2. It is refused when team 1 holds exactly 11
    ''' players or team 2 already holds 32; for example, counts of 12 and 20 allow the move, leaving
    ''' 11 and 21.
    ''' </summary>
    Private Sub TransferTo2nd_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransferTo2nd_Menu.Click
        Dim index As Integer
        Dim play_in_team2 As Integer = ListTeam2.Items.Count
        Dim play_in_team1 As Integer = ListTeam1.Items.Count
        If play_in_team1 = 11 Then
            MsgBox("The Team Must Have At Least 11 Player", MsgBoxStyle.Critical)
        Else
            If play_in_team2 = 32 Then
                MsgBox("No More Free Slot In Team2 For Add Player", MsgBoxStyle.Critical)
            Else

                ' Numbers are copied to team 2 before the team 1 rows are removed, because
                ' SelectedItem must still refer to the moving player.
                lst_Team2Number.Items.Add(lst_Team1Number.SelectedItem)

                Team_NumList2.Items.Add(lst_Team1Number.SelectedItem)
                lst_Team1Number.Items.RemoveAt(ListTeam1.SelectedIndex)
                Team_NumList1.Items.RemoveAt(ListTeam1.SelectedIndex)

                ' The ID list's selection is synced to the name selection so that its SelectedItem
                ' is the moving player's ID before it is copied.
                Team1_IDList.SelectedIndex = Me.ListTeam1.SelectedIndex
                Team2_IDList.Items.Add(Team1_IDList.SelectedItem)
                ListTeam2.Items.Add(ListTeam1.SelectedItem)

                ' The ID row is removed by index before the name, while ListTeam1.SelectedIndex
                ' still points at the moved player.
                Team1_IDList.Items.RemoveAt(ListTeam1.SelectedIndex)
                ListTeam1.Items.Remove(ListTeam1.SelectedItem)

                ' The selection moves back to the first row, if one is left, after the moved
                ' player is gone.
                If ListTeam1.Items.Count > 0 Then ListTeam1.SelectedIndex = 0
                lblSlot1.Text = (32 - ListTeam1.Items.Count) & " - Free Slot"
                lblSlot2.Text = (32 - ListTeam2.Items.Count) & " - Free Slot"
                For t = 0 To TeamListSorted.Items.Count - 1
                    If UCase(TeamListSorted.Items(t)) = UCase(TeamA_Box.SelectedItem.ToString) Then
                        index = t
                    End If
                Next

                ' Both teams changed, so each sends its lists to Transfer with its own index.
                DataManager.Team.Transfer(index, Team1_IDList, lst_Team1Number)
                For t = 0 To TeamListSorted.Items.Count - 1
                    If UCase(TeamListSorted.Items(t)) = UCase(TeamB_Box.SelectedItem.ToString) Then
                        index = t
                    End If
                Next
                DataManager.Team.Transfer(index, Team2_IDList, lst_Team2Number)
            End If
            ' Both views are redrawn whenever team 1 does not hold exactly 11 players, including
            ' when team 2 was full and nothing moved.
            UpdateTransfer_ListView(False, False, True)
        End If

    End Sub

    Private Sub TransferTo1st_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransferTo1st_Menu.Click
        Dim index As Integer
        Dim play_in_team1 As Integer = ListTeam1.Items.Count
        Dim play_in_team2 As Integer = ListTeam2.Items.Count
        ' The mirror of TransferTo2nd_Menu_Click: the selected team 2 player moves to team 1.
        If play_in_team2 = 11 Then
            MsgBox("The Team Must Have At Least 11 Player", MsgBoxStyle.Critical)
        Else
            If play_in_team1 = 32 Then
                MsgBox("No More Free Slot In Team1 For Add Player", MsgBoxStyle.Critical)
            Else
                ' Same order as the other direction: the numbers are copied and then removed, the
                ' ID selection is synced, the ID and name are added to team 1, and then team 2's
                ' ID row is removed by index before the name.
                lst_Team1Number.Items.Add(lst_Team2Number.SelectedItem)

                Team_NumList1.Items.Add(lst_Team2Number.SelectedItem)
                lst_Team2Number.Items.RemoveAt(ListTeam2.SelectedIndex)
                Team_NumList2.Items.RemoveAt(ListTeam2.SelectedIndex)

                Team2_IDList.SelectedIndex = Me.ListTeam2.SelectedIndex
                Team1_IDList.Items.Add(Team2_IDList.SelectedItem)
                ListTeam1.Items.Add(ListTeam2.SelectedItem)

                Team2_IDList.Items.RemoveAt(ListTeam2.SelectedIndex)
                ListTeam2.Items.Remove(ListTeam2.SelectedItem)

                If ListTeam2.Items.Count > 0 Then ListTeam2.SelectedIndex = 0
                lblSlot1.Text = (32 - ListTeam1.Items.Count) & " - Free Slot"
                lblSlot2.Text = (32 - ListTeam2.Items.Count) & " - Free Slot"
                For t = 0 To TeamListSorted.Items.Count - 1
                    If UCase(TeamListSorted.Items(t)) = UCase(TeamA_Box.SelectedItem.ToString) Then
                        index = t
                    End If
                Next

                DataManager.Team.Transfer(index, Team1_IDList, lst_Team1Number)
                For t = 0 To TeamListSorted.Items.Count - 1
                    If UCase(TeamListSorted.Items(t)) = UCase(TeamB_Box.SelectedItem.ToString) Then
                        index = t
                    End If
                Next
                DataManager.Team.Transfer(index, Team2_IDList, lst_Team2Number)
            End If
            UpdateTransfer_ListView(False, False, True)
        End If

    End Sub

    ''' <summary>
    ''' Each Refresh reloads its team's roster from the file, as selecting the team does.
    ''' </summary>
    Private Sub Refresh1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Refresh1.Click
        ' The handler is called directly with the combo as sender, so a refresh repeats exactly
        ' the selection logic.
        TeamA_Box_SelectedIndexChanged(TeamA_Box, EventArgs.Empty)
    End Sub

    Private Sub Refresh2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Refresh2.Click
        TeamB_Box_SelectedIndexChanged(TeamB_Box, EventArgs.Empty)
    End Sub

End Class
