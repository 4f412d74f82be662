' Handles the team, line-up, shirt-number and stadium parts of the main editor form.
' Double-clicking a player finds the same name in lstPlayer_Temp and stores that name and its
' index in lblItem and lblIndexPL. It then opens PlayerInfo_Edit, closing an earlier copy first
' when Player_Edit_Run reads "Yes". Choosing a team in TeamList, TeamListSorted or ComboBox2 ends
' in TeamList_SelectedIndexChanged, which keeps TeamListSorted in step and starts TeamLoad; that
' worker hands LoadTeamData back to the UI thread. Line-up moves keep four parallel lists in the
' same row order, then rebuild the strategy and set-piece boxes and write them through DataManager
' under TeamListSorted's index. Stadium names are read from fixed offsets into StadiumLists, and a
' blank name gets a numbered placeholder.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
#Region "List Player/Team"

    ''' <summary>
    ''' Opens the player editor for the row double-clicked in ListView_Team2, but the player is
    ''' matched by the text of ListTeam2's selected item rather than by the list view row.
    ''' </summary>
    Private Sub ListView_Team2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView_Team2.DoubleClick
        Dim PlayerCount, i As Integer
        ' The Then branch is empty, so all the work sits in Else and runs only for an index from 0
        ' to Items.Count; Or evaluates both comparisons.
        If ListView_Team2.SelectedIndices(0) < 0 Or ListView_Team2.SelectedIndices(0) > ListView_Team2.Items.Count Then
        Else
            ' Player_Edit_Run's text acts as a flag: "Yes" means an editor is already open, so
            ' that editor is closed before the next one is shown and the flag is set again.
            If Player_Edit_Run.Text = "Yes" Then My.Forms.PlayerInfo_Edit.Close()
            Player_Edit_Run.Text = "Yes"
            PlayerCount = lstPlayer_Temp.Items.Count
            ' The loop has no Exit For, so the last equal name wins; with "X" at rows 3 and 7, row
            ' 7 is selected. If nothing matches, lstPlayer_Temp keeps whatever selection it had
            ' before.
            For i = 0 To PlayerCount - 1
                If ListTeam2.SelectedItem.ToString = lstPlayer_Temp.Items(i).ToString Then lstPlayer_Temp.SelectedIndex = i
            Next i
            ' The chosen name and its index, converted to text, are kept on the main form in
            ' lblItem and lblIndexPL.
            lblItem.Text = lstPlayer_Temp.Items(lstPlayer_Temp.SelectedIndex)
            lblIndexPL.Text = lstPlayer_Temp.SelectedIndex
            ' The editor's title joins the team chosen in TeamB_Box and the player name between
            ' slashes; for team "A" and player "B" the tail reads " / A / B /".
            My.Forms.PlayerInfo_Edit.Text = "OF Manager 12 / " + TeamB_Box.SelectedItem.ToString + " / " + lblItem.Text + " /"
            My.Forms.PlayerInfo_Edit.Show()
            NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
            NotifyIcon1.BalloonTipTitle = "OF Manager 2012 - Edit Player"
            NotifyIcon1.BalloonTipText = "OF Manager 2012 - Start Editing - " + lstPlayer_Temp.SelectedItem.ToString
            ' The balloon is asked to stay for 2000 milliseconds.
            NotifyIcon1.ShowBalloonTip(2000)
        End If
    End Sub
    ''' <summary>
    ''' The position list follows the player list by row, so both lists need the same number of
    ''' rows; setting an index past the end of TeamLineUpPos raises an error.
    ''' </summary>
    Private Sub TeamLineUp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TeamLineUp.SelectedIndexChanged
        'LineUp List Pos.
        TeamLineUpPos.SelectedIndex = TeamLineUp.SelectedIndex


    End Sub
    ''' <summary>
    ''' Does the same as the ListView_Team2 handler, but reads the player from TeamLineUp and builds
    ''' the title from the team selected in TeamList.
    ''' </summary>
    Private Sub TeamLineUp_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TeamLineUp.DoubleClick
        Dim PlayerCount, i As Integer
        If TeamLineUp.SelectedIndex < 0 Or TeamLineUp.SelectedIndex > TeamLineUp.Items.Count Then
        Else
            If Player_Edit_Run.Text = "Yes" Then My.Forms.PlayerInfo_Edit.Close()
            Player_Edit_Run.Text = "Yes"
            PlayerCount = lstPlayer_Temp.Items.Count
            For i = 0 To PlayerCount - 1
                If TeamLineUp.SelectedItem.ToString = lstPlayer_Temp.Items(i).ToString Then lstPlayer_Temp.SelectedIndex = i
            Next i
            lblItem.Text = lstPlayer_Temp.Items(lstPlayer_Temp.SelectedIndex)
            lblIndexPL.Text = lstPlayer_Temp.SelectedIndex
            My.Forms.PlayerInfo_Edit.Text = "OF Manager 12 / " + TeamList.SelectedItem.ToString + " / " + lblItem.Text + " /"
            My.Forms.PlayerInfo_Edit.Show()
            NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
            NotifyIcon1.BalloonTipTitle = "OF Manager 2012 - Edit Player"
            NotifyIcon1.BalloonTipText = "OF Manager 2012 - Start Editing - " + lstPlayer_Temp.SelectedItem.ToString
            NotifyIcon1.ShowBalloonTip(2000)
        End If
    End Sub
    ''' <summary>
    ''' The player name comes from TeamLineUp's selection, which
    ''' ListView_LineUp_SelectedIndexChanged sets to the list view's selected row, so both views
    ''' point at the same line-up entry.
    ''' </summary>
    Private Sub ListView_LineUp_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView_LineUp.DoubleClick
        Dim PlayerCount, i As Integer
        If ListView_LineUp.SelectedIndices(0) < 0 Or ListView_LineUp.SelectedIndices(0) > ListView_LineUp.Items.Count Then
        Else
            If Player_Edit_Run.Text = "Yes" Then My.Forms.PlayerInfo_Edit.Close()
            Player_Edit_Run.Text = "Yes"
            PlayerCount = lstPlayer_Temp.Items.Count
            For i = 0 To PlayerCount - 1
                If TeamLineUp.SelectedItem.ToString = lstPlayer_Temp.Items(i).ToString Then lstPlayer_Temp.SelectedIndex = i
            Next i
            lblItem.Text = lstPlayer_Temp.Items(lstPlayer_Temp.SelectedIndex)
            lblIndexPL.Text = lstPlayer_Temp.SelectedIndex
            My.Forms.PlayerInfo_Edit.Text = "OF Manager 12 / " + TeamList.SelectedItem.ToString + " / " + lblItem.Text + " /"
            My.Forms.PlayerInfo_Edit.Show()
            NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
            NotifyIcon1.BalloonTipTitle = "OF Manager 2012 - Edit Player"
            NotifyIcon1.BalloonTipText = "OF Manager 2012 - Start Editing - " + lstPlayer_Temp.SelectedItem.ToString
            NotifyIcon1.ShowBalloonTip(2000)
        End If
    End Sub
    Private Sub ListView_LineUp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView_LineUp.SelectedIndexChanged
        ' A ListView also raises SelectedIndexChanged when its selection is cleared;
        ' SelectedIndices then has no element 0, and the resulting error is passed over.
        On Error Resume Next
        TeamLineUp.SelectedIndex = ListView_LineUp.SelectedIndices(0)

    End Sub
    ''' <summary>
    ''' Maps a pick in TeamListSorted to the row with the same name in TeamList; setting TeamList's
    ''' index starts the team load in TeamList_SelectedIndexChanged.
    ''' </summary>
    Private Sub TeamListSorted_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TeamListSorted.SelectedIndexChanged
        'Short Selected Team!
        '=================================================================================
        Dim TeamCount As Integer
        Dim i, length As Int32
        TeamCount = TeamList.Items.Count
        length = TeamCount - 1
        For i = 0 To length 'Short Team Loading Data!!
            ' Names are compared after UCase, so "milan" matches "MILAN"; with no Exit For, the
            ' last equal name decides the row.
            If UCase(TeamList.Items.Item(i)) = UCase(TeamListSorted.SelectedItem) Then
                TeamList.SelectedIndex = i
            End If
        Next i
    End Sub
    ''' <summary>
    ''' ComboBox2 lists the teams in TeamList order; the team picked there is selected for editing
    ''' in TeamList, as a click in the team list does, so a team outside the tree loads too.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' A cleared ComboBox2 gives -1, which clears TeamList's selection as well.
        TeamList.SelectedIndex = ComboBox2.SelectedIndex
    End Sub
    ''' <summary>
    ''' Errors in these steps are passed over. Clearing txtAllTeamName raises
    ''' txtAllTeamName_TextChanged, which blanks every language box before the load starts.
    ''' </summary>
    Private Sub TeamList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TeamList.SelectedIndexChanged
        'Team List!!
        On Error Resume Next
        txtAllTeamName.Text = ""
        lblLoadingInfo.Visible = True
        ' The kits, squad and tactics are read and saved by TeamListSorted's index, which is set
        ' here whichever way the team was chosen; a team outside the tree gets -1.
        TeamListSorted.SelectedIndex = TeamListSorted.FindStringExact(TeamList.Text)
        ' RunWorkerAsync raises an error while TeamLoad is still busy; On Error Resume Next passes
        ' over it, so a second pick during a load does not start another load.
        TeamLoad.RunWorkerAsync()
    End Sub
