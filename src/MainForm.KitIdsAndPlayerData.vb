' Fills MainForm controls from game data. One handler turns the selected kit texture name into two
' rows of kit IDs. PlayerData locates one player's record through SearchManager and reads each
' field at a fixed distance from that offset, out of the file named by Open.FileName. Most
' DataManager.Player2012 calls fill an editor control first, and the summary label after each one
' copies from that control, so the fill has to come before the copy.
Imports OF_Manager_12.DataManager


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub KitTextureID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KitTextureID.SelectedIndexChanged
        Dim Dt0cTexture As Integer
        Dim Dt0fTexture As Integer
        Dim FirstKitId As Integer
        Dim SecondKitId As Integer

        ' The list is cleared on every selection, so a texture name containing neither "Dt0c.img"
        ' nor "Dt0f.img" leaves it empty.
        KitIDList.Items.Clear()
        If InStr(KitTextureID.Text, "Dt0c.img") Then
            ' The first four characters are converted implicitly to Integer, so the name must
            ' start with four digits or the conversion throws. For example, 5000 gives FirstKitId
            ' 10000-9658 = 342 and SecondKitId 10000-8634 = 1366, which are 1024 apart.
            Dt0cTexture = KitTextureID.Text.Substring(0, 4)
            FirstKitId = (Dt0cTexture * 2) - 9658
            SecondKitId = (Dt0cTexture * 2) - 8634
            Dim KitRow(2) As ListViewItem
            KitRow(1) = New ListViewItem
            ' Each row holds four consecutive IDs, with the base ID in the first column and +1 to
            ' +3 in the sub-items, e.g. 342, 343, 344, 345.
            KitRow(1) = KitIDList.Items.Add(FirstKitId)
            KitRow(1).SubItems.Add(FirstKitId + 1)
            KitRow(1).SubItems.Add(FirstKitId + 2)
            KitRow(1).SubItems.Add(FirstKitId + 3)
            KitRow(2) = KitIDList.Items.Add(SecondKitId)
            KitRow(2).SubItems.Add(SecondKitId + 1)
            KitRow(2).SubItems.Add(SecondKitId + 2)
            KitRow(2).SubItems.Add(SecondKitId + 3)
        ElseIf InStr(KitTextureID.Text, "Dt0f.img") Then
            Dt0fTexture = KitTextureID.Text.Substring(0, 4)
            ' Same scheme with other constants, and the two bases are 512 apart. For example, 2000
            ' gives 4000-3836 = 164 and 4000-3324 = 676.
            FirstKitId = (Dt0fTexture * 2) - 3836
            SecondKitId = (Dt0fTexture * 2) - 3324
            Dim KitRow(2) As ListViewItem
            KitRow(1) = New ListViewItem
            KitRow(1) = KitIDList.Items.Add(FirstKitId)
            KitRow(1).SubItems.Add(FirstKitId + 1)
            KitRow(1).SubItems.Add(FirstKitId + 2)
            KitRow(1).SubItems.Add(FirstKitId + 3)
            KitRow(2) = KitIDList.Items.Add(SecondKitId)
            KitRow(2).SubItems.Add(SecondKitId + 1)
            KitRow(2).SubItems.Add(SecondKitId + 2)
            KitRow(2).SubItems.Add(SecondKitId + 3)
        End If
    End Sub
    Private Function PlayerData(ByVal index As Integer)
        ' The offset comes back as a String, and every "offset + n" or "offset - 50" below depends
        ' on implicit numeric conversion.
        Dim offset As String = SearchManager.Find_PlayerOffset(index)
        ' The player ID is stored 50 bytes before the record offset as a signed 16-bit value.
        PL_ID.Text = DataManager.ReadDataInt16(Open.FileName, offset - 50)
        ' Negative readings are shifted by &H20000, e.g. -1 becomes 131071.
        If PL_ID.Text < 0 Then PL_ID.Text += &H20000
        DataManager.Player2012.PlayerName(offset, txtName, False)
        ' One call fills three controls from the data at offset + 71, and the call at offset + 70
        ' below works the same way.
        DataManager.Player2012.RegisterPosition_Driblling_DropKick(offset + 71, lst_RegisterPos, Dribble, Dropkick, False)
        DataManager.Player2012.Boot(offset + 155, PL_Boot_bx, PL_BootLists, False)
        ' This assumes Boot left an item selected in PL_BootLists, because a Nothing SelectedItem
        ' throws here.
        lblPL_Boot.Text = PL_BootLists.SelectedItem.ToString
        lbl_Pos.Text = lst_RegisterPos.Text.Trim

        DataManager.Player2012.Age(offset + 168, Age, False)
        lblPL_Age.Text = Age.Text

        ' Face_ID is given offset + 168 as well, the same position Age reads, so both depend on
        ' that location.
        DataManager.Player2012.Face_ID(offset + 120, offset + 168, Face_ID_bx, False)
        DataManager.Player2012.Hair_ID(offset + 118, Hair_ID_bx, False)
        lblPl_Slots.Text = Face_ID_bx.Text + "/" + Hair_ID_bx.Text

        DataManager.Player2012.Foot_FreeKick_PenaltyKick(offset + 70, StrongerFootCmb, FreeKick, Penalty, False)
        lblPL_Foot.Text = StrongerFootCmb.Text

        DataManager.Player2012.PlayerInjury(offset + 98, InjuryI, False)
        lblPL_Injury.Text = InjuryI.Text

        DataManager.Player2012.Nationality(offset + 166, NationIdList, Nationality, False)
        ' Like the boot label, this needs Nationality to hold a selection after the call above.
        txtNationality.Text = Nationality.SelectedItem.ToString

        ' Ability

        lblAttack.Text = DataManager.Player2012.Ability(offset + 72, False, False, 0)
        ' The ability offsets run from 72 to 97 but skip 77, 88 and 95, and TeamWork at 93 is
        ' listed last, so the order of these lines doesn't follow the file layout.
        lblDefence.Text = DataManager.Player2012.Ability(offset + 73, False, False, 0)
        lblBodyBalance.Text = DataManager.Player2012.Ability(offset + 74, False, False, 0)
        lblStamina.Text = DataManager.Player2012.Ability(offset + 75, False, False, 0)
        lblTopSpeed.Text = DataManager.Player2012.Ability(offset + 76, False, False, 0)
        lblRespons.Text = DataManager.Player2012.Ability(offset + 78, False, False, 0)
        lblExplosive.Text = DataManager.Player2012.Ability(offset + 79, False, False, 0)
        lblDribbleAcc.Text = DataManager.Player2012.Ability(offset + 80, False, False, 0)
        lblDribbleSpd.Text = DataManager.Player2012.Ability(offset + 81, False, False, 0)
        lblShortPassAcc.Text = DataManager.Player2012.Ability(offset + 82, False, False, 0)
        lblShortPassSpd.Text = DataManager.Player2012.Ability(offset + 83, False, False, 0)
        lblLongPassAcc.Text = DataManager.Player2012.Ability(offset + 84, False, False, 0)
        lblLongPassSpd.Text = DataManager.Player2012.Ability(offset + 85, False, False, 0)
        lblShotAcc.Text = DataManager.Player2012.Ability(offset + 86, False, False, 0)
        lblKickingPwr.Text = DataManager.Player2012.Ability(offset + 87, False, False, 0)
        lblFreeKickAcc.Text = DataManager.Player2012.Ability(offset + 89, False, False, 0)
        lblSwerve.Text = DataManager.Player2012.Ability(offset + 90, False, False, 0)
        lblHeadAcc.Text = DataManager.Player2012.Ability(offset + 91, False, False, 0)
        lblJump.Text = DataManager.Player2012.Ability(offset + 92, False, False, 0)
        lblBallControl.Text = DataManager.Player2012.Ability(offset + 94, False, False, 0)
        lblTenacity.Text = DataManager.Player2012.Ability(offset + 96, False, False, 0)
        lblKeeperSkill.Text = DataManager.Player2012.Ability(offset + 97, False, False, 0)
        lblTeamWork.Text = DataManager.Player2012.Ability(offset + 93, False, False, 0)

        'Position
        GK_Pos.Visible = DataManager.Player2012.FavoritePostions(offset + 72, GK, False)
        ' The favourite-position calls reuse offsets already read for abilities, e.g. GK and
        ' Attack both at 72, and each returned value decides whether the matching _Pos marker is
        ' visible.
        CWP_Pos.Visible = DataManager.Player2012.FavoritePostions(offset + 73, CWP, False)
        CB_Pos.Visible = DataManager.Player2012.FavoritePostions(offset + 74, CB, False)
        LB_Pos.Visible = DataManager.Player2012.FavoritePostions(offset + 85, LB, False)
        RB_Pos.Visible = DataManager.Player2012.FavoritePostions(offset + 86, RB, False)
        DMF_Pos.Visible = DataManager.Player2012.FavoritePostions(offset + 76, DMF, False)
        CMF_Pos.Visible = DataManager.Player2012.FavoritePostions(offset + 78, CMF, False)
        LMF_Pos.Visible = DataManager.Player2012.FavoritePostions(offset + 87, LMF, False)
        RMF_Pos.Visible = DataManager.Player2012.FavoritePostions(offset + 88, RMF, False)
        AMF_Pos.Visible = DataManager.Player2012.FavoritePostions(offset + 80, AMF, False)
        LWF_Pos.Visible = DataManager.Player2012.FavoritePostions(offset + 90, LWF, False)
        RWF_Pos.Visible = DataManager.Player2012.FavoritePostions(offset + 92, RWF, False)
        SS_Pos.Visible = DataManager.Player2012.FavoritePostions(offset + 82, SS, False)
        CF_Pos.Visible = DataManager.Player2012.FavoritePostions(offset + 83, CF, False)
    End Function

End Class
