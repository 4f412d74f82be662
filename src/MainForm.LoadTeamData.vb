' Reads the team chosen in TeamList from the opened data file and shows it on the form. The 20
' names, short name, ID and index come from the team's record through RecordOffset. The ID is read
' directly with a BinaryReader. When TeamListSorted also has a selection, the method goes on to
' read the three kit blocks, the squad, and the lineup-based selectors for set pieces and
' strategy. PB.Value climbs in fixed steps as each stage finishes.
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both lists are handed to Load_TeamPlayers together with TeamLineUp, and this method reads
    ''' nothing from them directly.
    ''' </summary>
    Friend WithEvents TeamLineUp_NumBox As System.Windows.Forms.ListBox
    Friend WithEvents LineUp_IdList As System.Windows.Forms.ListBox

   ''' <summary>
   ''' Returns no value and only fills controls. Its final state depends on both TeamList and
   ''' TeamListSorted.
   ''' </summary>
   Private Function LoadTeamData()
        ' Any failing statement is skipped and the next one runs. A failed read therefore leaves
        ' that control with whatever it showed before instead of stopping the load.
        On Error Resume Next
        PB.Value = 0
        lblLoadingInfo.Visible = True
        Dim br As BinaryReader
        Dim RecordOffset As String
        ' Each team record is 1460 bytes long, and the records start at byte 4388288, indexed by
        ' TeamList's selection. For example, index 2 gives 2 * 1460 + 4388288 = 4391208.
        ' RecordOffset holds this offset as text, and adding a number to it further down converts
        ' it back to a number.
        RecordOffset = SearchManager.TeamOffset(TeamList.SelectedIndex)
        ' PB.Value starts at 0 and gains 2 per stage. It reaches 18 by the early exit below and 50
        ' when the whole method finishes.
        PB.Value = PB.Value + 2
        'load team ShortName
        DataManager.TeamInfo.ShortName(RecordOffset + 1440, txtShortName, False)
        PB.Value = PB.Value + 2
        Dim TeamNames(19) As String
        PB.Value = PB.Value + 2
        'load team Name
        For A As Integer = 0 To 19
            ' Name slots sit 72 bytes apart, so slot 3 starts at RecordOffset + 216. The 20 slots
            ' fill bytes 0 to 1439, which is why the short name starts at 1440 and the ID at 1444.
            TeamNames(A) = DataManager.TeamInfo.Name(RecordOffset + A * 72, TeamNames(A), False)
        Next
        PB.Value = PB.Value + 2
        ' Slots 0 to 17 map to the language boxes in this fixed order, and slots 18 and 19 go to
        ' UN_1 and UN_2.
        txtEnglish.Text = TeamNames(0)
        txtFrench.Text = TeamNames(1)
        txtGerman.Text = TeamNames(2)
        txtItalian.Text = TeamNames(3)
        txtSpanish.Text = TeamNames(4)
        txtJapanese.Text = TeamNames(5)
        txtKorean.Text = TeamNames(6)
        txtChinese.Text = TeamNames(7)
        txtEnUsa.Text = TeamNames(8)
        txtPolish.Text = TeamNames(9)
        txtPortoguse.Text = TeamNames(10)
        txtSpanMexico.Text = TeamNames(11)
        txtRussian.Text = TeamNames(12)
        txtGreek.Text = TeamNames(13)
        txtSwedish.Text = TeamNames(14)
        txtDutch.Text = TeamNames(15)
        txtPortugBrazil.Text = TeamNames(16)
        txtTurkish.Text = TeamNames(17)
        UN_1.Text = TeamNames(18)
        UN_2.Text = TeamNames(19)
        PB.Value = PB.Value + 2

        'load Team Data

        br = New BinaryReader(File.Open(Open.FileName, FileMode.Open))
        br.BaseStream.Seek(RecordOffset + 1444, SeekOrigin.Begin)
        ' ReadInt16 takes two little-endian bytes at offset 1444, and assigning it to Text stores
        ' it as a decimal string.
        txtTeamIdDecimal.Text = (br.ReadInt16)
        txtTeamIdHexCode.Text = Hex(txtTeamIdDecimal.Text)
        PB.Value = PB.Value + 2

        ' Hex drops leading zeros, so these branches pad the value to four digits and swap the
        ' byte pairs to show the bytes in file order. For example, 4660 gives "1234", then "3412";
        ' 291 gives "123", then "0123", then "2301".
        If Len(txtTeamIdHexCode.Text) = 4 Then
            txtTeamIdHexCode.Text = "" + Mid(txtTeamIdHexCode.Text, 3, 2) + "" + Mid(txtTeamIdHexCode.Text, 1, 2) + ""
        Else
            If Len(txtTeamIdHexCode.Text) = 3 Then
                txtTeamIdHexCode.Text = "0" + txtTeamIdHexCode.Text + ""
                txtTeamIdHexCode.Text = "" + Mid(txtTeamIdHexCode.Text, 3, 2) + "" + Mid(txtTeamIdHexCode.Text, 1, 2) + ""
            Else
                ' The one- and two-digit case has a zero high byte, which goes last. 171 gives
                ' "AB00", 10 gives "A00" and then "0A00", and 0 ends as "0000".
                txtTeamIdHexCode.Text = "" + txtTeamIdHexCode.Text + "00"
                If Len(txtTeamIdHexCode.Text) = 3 Then txtTeamIdHexCode.Text = "0" + txtTeamIdHexCode.Text
            End If
        End If
        PB.Value = PB.Value + 2
        'load team index
        RecordOffset = SearchManager.TeamOffset(TeamList.SelectedIndex)
        PB.Value = PB.Value + 2
        ' The index shown is TeamList's selection, not TeamListSorted's, which is what everything
        ' from here on uses.
        txtTeamIndex.Text = TeamList.SelectedIndex
        PB.Value = PB.Value + 2
        br.Close()
        ' A team outside the tree has no kit, squad or tactics block in this program: those are
        ' hidden and only its record is loaded.
        For Each Block As Control In {GroupBox16, KitTextureID, TabControl2, ListView_LineUp, btn_Lineup_Up, btn_Lineup_Down}
            Block.Visible = TeamListSorted.SelectedIndex > -1
        Next
        ' On this early exit the label is only hidden and keeps its text, unlike the normal end,
        ' which clears it first.
        If TeamListSorted.SelectedIndex < 0 Then
            lblLoadingInfo.Visible = False
            Exit Function
        End If
        'Load Team Kits Data

        DataManager.TeamInfo.Kit_ID(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 2, KitTextureID, False)
        DataManager.TeamInfo.KitInfo.KitStyle(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 104, GK_KitStyle_cmb, False)
        DataManager.TeamInfo.KitInfo.Model(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 102, GK_KitModel_Numer, False)
        ' The offsets are not in ascending order, for example +73, +94, +95, +75 here. When
        ' editing, keep each offset in its position relative to the controls listed after it.
        DataManager.TeamInfo.KitInfo.Name(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 73, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 94, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 95, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 75, GK_Name_OnOff, GK_NameY, GK_NameS, GK_NameC, False)
        DataManager.TeamInfo.KitInfo.NumberBack(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 86, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 87, GK_BackNumberY, GK_BackNumberS, False)
        DataManager.TeamInfo.KitInfo.NumberFront(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 77, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 89, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 88, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 90, GK_FrontNumber_OnOff, GK_FrontNumberX, GK_FrontNumberY, GK_FrontNumberS, False)
        DataManager.TeamInfo.KitInfo.ShortNum(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 78, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 92, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 91, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 93, GK_ShorNum_Side, GK_ShorNumX, GK_ShorNumY, GK_ShorNumS, False)
        PB.Value = PB.Value + 10

        ' These are the goalkeeper calls shifted by 102. Name's +73 becomes +175 and NumberBack's
        ' +86 becomes +188.
        DataManager.TeamInfo.KitInfo.KitStyle(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 206, PL1_KitStyle_cmb, False)
        DataManager.TeamInfo.KitInfo.Model(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 204, PL1_KitModel_Numer, False)
        DataManager.TeamInfo.KitInfo.Name(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 175, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 196, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 197, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 177, PL1_Name_OnOff, PL1_NameY, PL1_NameS, PL1_NameC, False)
        DataManager.TeamInfo.KitInfo.NumberBack(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 188, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 189, PL1_BackNumberY, PL1_BackNumberS, False)
        DataManager.TeamInfo.KitInfo.NumberFront(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 179, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 191, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 190, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 192, PL1_FrontNumber_OnOff, PL1_FrontNumberX, PL1_FrontNumberY, PL1_FrontNumberS, False)
        DataManager.TeamInfo.KitInfo.ShortNum(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 180, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 194, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 193, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 195, PL1_ShorNum_Side, PL1_ShorNumX, PL1_ShorNumY, PL1_ShorNumS, False)
        PB.Value = PB.Value + 10

        ' These are the first player block shifted by another 102, so for example Model moves from
        ' +204 to +306.
        DataManager.TeamInfo.KitInfo.KitStyle(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 308, PL2_KitStyle_cmb, False)
        DataManager.TeamInfo.KitInfo.Model(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 306, PL2_KitModel_Numer, False)
        DataManager.TeamInfo.KitInfo.Name(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 277, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 298, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 299, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 279, PL2_Name_OnOff, PL2_NameY, PL2_NameS, PL2_NameC, False)
        DataManager.TeamInfo.KitInfo.NumberBack(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 290, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 291, PL2_BackNumberY, PL2_BackNumberS, False)
        DataManager.TeamInfo.KitInfo.NumberFront(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 281, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 293, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 292, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 294, PL2_FrontNumber_OnOff, PL2_FrontNumberX, PL2_FrontNumberY, PL2_FrontNumberS, False)
        DataManager.TeamInfo.KitInfo.ShortNum(DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 282, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 296, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 295, DataManager.TeamInfo.GetTeamKitOffset(TeamListSorted.SelectedIndex) + 297, PL2_ShorNum_Side, PL2_ShorNumX, PL2_ShorNumY, PL2_ShorNumS, False)
        PB.Value = PB.Value + 10

        'Load Team Players

        DataManager.Team.Load_TeamPlayers(TeamListSorted.SelectedIndex, lst_PlayerID, lstPlayer_Temp, TeamLineUp, TeamLineUp_NumBox, LineUp_IdList, True)
        PB.Value = PB.Value + 2

        'Load Team FormationData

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

        ' Entries 0 to 10 of TeamLineUp are copied in the same order into every selector, so a
        ' given position means the same player in each box. If TeamLineUp has fewer entries, the
        ' failing adds are skipped under On Error Resume Next, and the boxes end up shorter.
        For A As Integer = 0 To 10
            CB_Over_Strategy.Items.Add(TeamLineUp.Items(A).ToString)
            LongFK.Items.Add(TeamLineUp.Items(A).ToString)
            ShortFK.Items.Add(TeamLineUp.Items(A).ToString)
            FK2.Items.Add(TeamLineUp.Items(A).ToString)
            LeftCK.Items.Add(TeamLineUp.Items(A).ToString)
            RightCK.Items.Add(TeamLineUp.Items(A).ToString)
            PKTaker.Items.Add(TeamLineUp.Items(A).ToString)
            PL_Join1.Items.Add(TeamLineUp.Items(A).ToString)
            PL_Join2.Items.Add(TeamLineUp.Items(A).ToString)
            PL_Join3.Items.Add(TeamLineUp.Items(A).ToString)
            Captian_Box.Items.Add(TeamLineUp.Items(A).ToString)
        Next

        ' These calls run only after the selectors are refilled, so they work on the current
        ' team's eleven entries rather than the previous team's.
        DataManager.Team.Formation_LineUP.Strategy(TeamListSorted.SelectedIndex, Team_Y_Strategy, Team_X_Strategy, Team_B_Strategy, Team_A_Strategy, CB_Over_Strategy, False)
        DataManager.Team.Formation_LineUP.SetPeice(TeamListSorted.SelectedIndex, LongFK, ShortFK, FK2, LeftCK, RightCK, PKTaker, Captian_Box, PL_Join1, PL_Join2, PL_Join3, False)
        TeamLineUp_Listview()

        ' The label is emptied before it is hidden, so the next load starts with no leftover text.
        lblLoadingInfo.Text = ""
        lblLoadingInfo.Visible = False
    End Function

End Class