#End Region

#Region "Create Team&Player Data"

    ''' <summary>
    ''' DoWork runs on a pool thread, so InvokeRequired is normally true. Invoke then runs
    ''' LoadTeamData on the UI thread, where the form's controls may be touched, and it blocks the
    ''' worker until LoadTeamData returns.
    ''' </summary>
    Private Sub TeamLoad_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles TeamLoad.DoWork
        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(AddressOf LoadTeamData))
        Else
            LoadTeamData()
        End If
    End Sub
    ''' <summary>
    ''' RunWorkerCompleted runs after LoadTeamData has returned, so the balloon names the team that
    ''' was just loaded.
    ''' </summary>
    Private Sub TeamLoad_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles TeamLoad.RunWorkerCompleted
        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        NotifyIcon1.BalloonTipTitle = "OF Manager 2012 - Edit Team"
        NotifyIcon1.BalloonTipText = "OF Manager 2012 - Start Editing - Team :" + TeamList.SelectedItem.ToString
        NotifyIcon1.ShowBalloonTip(2000)
    End Sub
#End Region

#Region "Team Name"

    'and All of Code and Changed Name Other File. :==========================================
    Private Sub txtAllTeamName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllTeamName.TextChanged
        'AND TeamName Others File!
        txtAllTeamName.Text = txtAllTeamName.Text
        'and Change Name OtherFiles!
        txtEnglish.Text = txtAllTeamName.Text
        ' Typing one name in txtAllTeamName copies it into every language box and into UN_1 and
        ' UN_2, so a team is renamed in all languages at once.
        txtFrench.Text = txtAllTeamName.Text
        txtGerman.Text = txtAllTeamName.Text
        txtItalian.Text = txtAllTeamName.Text
        txtSpanish.Text = txtAllTeamName.Text
        txtJapanese.Text = txtAllTeamName.Text
        txtKorean.Text = txtAllTeamName.Text
        txtChinese.Text = txtAllTeamName.Text
        txtEnUsa.Text = txtAllTeamName.Text
        txtPolish.Text = txtAllTeamName.Text
        txtPortoguse.Text = txtAllTeamName.Text
        txtSpanMexico.Text = txtAllTeamName.Text
        txtRussian.Text = txtAllTeamName.Text
        txtGreek.Text = txtAllTeamName.Text
        txtSwedish.Text = txtAllTeamName.Text
        txtDutch.Text = txtAllTeamName.Text
        txtPortugBrazil.Text = txtAllTeamName.Text
        txtTurkish.Text = txtAllTeamName.Text
        UN_1.Text = txtAllTeamName.Text
        UN_2.Text = txtAllTeamName.Text


    End Sub
#End Region

#Region "Team Data"


    ''' <summary>
    ''' The edited team is saved first, and the team names are reloaded afterwards so the lists show
    ''' the saved name.
    ''' </summary>
    Private Sub cmdApplyTeam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApplyTeam.Click
        SaveTeamData()

        Dim TID As Integer
        ' PID is read before SaveTeamData's results are reloaded into the lists, so it still holds
        ' the edited team's TeamListSorted row.
        Dim PID As Integer = TeamListSorted.SelectedIndex

        TID = TeamList.SelectedIndex
        ' TID keeps TeamList on the same row after LoadTeamName refills it. When that index
        ' differs from the current one, setting it raises TeamList_SelectedIndexChanged, which
        ' starts TeamLoad again.
        LoadTeamName(TeamList)
        TeamList.SelectedIndex = TID
        AddLeague_Team_Tree()
        ' The rebuild clears TeamListSorted, whose index the kits, squad and tactics are saved by.
        TeamListSorted.SelectedIndex = PID
        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        NotifyIcon1.BalloonTipTitle = "OF Manager 12"
        ' The confirmation uses the English name box and stays up for 5000 milliseconds.
        NotifyIcon1.BalloonTipText = "OF Manager 12 Have Successful Team Data Save For : " + txtEnglish.Text
        NotifyIcon1.ShowBalloonTip(5000)
    End Sub
#End Region

#Region "LineUp Edit"

    ''' <summary>
    ''' Moves the selected line-up row up by one. The same swap is made in TeamLineUp,
    ''' LineUp_IdList, TeamLineUp_NumBox and TeamLineUpPos, so these lists must keep the same length
    ''' and order for rows to keep matching.
    ''' </summary>
    Private Sub btn_Lineup_Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Lineup_Up.Click
        'LineUp Move Up🠕
        On Error Resume Next

        Dim sel As Integer = TeamLineUp.SelectedIndex, o As Object
        ' The top row (0) and no selection (-1) skip the move, but the boxes below are still
        ' rebuilt and saved. With sel = 3, the entry at row 3 is removed, inserted at row 2, and
        ' row 2 is selected.
        If sel > 0 Then
            o = TeamLineUp.SelectedItem
            TeamLineUp.Items.RemoveAt(sel)
            TeamLineUp.Items.Insert(sel - 1, o)
            ' Setting this index raises TeamLineUp_SelectedIndexChanged, which moves TeamLineUpPos
            ' to sel - 1. That is why TeamLineUpPos is set back to sel before its own swap.
            TeamLineUp.SelectedIndex = sel - 1
            ' Each parallel list is pointed at row sel first, so SelectedItem reads that list's
            ' value for the moved player.
            LineUp_IdList.SelectedIndex = sel
            o = LineUp_IdList.SelectedItem
            LineUp_IdList.Items.RemoveAt(sel)
            LineUp_IdList.Items.Insert(sel - 1, o)
            LineUp_IdList.SelectedIndex = sel - 1
            '=======================================================================================================
            TeamLineUp_NumBox.SelectedIndex = sel
            o = TeamLineUp_NumBox.SelectedItem
            TeamLineUp_NumBox.Items.RemoveAt(sel)
            TeamLineUp_NumBox.Items.Insert(sel - 1, o)
            TeamLineUp_NumBox.SelectedIndex = sel - 1
            'LineUp List Pos.
            TeamLineUpPos.SelectedIndex = sel
            o = TeamLineUpPos.SelectedItem
            TeamLineUpPos.Items.RemoveAt(sel)
            TeamLineUpPos.Items.Insert(sel - 1, o)
            TeamLineUpPos.SelectedIndex = sel - 1


        End If
        ' The eleven strategy and set-piece boxes are refilled from the new order, so the rows
        ' they list match the reordered line-up.
        CB_Over_Strategy.Items.Clear()
        LongFK.Items.Clear()
        ShortFK.Items.Clear()
        FK2.Items.Clear()
        LeftCK.Items.Clear()
        RightCK.Items.Clear()
        PKTaker.Items.Clear()
        Captian_Box.Items.Clear()
        PL_Join1.Items.Clear()
        PL_Join2.Items.Clear()
        PL_Join3.Items.Clear()
        Dim I As Integer = 0
        Do
            CB_Over_Strategy.Items.Add(TeamLineUp.Items(I).ToString)
            LongFK.Items.Add(TeamLineUp.Items(I).ToString)
            ShortFK.Items.Add(TeamLineUp.Items(I).ToString)
            FK2.Items.Add(TeamLineUp.Items(I).ToString)
            LeftCK.Items.Add(TeamLineUp.Items(I).ToString)
            RightCK.Items.Add(TeamLineUp.Items(I).ToString)
            PKTaker.Items.Add(TeamLineUp.Items(I).ToString)
            Captian_Box.Items.Add(TeamLineUp.Items(I).ToString)
            PL_Join1.Items.Add(TeamLineUp.Items(I).ToString)
            PL_Join2.Items.Add(TeamLineUp.Items(I).ToString)
            PL_Join3.Items.Add(TeamLineUp.Items(I).ToString)
            I += 1
        Loop Until I > 10


        ' The boxes are written under TeamListSorted's index, which TeamList_SelectedIndexChanged
        ' and cmdApplyTeam_Click keep pointing at the edited team.
        DataManager.Team.Formation_LineUP.Strategy(TeamListSorted.SelectedIndex, Team_Y_Strategy, Team_X_Strategy, Team_B_Strategy, Team_A_Strategy, CB_Over_Strategy, False)
        DataManager.Team.Formation_LineUP.SetPeice(TeamListSorted.SelectedIndex, LongFK, ShortFK, FK2, LeftCK, RightCK, PKTaker, Captian_Box, PL_Join1, PL_Join2, PL_Join3, False)
        ' The list view is redrawn last, so it shows the reordered lists.
        TeamLineUp_Listview()

    End Sub
    ''' <summary>
    ''' Mirror of the move-up handler: it swaps the selected row with the one below it in all four
    ''' parallel lists, then rebuilds and saves the same eleven boxes.
    ''' </summary>
    Private Sub btn_Lineup_Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Lineup_Down.Click
        'LineUp Move Down🠗
        On Error Resume Next

        Dim sli As Integer = TeamLineUp.SelectedIndex, ob As Object
        ' No selection and the last row both skip the move; with 11 rows, sli = 10 fails sli < 10,
        ' so nothing moves.
        If sli > -1 And sli < TeamLineUp.Items.Count - 1 Then
            ob = TeamLineUp.SelectedItem
            TeamLineUp.Items.RemoveAt(sli)
            TeamLineUp.Items.Insert(sli + 1, ob)
            TeamLineUp.SelectedIndex = sli + 1
            LineUp_IdList.SelectedIndex = sli
            ob = LineUp_IdList.SelectedItem
            LineUp_IdList.Items.RemoveAt(sli)
            LineUp_IdList.Items.Insert(sli + 1, ob)
            LineUp_IdList.SelectedIndex = sli + 1
            '=======================================================================================================
            TeamLineUp_NumBox.SelectedIndex = sli
            ob = TeamLineUp_NumBox.SelectedItem
            TeamLineUp_NumBox.Items.RemoveAt(sli)
            TeamLineUp_NumBox.Items.Insert(sli + 1, ob)
            TeamLineUp_NumBox.SelectedIndex = sli + 1
            'LineUp List Pos.
            TeamLineUpPos.SelectedIndex = sli
            ob = TeamLineUpPos.SelectedItem
            TeamLineUpPos.Items.RemoveAt(sli)
            TeamLineUpPos.Items.Insert(sli + 1, ob)
            TeamLineUpPos.SelectedIndex = sli + 1


        End If
        CB_Over_Strategy.Items.Clear()
        LongFK.Items.Clear()
        ShortFK.Items.Clear()
        FK2.Items.Clear()
        LeftCK.Items.Clear()
        RightCK.Items.Clear()
        PKTaker.Items.Clear()
        Captian_Box.Items.Clear()
        PL_Join1.Items.Clear()
        PL_Join2.Items.Clear()
        PL_Join3.Items.Clear()
        Dim I As Integer = 0
        Do
            CB_Over_Strategy.Items.Add(TeamLineUp.Items(I).ToString)
            LongFK.Items.Add(TeamLineUp.Items(I).ToString)
            ShortFK.Items.Add(TeamLineUp.Items(I).ToString)
            FK2.Items.Add(TeamLineUp.Items(I).ToString)
            LeftCK.Items.Add(TeamLineUp.Items(I).ToString)
            RightCK.Items.Add(TeamLineUp.Items(I).ToString)
            PKTaker.Items.Add(TeamLineUp.Items(I).ToString)
            Captian_Box.Items.Add(TeamLineUp.Items(I).ToString)
            PL_Join1.Items.Add(TeamLineUp.Items(I).ToString)
            PL_Join2.Items.Add(TeamLineUp.Items(I).ToString)
            PL_Join3.Items.Add(TeamLineUp.Items(I).ToString)
            I += 1
        Loop Until I > 10

        DataManager.Team.Formation_LineUP.Strategy(TeamListSorted.SelectedIndex, Team_Y_Strategy, Team_X_Strategy, Team_B_Strategy, Team_A_Strategy, CB_Over_Strategy, False)
        DataManager.Team.Formation_LineUP.SetPeice(TeamListSorted.SelectedIndex, LongFK, ShortFK, FK2, LeftCK, RightCK, PKTaker, Captian_Box, PL_Join1, PL_Join2, PL_Join3, False)
        TeamLineUp_Listview()

    End Sub
