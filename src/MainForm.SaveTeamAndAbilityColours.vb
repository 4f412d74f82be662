' Writes the edited team back through DataManager and refreshes the line-up grid, colours ability
' labels and numeric boxes by value, and loads a chosen team's squad into the transfer list.
' SaveTeamData writes the team record first (short name and twenty names), then, only when a team
' is selected in TeamListSorted, its three kit blocks, line-up, strategy and set pieces, and
' finally calls TeamLineUp_Listview so the grid shows the saved lists. The TextChanged and
' ValueChanged handlers all delegate to SensLbl or SensetiveNumeric, which share the same five
' value bands. TeamA_Box_SelectedIndexChanged maps a team name to its TeamListSorted index before
' loading that team's players.
Imports System.Security.Cryptography
Imports System.Drawing.Drawing2D
Imports Skybound.Gecko
Imports System.Drawing

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Advances PB by a fixed 50 in total (2+2+2+2+12+12+12+6), starting from 0, or by 20 if it
    ''' leaves early for a team outside TeamListSorted.
    ''' </summary>
    Private Function SaveTeamData()
        ' The offset is held as text; with VB's late conversion, adding a number to it later gives
        ' a numeric sum, so RecordOffset + 1440 is an address, not a joined string.
        Dim RecordOffset As String = SearchManager.TeamOffset(Me.TeamList.SelectedIndex)
        PB.Value = 0
        PB.Value += 2
        ' The short name is written at record offset +1440 of the record for the TeamList
        ' selection.
        DataManager.TeamInfo.ShortName(RecordOffset + 1440, txtShortName, True)
        PB.Value += 2
        ' RecordOffset is reassigned here, so the second short-name write and the first write in
        ' each pass of the name loop go to the record found by SearchManager for txtTeamIndex, not
        ' to the TeamList record used above.
        RecordOffset = SearchManager.TeamOffset(txtTeamIndex.Text)
        DataManager.TeamInfo.ShortName(RecordOffset + 1440, txtShortName, True)
        PB.Value += 2
        ' There are twenty entries, matching the loop's counter 0 to 19. Their order sets each
        ' name's slot: English goes to +0, French to +72, and UN_2 to +19*72 = +1368. Inserting or
        ' removing a box shifts every later slot.
        Dim Names() As String = _
        {txtEnglish.Text, txtFrench.Text, txtGerman.Text, _
    txtItalian.Text, txtSpanish.Text, txtJapanese.Text, _
    txtKorean.Text, txtChinese.Text, txtEnUsa.Text, _
    txtPolish.Text, txtPortoguse.Text, txtSpanMexico.Text, _
    txtRussian.Text, txtGreek.Text, txtSwedish.Text, _
    txtDutch.Text, txtPortugBrazil.Text, txtTurkish.Text, UN_1.Text, UN_2.Text}

        PB.Value += 2
        ' Second copy of the names, at a fixed base plus 1460 per team index. For index 3 that is
        ' 3*1460 + 4388288 = 4392668, so the third name (counter 2) lands at 4392812. Val gives 0
        ' for non-numeric text, which targets the base itself.
        Dim Index As String = Val(txtTeamIndex.Text) * 1460 + 4388288
        Dim counter As Integer = 0
        Do Until counter > 19
            ' Each name is written twice per pass: once at the SearchManager record and once at
            ' the computed Index address, both with a 72-byte stride.
            DataManager.TeamInfo.Name(RecordOffset + counter * 72, Names(counter), True)
            DataManager.TeamInfo.Name(Index + counter * 72, Names(counter), True)
            counter += 1
        Loop

        PB.Value += 12
        ' A team outside the tree has no kit, squad or tactics block: only its record is written.
        If TeamListSorted.SelectedIndex < 0 Then Exit Function
        ' GetTeamKitOffset is re-evaluated for every argument. The goalkeeper, first and second
        ' kit groups sit 102 bytes apart: style at +104/+206/+308, model at +102/+204/+306, and
        ' name fields at +73/+175/+277. Kit_ID at +2 is written once, before the groups.
        DataManager.TeamInfo.Kit_ID(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 2, KitTextureID, True)
        DataManager.TeamInfo.KitInfo.KitStyle(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 104, GK_KitStyle_cmb, True)
        DataManager.TeamInfo.KitInfo.Model(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 102, GK_KitModel_Numer, True)

        ' The four name offsets (+73, +94, +95, +75) pair in order with the on/off, Y, size and C
        ' controls. The PL1 and PL2 calls keep the same order, each shifted by 102.
        DataManager.TeamInfo.KitInfo.Name(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 73, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 94, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 95, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 75, GK_Name_OnOff, GK_NameY, GK_NameS, GK_NameC, True)
        DataManager.TeamInfo.KitInfo.NumberBack(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 86, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 87, GK_BackNumberY, GK_BackNumberS, True)
        ' NumberFront and ShortNum take four offsets each, and the second and third offsets are in
        ' descending order (+89 then +88, +92 then +91). Keep this pairing with the X and Y
        ' controls when editing.
        DataManager.TeamInfo.KitInfo.NumberFront(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 77, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 89, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 88, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 90, GK_FrontNumber_OnOff, GK_FrontNumberX, GK_FrontNumberY, GK_FrontNumberS, True)
        DataManager.TeamInfo.KitInfo.ShortNum(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 78, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 92, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 91, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 93, GK_ShorNum_Side, GK_ShorNumX, GK_ShorNumY, GK_ShorNumS, True)

        PB.Value += 12
        ' The first player kit uses the same layout as the goalkeeper block, plus 102 bytes.
        DataManager.TeamInfo.KitInfo.KitStyle(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 206, PL1_KitStyle_cmb, True)
        DataManager.TeamInfo.KitInfo.Model(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 204, PL1_KitModel_Numer, True)
        DataManager.TeamInfo.KitInfo.Name(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 175, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 196, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 197, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 177, PL1_Name_OnOff, PL1_NameY, PL1_NameS, PL1_NameC, True)

        DataManager.TeamInfo.KitInfo.NumberBack(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 188, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 189, PL1_BackNumberY, PL1_BackNumberS, True)
        DataManager.TeamInfo.KitInfo.NumberFront(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 179, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 191, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 190, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 192, PL1_FrontNumber_OnOff, PL1_FrontNumberX, PL1_FrontNumberY, PL1_FrontNumberS, True)
        DataManager.TeamInfo.KitInfo.ShortNum(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 180, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 194, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 193, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 195, PL1_ShorNum_Side, PL1_ShorNumX, PL1_ShorNumY, PL1_ShorNumS, True)

        PB.Value += 12
        ' The second player kit uses the same layout again, plus 204 bytes from the goalkeeper
        ' block.
        DataManager.TeamInfo.KitInfo.KitStyle(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 308, PL2_KitStyle_cmb, True)
        DataManager.TeamInfo.KitInfo.Model(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 306, PL2_KitModel_Numer, True)
        DataManager.TeamInfo.KitInfo.Name(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 277, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 298, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 299, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 279, PL2_Name_OnOff, PL2_NameY, PL2_NameS, PL2_NameC, True)


        DataManager.TeamInfo.KitInfo.NumberBack(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 290, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 291, PL2_BackNumberY, PL2_BackNumberS, True)
        DataManager.TeamInfo.KitInfo.NumberFront(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 281, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 293, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 292, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 294, PL2_FrontNumber_OnOff, PL2_FrontNumberX, PL2_FrontNumberY, PL2_FrontNumberS, True)

        DataManager.TeamInfo.KitInfo.ShortNum(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 282, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 296, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 295, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 297, PL2_ShorNum_Side, PL2_ShorNumX, PL2_ShorNumY, PL2_ShorNumS, True)

        ' Line-up, strategy and set-piece data are keyed by the TeamListSorted index, not by a
        ' record offset, so they follow the tree selection even when txtTeamIndex points
        ' elsewhere.
        DataManager.Team.Transfer(TeamListSorted.SelectedIndex, LineUp_IdList, TeamLineUp_NumBox)
        DataManager.Team.Formation_LineUP.Strategy(TeamListSorted.SelectedIndex, Team_Y_Strategy, Team_X_Strategy, Team_B_Strategy, Team_A_Strategy, CB_Over_Strategy, True)
        DataManager.Team.Formation_LineUP.SetPeice(TeamListSorted.SelectedIndex, LongFK, ShortFK, FK2, LeftCK, RightCK, PKTaker, Captian_Box, PL_Join1, PL_Join2, PL_Join3, True)
        ' Rebuilds the grid after the writes so it reflects the TeamLineUp and TeamLineUpPos lists
        ' as they stand now.
        TeamLineUp_Listview()
        PB.Value += 6
    End Function

    ''' <summary>
    ''' Fills ListView_LineUp with one row per TeamLineUp entry, taking the position text from
    ''' TeamLineUpPos at the same index, so TeamLineUpPos needs at least as many items. Rows 0 to 10
    ''' are coloured light green, 11 to 21 dark turquoise and 22 to 31 khaki.
    ''' </summary>
    Public Function TeamLineUp_Listview()
        Dim Items(TeamLineUp.Items.Count - 1) As ListViewItem
        ' Clearing first keeps rows from a previous call from piling up ahead of the new ones.
        ListView_LineUp.Items.Clear()

        For i As Integer = 0 To TeamLineUp.Items.Count - 1
            Items(i) = New ListViewItem
            ' Add returns the row it inserted, so Items(i) ends up referring to the row actually
            ' in the list.
            Items(i) = ListView_LineUp.Items.Add(TeamLineUpPos.Items(i).ToString)
            Items(i).SubItems.Add(TeamLineUp.Items(i).ToString)
        Next
        ' This loop runs before On Error Resume Next takes effect, so a list with fewer than 11
        ' rows raises an error here.
        For aa As Integer = 0 To 10
            ListView_LineUp.Items.Item(aa).BackColor = System.Drawing.Color.LightGreen
        Next
        ' From here on, colouring a row index past the last row is skipped silently. A 15-row
        ' line-up colours rows 11 to 14 turquoise and no rows khaki.
        On Error Resume Next
        For aa As Integer = 11 To 21
            ListView_LineUp.Items.Item(aa).BackColor = System.Drawing.Color.DarkTurquoise
        Next
        For aa As Integer = 22 To 31
            ListView_LineUp.Items.Item(aa).BackColor = System.Drawing.Color.Khaki
        Next
    End Function

    ''' <summary>
    ''' Sets the label's text colour by value band: below 75 white, 75 to 79 green, 80 to 89 yellow,
    ''' 90 to 94 orange, 95 to 99 red. A value of 100 or more keeps whatever colour the label
    ''' already had.
    ''' </summary>
    Function SensLbl(ByVal Control As Label)
        ' The text is converted to a number for each comparison. Fractions fall through bands:
        ' "74.5" is first set white, then matches the 74 to 80 test and ends green. Text that
        ' can't be converted raises an exception.
        If Control.Text < 75 Then
            Control.ForeColor = Color.White
        End If
        ' The tests are separate Ifs rather than ElseIf, so the last matching band wins. The bands
        ' are whole-number ranges, so only fractional values match two of them.
        If Control.Text > 74 And Control.Text < 80 Then
            Control.ForeColor = Color.Green
        End If
        If Control.Text > 79 And Control.Text < 90 Then
            Control.ForeColor = Color.Yellow
        End If
        If Control.Text > 89 And Control.Text < 95 Then
            Control.ForeColor = Color.Orange
        End If
        If Control.Text > 94 And Control.Text < 100 Then
            Control.ForeColor = Color.Red
        End If
    End Function

    ''' <summary>
    ''' Each ability label recolours itself whenever its text changes, so setting a label's text
    ''' from code is enough to update its colour.
    ''' </summary>
    Private Sub lblAttack_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAttack.TextChanged
        SensLbl(lblAttack)
    End Sub

    Private Sub lblDefence_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefence.TextChanged
        SensLbl(lblDefence)
    End Sub

    Private Sub lblBodyBalance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBodyBalance.TextChanged
        SensLbl(lblBodyBalance)
    End Sub

    Private Sub lblStamina_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStamina.TextChanged
        SensLbl(lblStamina)
    End Sub

    Private Sub lblTopSpeed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTopSpeed.TextChanged
        SensLbl(lblTopSpeed)
    End Sub

    Private Sub lblRespons_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRespons.TextChanged
        SensLbl(lblRespons)
    End Sub

    Private Sub lblExplosive_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblExplosive.TextChanged
        SensLbl(lblExplosive)
    End Sub

    Private Sub lblDribbleAcc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDribbleAcc.TextChanged
        SensLbl(lblDribbleAcc)
    End Sub

    Private Sub lblDribbleSpd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDribbleSpd.TextChanged
        SensLbl(lblDribbleSpd)
    End Sub

    Private Sub lblShortPassAcc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShortPassAcc.TextChanged
        SensLbl(lblShortPassAcc)
    End Sub

    Private Sub lblShortPassSpd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShortPassSpd.TextChanged
        SensLbl(lblShortPassSpd)
    End Sub

    Private Sub lblLongPassAcc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLongPassAcc.TextChanged
        SensLbl(lblLongPassAcc)
    End Sub

    Private Sub lblLongPassSpd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLongPassSpd.TextChanged
        SensLbl(lblLongPassSpd)
    End Sub

    Private Sub lblShotAcc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShotAcc.TextChanged
        SensLbl(lblShotAcc)
    End Sub

    Private Sub lblKickingPwr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblKickingPwr.TextChanged
        SensLbl(lblKickingPwr)
    End Sub

    Private Sub lblFreeKickAcc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFreeKickAcc.TextChanged
        SensLbl(lblFreeKickAcc)
    End Sub

    Private Sub lblSwerve_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSwerve.TextChanged
        SensLbl(lblSwerve)
    End Sub

    Private Sub lblHeadAcc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHeadAcc.TextChanged
        SensLbl(lblHeadAcc)
    End Sub

    Private Sub lblJump_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblJump.TextChanged
        SensLbl(lblJump)
    End Sub

    Private Sub lblBallControl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBallControl.TextChanged
        SensLbl(lblBallControl)
    End Sub

    Private Sub lblTenacity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTenacity.TextChanged
        SensLbl(lblTenacity)
    End Sub

    Private Sub lblKeeperSkill_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblKeeperSkill.TextChanged
        SensLbl(lblKeeperSkill)
    End Sub

    Private Sub lblTeamWork_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTeamWork.TextChanged
        SensLbl(lblTeamWork)
    End Sub

    ''' <summary>
    ''' Uses the same bands as SensLbl, but on the box's Decimal Value and its BackColor. For
    ''' example, 87 gives yellow and 95 gives red, while 100 or more leaves the background
    ''' unchanged. It is Shared and reads only its argument, so other forms can call it.
    ''' </summary>
    Public Shared Function SensetiveNumeric(ByVal Control As NumericUpDown)
        If Control.Value < 75 Then
            Control.BackColor = Color.White
        End If
        If Control.Value > 74 And Control.Value < 80 Then
            Control.BackColor = Color.Green
        End If
        If Control.Value > 79 And Control.Value < 90 Then
            Control.BackColor = Color.Yellow
        End If
        If Control.Value > 89 And Control.Value < 95 Then
             Control.BackColor = Color.Orange
        End If
        If Control.Value > 94 And Control.Value < 100 Then
            Control.BackColor = Color.Red
        End If
    End Function
    ''' <summary>
    ''' Each ability box recolours itself on every value change, including values set by code while
    ''' a player loads.
    ''' </summary>
    Private Sub Attack_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Attack.ValueChanged
        SensetiveNumeric(Attack)
    End Sub

    Private Sub Defence_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Defence.ValueChanged
        SensetiveNumeric(Defence)
    End Sub

    Private Sub BodyBalance_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BodyBalance.ValueChanged
        SensetiveNumeric(BodyBalance)
    End Sub

    Private Sub Stamina_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stamina.ValueChanged
        SensetiveNumeric(Stamina)
    End Sub

    Private Sub TopSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopSpeed.ValueChanged
        SensetiveNumeric(TopSpeed)
    End Sub

    Private Sub Responsiveness_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Responsiveness.ValueChanged
        SensetiveNumeric(Responsiveness)
    End Sub

    Private Sub ExplosivePower_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExplosivePower.ValueChanged
        SensetiveNumeric(ExplosivePower)
    End Sub

    Private Sub DribbleAccuracy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DribbleAccuracy.ValueChanged
        SensetiveNumeric(DribbleAccuracy)
    End Sub

    Private Sub DribbleSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DribbleSpeed.ValueChanged
        SensetiveNumeric(DribbleSpeed)
    End Sub

    Private Sub ShortPassAccuracy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShortPassAccuracy.ValueChanged
        SensetiveNumeric(ShortPassAccuracy)
    End Sub

    Private Sub ShortPassSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShortPassSpeed.ValueChanged
        SensetiveNumeric(ShortPassSpeed)
    End Sub

    Private Sub LongPassAccuracy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LongPassAccuracy.ValueChanged
        SensetiveNumeric(LongPassAccuracy)
    End Sub

    Private Sub LongPassSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LongPassSpeed.ValueChanged
        SensetiveNumeric(LongPassSpeed)
    End Sub

    Private Sub ShotAccuracy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShotAccuracy.ValueChanged
        SensetiveNumeric(ShotAccuracy)
    End Sub

    Private Sub KickingPower_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KickingPower.ValueChanged
        SensetiveNumeric(KickingPower)
    End Sub

    Private Sub FreeKickAccuracy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreeKickAccuracy.ValueChanged
        SensetiveNumeric(FreeKickAccuracy)
    End Sub

    Private Sub Swerve_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Swerve.ValueChanged
        SensetiveNumeric(Swerve)
    End Sub

    Private Sub HeaderAccuracy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeaderAccuracy.ValueChanged
        SensetiveNumeric(HeaderAccuracy)
    End Sub

    Private Sub Jump_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jump.ValueChanged
        SensetiveNumeric(Jump)
    End Sub

    Private Sub BallControl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BallControl.ValueChanged
        SensetiveNumeric(BallControl)
    End Sub

    Private Sub Tenacity_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tenacity.ValueChanged
        SensetiveNumeric(Tenacity)
    End Sub

    Private Sub KepeerSkills_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KepeerSkills.ValueChanged
        SensetiveNumeric(KepeerSkills)
    End Sub

    Private Sub TeamWork_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TeamWork.ValueChanged
        SensetiveNumeric(TeamWork)
    End Sub


    ''' <summary>
    ''' Both the status-bar label and the menu item open the same fixed web page, by passing it to
    ''' explorer through Shell in a maximized, focused window.
    ''' </summary>
    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel1.Click, MyFaceBookPageToolStripMenuItem.Click
        Shell("explorer http://www.facebook.com/pages/Editor-Fans-Page/100000000000000", AppWinStyle.MaximizedFocus)
    End Sub

    ''' <summary>
    ''' While the right button is held as the mouse moves, shows the list's ContextMenu at the
    ''' pointer position relative to ListTeam1. It fires again on each move event, so the menu is
    ''' reshown repeatedly while dragging. ContextMenu must be assigned, or the call fails.
    ''' </summary>
    Private Sub ListTeam1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        If e.Button = Windows.Forms.MouseButtons.Right Then


            ListTeam1.ContextMenu.Show(ListTeam1, New Point(e.X, e.Y))
        End If
    End Sub
    ''' <summary>
    ''' Same right-button behaviour as ListTeam1_MouseMove, for ListTeam2.
    ''' </summary>
    Private Sub ListTeam2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then


            ListTeam2.ContextMenu.Show(ListTeam2, New Point(e.X, e.Y))
        End If
    End Sub
    ''' <summary>
    ''' Clears both team-one lists before reloading, so switching teams never mixes squads.
    ''' </summary>
    Private Sub TeamA_Box_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TeamA_Box.SelectedIndexChanged
        ListTeam1.Items.Clear()
        Team_NumList1.Items.Clear()
        ' SelectedTeam starts at 0, so a name not found in TeamListSorted loads the team at index
        ' 0.
        Dim N As Integer
        Dim SelectedTeam As Integer
        N = TeamListSorted.Items.Count
        For i As Integer = 0 To N - 1
            ' The match ignores case and does not stop at the first hit, so when two entries share
            ' a name the later index is used. SelectedItem must not be Nothing here.
            If UCase(TeamListSorted.Items(i)) = UCase(TeamA_Box.SelectedItem.ToString) Then
                SelectedTeam = i
            End If
        Next

        ' Load_TeamPlayers fills ListTeam1 and lst_Team1Number, among others, for the matched
        ' index. The last argument is False here.
        DataManager.Team.Load_TeamPlayers(SelectedTeam, lst_PlayerID, lstPlayer_Temp, ListTeam1, lst_Team1Number, Team1_IDList, False)

        ' Copies the shirt numbers into Team_NumList1 in the same order, keeping it index-aligned
        ' with lst_Team1Number.
        For i As Integer = 0 To lst_Team1Number.Items.Count - 1
            Team_NumList1.Items.Add(lst_Team1Number.Items(i).ToString)
        Next
        ' A squad holds 32 players, so 25 loaded players show "7 - Free Slot". VB's & turns the
        ' number into text before joining.
        lblSlot1.Text = 32 - ListTeam1.Items.Count & " - Free Slot"
        ' Refreshes the transfer view with the first flag set and the other two clear, after both
        ' team-one lists have been refilled.
        UpdateTransfer_ListView(True, False, False)
        ' Sets Need_Find to "Yes" after every team switch.
        Need_Find.Text = "Yes"

    End Sub
End Class
