' Edits one player record in place in data that `DataManager.Player2012` reads and writes. The
' position comes from `Find_PlayerOffset` and the index shown in `MainForm.lblIndexPL`.
' `LoadPlayerData` copies each field from fixed offsets into the form's controls. The save handler
' writes the same controls back to the same offsets by passing a trailing True. It also renames
' the player in `MainForm`'s lists when the name changed. The two paths must keep matching offsets
' and control pairings, or a save will write a field to a different place than it was read from.
Partial Public Class PlayerInfo_Edit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The player name as it was when loaded. The save handler uses it to find the player's row in
    ''' `MainForm.PlayerList` after the text box may have been edited.
    ''' </summary>
    Private PLNameTemp As String

    ''' <summary>
    ''' Must run before the form is used, because it sets `PLNameTemp`, which saving depends on.
    ''' </summary>
    Public Sub LoadPlayerData()
        ' On Error Resume Next
        Dim Offset As String = Find_PlayerOffset(MainForm.lblIndexPL.Text)
        ' The ID is read 50 bytes before the name, at 950 for an offset of 1000. The save handler
        ' never writes this field back.
        DataManager.Player2012.PlayerID(Offset - 50, PL_ID)

        DataManager.Player2012.PlayerName(Offset, txtMainPLName)
        ' Kept so the save handler can match the list entry even if `txtMainPLName` is changed.
        PLNameTemp = txtMainPLName.Text
        DataManager.Player2012.PlayerShirtName(Offset + 46, txtPlShirtName)

        DataManager.Player2012.PlayerHeight(Offset + 174, HeightI)

        DataManager.Player2012.PlayerWeigth(Offset + 114, WeightI)

        ' One call fills three controls from offset 70. The save path passes the same three
        ' controls back with True, so their order must stay the same in both places.
        DataManager.Player2012.Foot_FreeKick_PenaltyKick(Offset + 70, StrongerFootCmb, FreeKick, Penalty)

        DataManager.Player2012.PlayerInjury(Offset + 98, InjuryI)

        DataManager.Player2012.RegisterPosition_Driblling_DropKick(Offset + 71, lst_RegisterPos, Dribble, Dropkick)

        DataManager.Player2012.Spacing(Offset + 66, Spacing)

        DataManager.Player2012.Nationality(Offset + 166, NationIdList, Nationality)

        DataManager.Player2012.Commentry(Offset + 62, CommentryID, Commentry)

        ' Offsets are not in ascending order. Each control is tied to its own offset, and the save
        ' block repeats exactly these pairings.
        DataManager.Player2012.FavoritePostions(Offset + 72, GK)
        DataManager.Player2012.FavoritePostions(Offset + 73, CWP)
        DataManager.Player2012.FavoritePostions(Offset + 74, CB)
        DataManager.Player2012.FavoritePostions(Offset + 85, LB)
        DataManager.Player2012.FavoritePostions(Offset + 86, RB)
        DataManager.Player2012.FavoritePostions(Offset + 76, DMF)
        DataManager.Player2012.FavoritePostions(Offset + 78, CMF)
        DataManager.Player2012.FavoritePostions(Offset + 87, LMF)
        DataManager.Player2012.FavoritePostions(Offset + 88, RMF)
        DataManager.Player2012.FavoritePostions(Offset + 80, AMF)
        DataManager.Player2012.FavoritePostions(Offset + 90, LWF)
        DataManager.Player2012.FavoritePostions(Offset + 92, RWF)
        DataManager.Player2012.FavoritePostions(Offset + 82, SS)
        DataManager.Player2012.FavoritePostions(Offset + 83, CF)

        DataManager.Player2012.Age(Offset + 168, PL_Age)
        ' `Face_ID` is given the age offset (168) as well as its own (120), so it touches the same
        ' byte area that `Age` reads.
        DataManager.Player2012.Face_ID(Offset + 120, Offset + 168, Face_ID_bx)
        DataManager.Player2012.Hair_ID(Offset + 118, Hair_ID_bx)

        DataManager.Player2012.Boot(Offset + 155, PL_Boot_bx, MainForm.PL_BootLists)
        DataManager.Player2012.Growth(Offset + 104, Growth_bx)
        ' Abilities come from offsets 72 to 97, which overlap those the favourite-position calls
        ' use. Both readers take data from the same bytes.
        Attack.Value = DataManager.Player2012.Ability(Offset + 72)
        Defence.Value = DataManager.Player2012.Ability(Offset + 73)
        BodyBalance.Value = DataManager.Player2012.Ability(Offset + 74)
        Stamina.Value = DataManager.Player2012.Ability(Offset + 75)
        TopSpeed.Value = DataManager.Player2012.Ability(Offset + 76)
        Responsiveness.Value = DataManager.Player2012.Ability(Offset + 78)
        ExplosivePower.Value = DataManager.Player2012.Ability(Offset + 79)
        DribbleAccuracy.Value = DataManager.Player2012.Ability(Offset + 80)
        DribbleSpeed.Value = DataManager.Player2012.Ability(Offset + 81)
        ShortPassAccuracy.Value = DataManager.Player2012.Ability(Offset + 82)
        ShortPassSpeed.Value = DataManager.Player2012.Ability(Offset + 83)
        LongPassAccuracy.Value = DataManager.Player2012.Ability(Offset + 84)
        LongPassSpeed.Value = DataManager.Player2012.Ability(Offset + 85)
        ShotAccuracy.Value = DataManager.Player2012.Ability(Offset + 86)
        KickingPower.Value = DataManager.Player2012.Ability(Offset + 87)
        FreeKickAccuracy.Value = DataManager.Player2012.Ability(Offset + 89)
        Swerve.Value = DataManager.Player2012.Ability(Offset + 90)
        HeaderAccuracy.Value = DataManager.Player2012.Ability(Offset + 91)
        Jump.Value = DataManager.Player2012.Ability(Offset + 92)
        BallControl.Value = DataManager.Player2012.Ability(Offset + 94)
        Tenacity.Value = DataManager.Player2012.Ability(Offset + 96)
        KepeerSkills.Value = DataManager.Player2012.Ability(Offset + 97)
        TeamWork.Value = DataManager.Player2012.Ability(Offset + 93)

        DataManager.Player2012.WeakFootAcc_Form(Offset + 99, WeakFootAccuracy, Form)
        ' `SpecialSkills` and `PlayingStyles` take the base `Offset`, not a field offset, and
        ' locate their own bytes from it.
        DataManager.Player2012.SpecialSkills(Offset, Celeb1, Celeb2, S01, P01, S02, S03, S04, S05, S06, S07, S08, S09, S10, S11, S12, S13, S14, S15, S16, S17, S18, S19, S20, S21, S22, S23)
        DataManager.Player2012.PlayingStyles(Offset, P02, P03, P04, P05, P06, P07, P08, P09, P10, P11, P12, P13, P14, P15, P16, P17, P18, P19)

    End Sub


    ''' <summary>
    ''' Resolves the offset again from `lblIndexPL` rather than storing it from the load. The label
    ''' must still show the same player when Save is clicked.
    ''' </summary>
    Private Sub cmd_SavePLChange_Click(sender As Object, e As EventArgs) Handles cmd_SavePLChange.Click
        Dim offset As String = Find_PlayerOffset(MainForm.lblIndexPL.Text)
        ' Renames every row whose trimmed, case-insensitive text equals the loaded name. If no row
        ' matches, the lists are left as they are and only the record data is written.
        For i = 0 To MainForm.PlayerList.Items.Count - 1
            If UCase(Trim(MainForm.PlayerList.Items(i).ToString)) = UCase(Trim(PLNameTemp)) Then
                Dim ls = txtMainPLName.Text
                ' Remove then insert at the same index keeps the count fixed, so the loop bound
                ' taken at the start stays valid.
                MainForm.PlayerList.Items.RemoveAt(i)
                MainForm.PlayerList.Items.Insert(i, ls)

                ' lstPlayer_Temp is renamed at the edited player's own index.
                MainForm.lstPlayer_Temp.Items.RemoveAt(MainForm.lblIndexPL.Text)
                ' The label text is converted to an integer index here. With duplicate names, this
                ' remove/insert pair runs once for each match.
                MainForm.lstPlayer_Temp.Items.Insert(MainForm.lblIndexPL.Text, ls)
            End If
        Next

        ' The trailing True switches each call from filling the control to writing the control's
        ' value to the record.
        DataManager.Player2012.PlayerName(Offset, txtMainPLName, True)
        DataManager.Player2012.PlayerShirtName(Offset + 46, txtPlShirtName, True)

        DataManager.Player2012.PlayerHeight(Offset + 174, HeightI, True)

        DataManager.Player2012.PlayerWeigth(Offset + 114, WeightI, True)

        DataManager.Player2012.Foot_FreeKick_PenaltyKick(Offset + 70, StrongerFootCmb, FreeKick, Penalty, True)

        DataManager.Player2012.PlayerInjury(Offset + 98, InjuryI, True)

        DataManager.Player2012.RegisterPosition_Driblling_DropKick(Offset + 71, lst_RegisterPos, Dribble, Dropkick, True)

        DataManager.Player2012.Spacing(Offset + 66, Spacing, True)

        DataManager.Player2012.Nationality(Offset + 166, NationIdList, Nationality, True)

        DataManager.Player2012.Commentry(Offset + 62, CommentryID, Commentry, True)

        DataManager.Player2012.FavoritePostions(Offset + 72, GK, True)
        DataManager.Player2012.FavoritePostions(Offset + 73, CWP, True)
        DataManager.Player2012.FavoritePostions(Offset + 74, CB, True)
        DataManager.Player2012.FavoritePostions(Offset + 85, LB, True)
        DataManager.Player2012.FavoritePostions(Offset + 86, RB, True)
        DataManager.Player2012.FavoritePostions(Offset + 76, DMF, True)
        DataManager.Player2012.FavoritePostions(Offset + 78, CMF, True)
        DataManager.Player2012.FavoritePostions(Offset + 87, LMF, True)
        DataManager.Player2012.FavoritePostions(Offset + 88, RMF, True)
        DataManager.Player2012.FavoritePostions(Offset + 80, AMF, True)
        DataManager.Player2012.FavoritePostions(Offset + 90, LWF, True)
        DataManager.Player2012.FavoritePostions(Offset + 92, RWF, True)
        DataManager.Player2012.FavoritePostions(Offset + 82, SS, True)
        DataManager.Player2012.FavoritePostions(Offset + 83, CF, True)

        ' `Face_ID` is written before `Age`, and both touch offset 168. Reordering these two lines
        ' can change which write lands last.
        DataManager.Player2012.Face_ID(Offset + 120, Offset + 168, Face_ID_bx, True)
        DataManager.Player2012.Hair_ID(Offset + 118, Hair_ID_bx, True)
        DataManager.Player2012.Age(Offset + 168, PL_Age, True)

        DataManager.Player2012.Boot(Offset + 155, PL_Boot_bx, MainForm.PL_BootLists, True)
        DataManager.Player2012.Growth(Offset + 104, Growth_bx, True)
        ' Written after the favourite positions into overlapping offsets, so this block's writes
        ' come last for those bytes. `CByte` throws `OverflowException` for a value outside 0 to
        ' 255. That would stop the save with the earlier fields already written.
        DataManager.Player2012.Ability(Offset + 72, False, True, CByte(Attack.Value))
        DataManager.Player2012.Ability(Offset + 73, False, True, CByte(Defence.Value))
        DataManager.Player2012.Ability(Offset + 74, False, True, CByte(BodyBalance.Value))
        DataManager.Player2012.Ability(Offset + 75, False, True, CByte(Stamina.Value))
        DataManager.Player2012.Ability(Offset + 76, False, True, CByte(TopSpeed.Value))
        DataManager.Player2012.Ability(Offset + 78, False, True, CByte(Responsiveness.Value))
        DataManager.Player2012.Ability(Offset + 79, False, True, CByte(ExplosivePower.Value))
        DataManager.Player2012.Ability(Offset + 80, False, True, CByte(DribbleAccuracy.Value))
        DataManager.Player2012.Ability(Offset + 81, False, True, CByte(DribbleSpeed.Value))
        DataManager.Player2012.Ability(Offset + 82, False, True, CByte(ShortPassAccuracy.Value))
        DataManager.Player2012.Ability(Offset + 83, False, True, CByte(ShortPassSpeed.Value))
        DataManager.Player2012.Ability(Offset + 84, False, True, CByte(LongPassAccuracy.Value))
        DataManager.Player2012.Ability(Offset + 85, False, True, CByte(LongPassSpeed.Value))
        DataManager.Player2012.Ability(Offset + 86, False, True, CByte(ShotAccuracy.Value))
        DataManager.Player2012.Ability(Offset + 87, False, True, CByte(KickingPower.Value))
        DataManager.Player2012.Ability(Offset + 89, False, True, CByte(FreeKickAccuracy.Value))
        DataManager.Player2012.Ability(Offset + 90, False, True, CByte(Swerve.Value))
        DataManager.Player2012.Ability(Offset + 91, False, True, CByte(HeaderAccuracy.Value))
        DataManager.Player2012.Ability(Offset + 92, False, True, CByte(Jump.Value))
        DataManager.Player2012.Ability(Offset + 94, False, True, CByte(BallControl.Value))
        DataManager.Player2012.Ability(Offset + 96, False, True, CByte(Tenacity.Value))
        DataManager.Player2012.Ability(Offset + 97, False, True, CByte(KepeerSkills.Value))
        ' `TeamWork` lives at offset 93, between `Jump` and `BallControl`, even though it is
        ' handled last in both the load and save blocks.
        DataManager.Player2012.Ability(Offset + 93, False, True, CByte(TeamWork.Value))

        DataManager.Player2012.WeakFootAcc_Form(Offset + 99, WeakFootAccuracy, Form, True)
        ' Writes the same controls, in the same order, as the load call. A mismatch would put each
        ' flag into another control's slot.
        DataManager.Player2012.SpecialSkills(Offset, Celeb1, Celeb2, S01, P01, S02, S03, S04, S05, S06, S07, S08, S09, S10, S11, S12, S13, S14, S15, S16, S17, S18, S19, S20, S21, S22, S23, True)
        DataManager.Player2012.PlayingStyles(Offset, P02, P03, P04, P05, P06, P07, P08, P09, P10, P11, P12, P13, P14, P15, P16, P17, P18, P19, True)

        ' The balloon tip is shown on `MainForm`'s notify icon for 5000 milliseconds. It still
        ' appears after this form closes, because the icon belongs to `MainForm`.
        MainForm.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        MainForm.NotifyIcon1.BalloonTipTitle = "OF Manager 12"
        MainForm.NotifyIcon1.BalloonTipText = "Successful Data Save For : " & txtMainPLName.Text
        MainForm.NotifyIcon1.ShowBalloonTip(5000)
        ' Closing right after the writes means no further edits are possible until
        ' `LoadPlayerData` runs again.
        Me.Close()
    End Sub

End Class