#End Region

#Region "Transfer"

    ''' <summary>
    ''' Replaces the selected shirt number of the first team with the text typed in
    ''' EditData_Num1_Team1.
    ''' </summary>
    Private Sub btn_SubmitNum1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SubmitNum1.Click
        Dim selinde As Integer = lst_Team1Number.SelectedIndex

        ' Team_NumList1 is moved to the same row, so both number lists are edited at one index.
        Team_NumList1.SelectedIndex = lst_Team1Number.SelectedIndex

        ' No selection (-1) leaves the numbers unchanged. The table still refreshes below.
        If selinde > -1 Then

            Dim ob As Object
            ' The new number is stored as the typed string, with no check that it is numeric.
            ob = EditData_Num1_Team1.Text
            lst_Team1Number.Items.RemoveAt(selinde)
            lst_Team1Number.Items.Insert(selinde, ob)
            lst_Team1Number.SelectedIndex = selinde


            Team_NumList1.Items.RemoveAt(selinde)
            Team_NumList1.Items.Insert(selinde, ob)
            Team_NumList1.SelectedIndex = selinde

            ' The first team's index from TeamA_Box, its ID list and the updated number list are
            ' handed to DataManager.Team.Transfer.
            DataManager.Team.Transfer(TeamA_Box.SelectedIndex, Team1_IDList, lst_Team1Number)


        End If
        ' The refresh runs even when no row was selected. True in the first slot matches this
        ' first-team handler; the second-team handler passes True in the second slot.
        UpdateTransfer_ListView(True, False, False)

    End Sub

    Private Sub btn_SubmitNum2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SubmitNum2.Click
        Dim selinde As Integer = lst_Team2Number.SelectedIndex

        Team_NumList2.SelectedIndex = lst_Team2Number.SelectedIndex
        ' Same rule as the first team: -1 is skipped, and both number lists are replaced at the
        ' same row.
        If selinde > -1 Then

            Dim ob As Object
            ob = EditData_Num2_Team2.Text
            lst_Team2Number.Items.RemoveAt(selinde)
            lst_Team2Number.Items.Insert(selinde, ob)
            lst_Team2Number.SelectedIndex = selinde


            Team_NumList2.Items.RemoveAt(selinde)
            Team_NumList2.Items.Insert(selinde, ob)
            Team_NumList2.SelectedIndex = selinde

            ' The second team's index comes from TeamB_Box and is passed with Team2_IDList and the
            ' updated lst_Team2Number.
            DataManager.Team.Transfer(TeamB_Box.SelectedIndex, Team2_IDList, lst_Team2Number)


        End If

        UpdateTransfer_ListView(False, True, False)

    End Sub
#End Region

#Region "Stadium"


    ''' <summary>
    ''' Reads 34 stadium names into IDSN slots 0 to 33; the array has 51 slots, and slots 34 to 50
    ''' go unused. Groups of 15, 10, 4 and 2 names are read at offsets 194 apart, and three names
    ''' sit at single offsets.
    ''' </summary>
    Private Function StadiumName()
        Dim IDSN As String() = New String(50) {}, i As Integer, j As Integer, k As Integer, L As Integer, m As Integer

        For i = 0 To 14 'EU
            IDSN(i) = DataManager.Stadium.Name(5118482 + (i * 194), IDSN(i), False)
        Next
        For j = 0 To 9 'AME

            ' Each group starts its slots after the previous group; for j = 3 the offset is
            ' 5121586 + 582 = 5122168, stored in slot 18.
            IDSN(j + 15) = DataManager.Stadium.Name(5121586 + (j * 194), IDSN(j + 15), False)
        Next
        For k = 0 To 3 'AFR
            IDSN(k + 25) = DataManager.Stadium.Name(5124108 + (k * 194), IDSN(k + 25), False)
        Next
        IDSN(29) = DataManager.Stadium.Name(5125272, IDSN(29), False) 'A_Center
        For L = 0 To 1 'Oce
            IDSN(L + 30) = DataManager.Stadium.Name(5125660 + (L * 194), IDSN(L + 30), False)
        Next
        IDSN(32) = DataManager.Stadium.Name(5126242, IDSN(32), False)
        IDSN(33) = DataManager.Stadium.Name(5128570, IDSN(33), False) 'DOMo

        StadiumLists.Items.Clear()
        For m = 0 To 33

            ' A blank name gets a placeholder numbered from the current count, which equals m + 1;
            ' a blank at m = 5 shows "Stadium - 6".
            If IDSN(m) = "" Then
                StadiumLists.Items.Add("Stadium - " + (StadiumLists.Items.Count + 1).ToString)
            Else

                StadiumLists.Items.Add(IDSN(m))

            End If

        Next

    End Function

    ''' <summary>
    ''' Reads and fills the list exactly as StadiumName does, and also sets PB.Value along the way;
    ''' StadiumWorker1 runs it on the UI thread.
    ''' </summary>
    Private Function NStadiumName()
        Dim IDSN As String() = New String(50) {}, i As Integer, j As Integer, k As Integer, L As Integer, m As Integer

        For i = 0 To 14 'EU
            IDSN(i) = DataManager.Stadium.Name(5118482 + (i * 194), IDSN(i), False)
            PB.Value = i
        Next
        For j = 0 To 9 'AME

            IDSN(j + 15) = DataManager.Stadium.Name(5121586 + (j * 194), IDSN(j + 15), False)


            PB.Value = j + 15
        Next
        For k = 0 To 3 'AFR
            IDSN(k + 25) = DataManager.Stadium.Name(5124108 + (k * 194), IDSN(k + 25), False)

            PB.Value = k + 25
        Next
        IDSN(29) = DataManager.Stadium.Name(5125272, IDSN(29), False) 'A_Center
        For L = 0 To 1 'Oce
            IDSN(L + 30) = DataManager.Stadium.Name(5125660 + (L * 194), IDSN(L + 30), False)

            PB.Value = L + 31
        Next
        PB.Value = 10
        IDSN(32) = DataManager.Stadium.Name(5126242, IDSN(32), False)
        IDSN(33) = DataManager.Stadium.Name(5128570, IDSN(33), False) 'DOMo

        StadiumLists.Items.Clear()
        For m = 0 To 33

            If IDSN(m) = "" Then
                StadiumLists.Items.Add("Stadium - " + (StadiumLists.Items.Count + 1).ToString)
            Else

                StadiumLists.Items.Add(IDSN(m))



            End If


        Next
        PB.Value = 9

    End Function

    ''' <summary>
    ''' When nothing is selected, SelectedItem is Nothing and the ToString calls fail and are passed
    ''' over, so the name boxes keep their text and txtIDStadiums shows -1.
    ''' </summary>
    Private Sub StadiumLists_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StadiumLists.SelectedIndexChanged
        On Error Resume Next
        txtStadiumNameShw.Text = StadiumLists.SelectedItem.ToString
        txtStadiumNameEdit.Text = StadiumLists.SelectedItem.ToString
        txtIDStadiums.Text = StadiumLists.SelectedIndex



    End Sub
    Private Sub cmdChangeStadiumName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChangeStadiumName.Click
        On Error Resume Next
        ' Only the entry in StadiumLists is renamed; nothing in this handler writes the name out.
        ' With no selection, Item(-1) fails and is passed over.
        StadiumLists.Items.Item(StadiumLists.SelectedIndex) = txtStadiumNameEdit.Text
    End Sub

    Private Sub cmd_StadiumDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_StadiumDefault.Click
        ' Replaces the list with 34 fixed names, the same count StadiumName reads, so each row
        ' index matches the same slot; some names appear more than once.
        StadiumLists.Items.Clear()
        StadiumLists.Items.Add("SAN SIRO")
        StadiumLists.Items.Add("CAMP NOU")
        StadiumLists.Items.Add("ESTADIO DEL N.TRIUNFO")
        StadiumLists.Items.Add("AMSTERDAM ARENA")
        StadiumLists.Items.Add("STADE DE SAGITTAIRE")
        StadiumLists.Items.Add("STADE LOUIS II")
        StadiumLists.Items.Add("OLD TRAFFORD")
        StadiumLists.Items.Add("VILLE MARIE STADIUM")
        StadiumLists.Items.Add("BRISTOL MARY STADIUM")
        StadiumLists.Items.Add("MOHAMED LEWIS STADIUM")
        StadiumLists.Items.Add("KONAMI STADIUM")
        StadiumLists.Items.Add("EL MONUMENTAL")
        StadiumLists.Items.Add("STADIO OLIMPICO")
        StadiumLists.Items.Add("ESTÁDIO DO DRAGÃO")
        StadiumLists.Items.Add("ESTADIO DE ESCORPIÃO")
        StadiumLists.Items.Add("STADIO ORIONE")
        StadiumLists.Items.Add("ROSE PARK STADIUM")
        StadiumLists.Items.Add("SANTIAGO BERNABÉU")
        StadiumLists.Items.Add("GIUSEPPE MEAZZA")
        StadiumLists.Items.Add("SAITAMA STADIUM")
        StadiumLists.Items.Add("ESTADIO DEL N.TRIUNFO")
        StadiumLists.Items.Add("STADE DE SAGITTAIRE")
        StadiumLists.Items.Add("ESTADIO DE ESCORPIÃO")
        StadiumLists.Items.Add("STADIO ORIONE")
        StadiumLists.Items.Add("ROSE PARK STADIUM")
        StadiumLists.Items.Add("EL MONUMENTAL")
        StadiumLists.Items.Add("ESTÁDIO DA LUZ")
        StadiumLists.Items.Add("ESTÁDIO DO DRAGÃO")
        StadiumLists.Items.Add("ESTÁDIO JOSÉ ALVALADE")

        StadiumLists.Items.Add("WEMBLEY STADIUM")

        StadiumLists.Items.Add("ESTADIO DE PALENQUE")
        StadiumLists.Items.Add("ESTÁDIO AMAZONAS")

        StadiumLists.Items.Add("GIUSEPPE MEAZZA")
        StadiumLists.Items.Add("SAITAMA STADIUM")

    End Sub


    Private Sub btn_ReloadStadiums_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ReloadStadiums.Click
        ' The reload runs on StadiumWorker1, whose DoWork hands NStadiumName to the UI thread.
        StadiumWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Same pattern as TeamLoad_DoWork: Invoke runs NStadiumName on the UI thread, so StadiumLists
    ''' and PB are only changed from the thread that owns them.
    ''' </summary>
    Private Sub StadiumWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles StadiumWorker1.DoWork
        If Me.InvokeRequired Then
            Me.Invoke(New MethodInvoker(AddressOf NStadiumName))
        Else
            NStadiumName()
        End If

    End Sub
#End Region
End Class
