Imports System.IO
Imports OF_Manager_12.My.MyProject

Public Class PlayerTests

    ''' <summary>
    ''' Every player test starts from a freshly opened file, the sample unless Data is given, with
    ''' the Players tab selected.
    ''' </summary>
    Private Shared Function Opened(Optional ByVal Data() As Byte = Nothing) As OF_Manager_12.MainForm
        OptionFile.Load(OptionFile.Save(If(Data, OptionFile.Sample())))
        Forms.MainForm.TabControl1.SelectedTab = Forms.MainForm.TabPage1
        Return Forms.MainForm
    End Function

    ''' <summary>Opens the editor on player 7 by a double click in the player list, or on the
    ''' first player a search finds.</summary>
    Private Shared Function Editor(Optional ByVal Data() As Byte = Nothing, Optional ByVal Search As String = Nothing) As OF_Manager_12.PlayerInfo_Edit
        Dim F = Opened(Data)
        ' Row 7 is selected first; with a search, row 0 of the filtered list is chosen instead,
        ' and the double click opens the editor on whichever row is selected.
        F.PlayerList.SelectedIndex = 7
        If Search IsNot Nothing Then
            F.txtFindPlayer.Text = Search
            F.cmdSearch.PerformClick()
            F.PlayerList.SelectedIndex = 0
        End If
        Ui.DoubleClick(F.PlayerList)
        Ui.WaitFor(Function() Forms.PlayerInfo_Edit.Visible)
        Return Forms.PlayerInfo_Edit
    End Function

    <Fact>
    Public Sub SelectingAPlayerShowsHisFieldsOnThePlayersTab()
        Ui.Run(Sub()
                   Dim D = OptionFile.Sample()
                   D(OptionFile.PlayerField(3, 70)) = 3 * 32
                   Dim F = Opened(D)
                   F.PlayerList.SelectedIndex = 7
                   ' The ID shown is the stored 16-bit ID, i + 1, so row 7 gives 8.
                   Assert.Equal("8", F.PL_ID.Text)
                   Assert.Equal("Player 07", F.txtName.Text)
                   ' Byte 71 of player 7 is 57 = 3 × 16 + 2 × 4 + 1, which means position 3 (LB),
                   ' drop kick 2 and dribble 1; the save test writes back the same layout.
                   Assert.Equal("LB", F.lbl_Pos.Text)
                   Assert.Equal(F.PL_BootLists.Items(3).ToString, F.lblPL_Boot.Text)
                   ' Byte 174 is 32, and ages are stored seven higher, which gives 25; the save
                   ' test expects 37 for age 30.
                   Assert.Equal("25", F.lblPL_Age.Text)
                   Assert.Equal("No/No", F.lblPl_Slots.Text)
                   ' Byte 70 is 105 = 3 × 32 + 4 × 2 + 1, which means penalty 3, free kick 4 and
                   ' foot 1, shown as Left.
                   Assert.Equal("Left", F.lblPL_Foot.Text)
                   Assert.Equal("B", F.lblPL_Injury.Text)
                   Assert.Equal("Albania", F.txtNationality.Text)
                   ' Byte 72 is 208 = 128 + 80, so its low seven bits give attack 80. Its top bit
                   ' goes with GK being ticked, and the abilities test clears both together.
                   Assert.Equal("80", F.lblAttack.Text)
                   Assert.Equal("77", F.lblTeamWork.Text)
                   Assert.Equal("60", F.lblBallControl.Text)
                   Assert.True(F.GK.Checked)
                   Assert.True(F.GK_Pos.Visible)
                   Assert.False(F.CF.Checked)
                   F.PlayerList.SelectedIndex = 3
                   ' Player 3 has face 10, shown as that face entry's text 140, and no hair set.
                   Assert.Equal("140/No", F.lblPl_Slots.Text)
                   ' Penalty 3 with free kick 0: the byte is an exact multiple of 32.
                   Assert.Equal({0, 3}, {F.FreeKick.SelectedIndex, F.Penalty.SelectedIndex})
               End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickInASquadListOpensTheEditorOnThatPlayer()
        Ui.Run(Sub()
                   Dim F = Opened()
                   ' Entry 0 is expected to be the first tree team, Team 020, whose squad holds
                   ' players 0 to 13 in order, so row 1 is Player 01; the main form's player
                   ' fields follow the editor's player.
                   F.TabControl1.SelectedTab = F.TabPage2
                   F.TeamB_Box.SelectedIndex = 0
                   F.ListView_Team2.Items(1).Selected = True
                   Ui.DoubleClick(F.ListView_Team2)
                   Ui.WaitFor(Function() Forms.PlayerInfo_Edit.Visible)
                   Assert.Equal("Player 01", Forms.PlayerInfo_Edit.txtMainPLName.Text)
                   Assert.Equal("Player 01", F.txtName.Text)
                   Forms.PlayerInfo_Edit.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub UnnamedPlayersArePickedSortedAndUnsorted()
        Ui.Run(Sub()
                   Dim D = OptionFile.Sample()
                   ' Clearing the 46 name bytes leaves player 39 without a name, so he is listed
                   ' as <unnamed_ 0039> but keeps ID 40.
                   Array.Clear(D, OptionFile.Player(39) + 50, 46)
                   Dim F = Opened(D)
                   F.PlayerList.SelectedIndex = 39
                   Assert.Equal("40", F.PL_ID.Text)
                   Ui.DoubleClick(F.PlayerList)
                   Ui.WaitFor(Function() Forms.PlayerInfo_Edit.Visible)
                   ' The editor's index label shows the player's index, 39, not his ID.
                   Assert.Equal("39", F.lblIndexPL.Text)
                   Forms.PlayerInfo_Edit.Close()
                   F.btn_SortPL.Checked = True
                   ' Sorting moves the unnamed row; selecting it by its text must still give ID
                   ' 40, so sorting keeps each row tied to its player.
                   F.PlayerList.SelectedIndex = F.PlayerList.FindStringExact("<unnamed_ 0039>")
                   Assert.Equal("40", F.PL_ID.Text)
                   F.btn_SortPL.Checked = False
                   Assert.Equal("<unnamed_ 0039>", F.PlayerList.Items(39).ToString)
               End Sub)
    End Sub

    <Fact>
    Public Sub FindIdShowsTheIdOfANameAfterUnnamedPlayers()
        Ui.Run(Sub()
                   Dim D = OptionFile.Sample()
                   ' Player 100 gets a name while players 40 to 99 stay unnamed, so the named
                   ' entry comes after sixty unnamed ones.
                   OptionFile.PutText(D, OptionFile.Player(100) + 50, "Late Player")
                   Dim F = Opened(D)
                   Assert.True(F.Button3.Visible AndAlso F.TextBox1.Visible)
                   ' Applying a name style reloads the names; unnamed players are kept as numbers.
                   F.StylePlayerNameFunc.SelectedIndex = 0
                   Ui.Click(F.cmdApplyPlayerNameFunc)
                   F.TextBox1.Text = "Late Player"
                   Dim Reply As New Answer(DialogResult.OK)
                   F.Button3.PerformClick()
                   ' The message answered with OK must show 101, which is player 100's ID (100 +
                   ' 1).
                   Assert.Equal("101", Reply.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchSortAndTeamFilterChangeThePlayerList()
        Ui.Run(Sub()
                   Dim F = Opened()
                   ' Lower-case search text still finds Player 05, so the search ignores case.
                   F.txtFindPlayer.Text = "player 05"
                   F.cmdSearch.PerformClick()
                   Assert.Equal({"Player 05"}, F.PlayerList.Items.Cast(Of Object).Select(Function(x) x.ToString))
                   F.PlayerList.SelectedIndex = 0
                   Ui.DoubleClick(F.PlayerList)
                   Ui.WaitFor(Function() Forms.PlayerInfo_Edit.Visible)
                   Assert.Equal("Player 05", Forms.PlayerInfo_Edit.txtMainPLName.Text)
                   Forms.PlayerInfo_Edit.Close()

                   ' Sorting and then unsorting must rebuild the full list of 8011 rows, not just
                   ' the one-row search result.
                   F.btn_SortPL.Checked = True
                   F.btn_SortPL.Checked = False
                   Assert.Equal(8011, F.PlayerList.Items.Count)
                   F.btn_SortPL.Checked = True
                   Dim Names = F.lstPlayer_Temp.Items.Cast(Of Object).Select(Function(x) x.ToString).ToList()
                   ' The sorted list starts with the first name in culture order among all names
                   ' in lstPlayer_Temp, which keeps every row in file order.
                   Assert.Equal(Names.OrderBy(Function(x) x, StringComparer.CurrentCulture).First(), F.PlayerList.Items(0).ToString)
                   F.btn_SortPL.Checked = False
                   Assert.Equal("Player 00", F.PlayerList.Items(0).ToString)
                   Assert.Equal(8011, F.PlayerList.Items.Count)

                   ' This entry gives 14 rows, the size of Team 020's squad in the sample, in
                   ' squad order, so row 2 is player 2 with ID 3.
                   F.GeneralTeam_Box.SelectedIndex = 1
                   Assert.Equal(14, F.PlayerList.Items.Count)
                   Assert.Equal("Player 13", F.PlayerList.Items(13).ToString)
                   F.PlayerList.SelectedIndex = 2
                   Assert.Equal("3", F.PL_ID.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EditorOpensOnThePlayerWithEveryFieldAndCancelWritesNothing()
        Ui.Run(Sub()
                   Dim E = Editor()
                   ' Player_Edit_Run on the main form reads Yes while the editor is open and No
                   ' once it has closed.
                   Assert.Equal("Yes", Forms.MainForm.Player_Edit_Run.Text)
                   Assert.Equal("Player 07", E.txtMainPLName.Text)
                   Assert.Equal("SEVEN", E.txtPlShirtName.Text)
                   ' Weight is stored in field 114 as (w + 1) × 128: 76 × 128 gives 75, and the
                   ' save test expects 83 × 128 for 82.
                   Assert.Equal(180, E.HeightI.Value)
                   Assert.Equal(75, E.WeightI.Value)
                   Assert.Equal({1, 4, 3}, {E.StrongerFootCmb.SelectedIndex, E.FreeKick.SelectedIndex, E.Penalty.SelectedIndex})
                   Assert.Equal("B", E.InjuryI.Text)
                   Assert.Equal({3, 1, 2}, {E.lst_RegisterPos.SelectedIndex, E.Dribble.SelectedIndex, E.Dropkick.SelectedIndex})
                   Assert.Equal(5, E.Spacing.Value)
                   Assert.Equal("Albania", E.Nationality.Text)
                   Assert.Equal("Commentary 03", E.Commentry.Text)
                   Assert.Equal(25, E.PL_Age.Value)
                   Assert.Equal(3, E.PL_Boot_bx.SelectedIndex)
                   Assert.NotNull(E.img_Boot.Image)
                   Assert.Equal(80, E.Attack.Value)
                   Assert.Equal(77, E.TeamWork.Value)
                   Assert.Equal({1, 1}, {CInt(E.WeakFootAccuracy.Value), CInt(E.Form.Value)})
                   Assert.True(E.GK.Checked)

                   ' Cancel must leave the working copy byte for byte as it was and keep the old
                   ' name in the list.
                   Dim Before = OptionFile.WorkingCopy()
                   E.txtMainPLName.Text = "Not Saved"
                   E.cmdCancel.PerformClick()
                   Assert.Equal(Before, OptionFile.WorkingCopy())
                   Assert.Equal("No", Forms.MainForm.Player_Edit_Run.Text)
                   Assert.Equal("Player 07", Forms.MainForm.PlayerList.Items(7).ToString)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheGeneralFieldsBack()
        Ui.Run(Sub()
                   Dim E = Editor()
                   E.txtMainPLName.Text = "Edited Player"
                   E.txtPlShirtName.Text = "EDITED"
                   E.HeightI.Value = 185
                   E.WeightI.Value = 82
                   E.StrongerFootCmb.SelectedIndex = 0
                   E.FreeKick.SelectedIndex = 7
                   E.Penalty.SelectedIndex = 5
                   E.InjuryI.SelectedIndex = 0
                   E.lst_RegisterPos.SelectedIndex = 12
                   E.Dribble.SelectedIndex = 3
                   E.Dropkick.SelectedIndex = 1
                   E.Spacing.Value = 7
                   E.Nationality.SelectedIndex = 5
                   E.Commentry.SelectedIndex = 4
                   E.PL_Age.Value = 30
                   E.Face_ID_bx.SelectedIndex = 5
                   E.Hair_ID_bx.SelectedIndex = 6
                   E.PL_Boot_bx.SelectedIndex = 9
                   E.Growth_bx.SelectedIndex = 12
                   E.cmd_SavePLChange.PerformClick()

                   Dim D = OptionFile.WorkingCopy()
                   Dim At = Function(k As Integer) D(OptionFile.PlayerField(7, k))
                   ' Names are padded with NULs, so the trailing zeros are trimmed before
                   ' comparing.
                   Assert.Equal("Edited Player", Text.Encoding.UTF8.GetString(D, OptionFile.PlayerField(7, 0), 25).TrimEnd(ChrW(0)))
                   Assert.Equal("EDITED", Text.Encoding.UTF8.GetString(D, OptionFile.PlayerField(7, 46), 15).TrimEnd(ChrW(0)))
                   ' Age 30 is stored as 37, seven higher.
                   Assert.Equal(37, At(174))
                   Assert.Equal(83 * 128, BitConverter.ToUInt16(D, OptionFile.PlayerField(7, 114)))
                   ' Penalty 5, free kick 7 and foot 0 are packed as penalty × 32 + free kick × 2
                   ' + foot = 174.
                   Assert.Equal(5 * 32 + 7 * 2 + 0, At(70))
                   Assert.Equal(128 + 5, At(98))
                   ' Position 12 (SS), drop kick 1 and dribble 3 are packed as position × 16 +
                   ' drop kick × 4 + dribble = 199.
                   Assert.Equal(12 * 16 + 1 * 4 + 3, At(71))
                   Assert.Equal(6, At(66))
                   Assert.Equal(1166, BitConverter.ToUInt16(D, OptionFile.PlayerField(7, 166)))
                   Assert.Equal(5, BitConverter.ToUInt16(D, OptionFile.PlayerField(7, 62)))
                   Assert.Equal(30 + 32 - 15, At(168))
                   Assert.Equal(&H5A, At(169))
                   ' The stored face and hair IDs equal the combo indexes chosen, 5 and 6.
                   Assert.Equal(5, BitConverter.ToInt16(D, OptionFile.PlayerField(7, 120)))
                   Assert.Equal(64, At(117))
                   Assert.Equal(6, BitConverter.ToInt16(D, OptionFile.PlayerField(7, 118)))
                   Assert.Equal(36, At(155))
                   Assert.Equal(12, At(104))
                   Assert.Equal("Edited Player", Forms.MainForm.PlayerList.Items(7).ToString)

                   ' Reselecting the row shows the saved values on the Players tab: foot 0 reads
                   ' Right and position 12 reads SS.
                   Forms.MainForm.PlayerList.SelectedIndex = 7
                   Assert.Equal({"Right", "SS"}, {Forms.MainForm.lblPL_Foot.Text, Forms.MainForm.lbl_Pos.Text})
                   Assert.Equal({7, 5}, {Forms.MainForm.FreeKick.SelectedIndex, Forms.MainForm.Penalty.SelectedIndex})
                   Assert.Equal("A", Forms.MainForm.lblPL_Injury.Text)
                   Assert.Equal("30", Forms.MainForm.lblPL_Age.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RenamingAPlayerFoundBySearchKeepsRowAndPlayerTogether()
        Ui.Run(Sub()
                   ' The search leaves Player 05 alone in row 0 while lstPlayer_Temp keeps file
                   ' order; the rename must reach row 0 and temp row 5 and still map row 0 to ID
                   ' 6.
                   Dim E = Editor(Search:="player 05")
                   E.txtMainPLName.Text = "Renamed"
                   E.cmd_SavePLChange.PerformClick()
                   Dim F = Forms.MainForm
                   Assert.Equal("Renamed", F.PlayerList.Items(0).ToString)
                   Assert.Equal("Renamed", F.lstPlayer_Temp.Items(5).ToString)
                   Assert.Equal("Player 00", F.lstPlayer_Temp.Items(0).ToString)
                   F.PlayerList.SelectedIndex = 0
                   Assert.Equal("6", F.PL_ID.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SavingAnUnchangedPlayerKeepsHisPositionDropKickDribbleByte()
        Ui.Run(Sub()
                   Dim D = OptionFile.Sample()
                   ' 48 = 3 × 16 + 0 + 0, which means position 3 with drop kick and dribble both
                   ' 0; saving without edits must write this byte back unchanged.
                   D(OptionFile.PlayerField(7, 71)) = 48
                   Dim E = Editor(D)
                   E.cmd_SavePLChange.PerformClick()
                   Assert.Equal(48, OptionFile.WorkingCopy()(OptionFile.PlayerField(7, 71)))
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesAbilitiesPositionsSkillsAndStylesBack()
        Ui.Run(Sub()
                   Dim Data = OptionFile.Sample()
                   ' A set top bit on byte 89 shows as S01 ticked, and unticking S01 must leave 60
                   ' with that bit cleared.
                   Data(OptionFile.PlayerField(7, 89)) = 128 + 60
                   Dim E = Editor(Data)
                   Assert.True(E.S01.Checked)
                   E.S01.Checked = False
                   E.GK.Checked = False
                   E.CF.Checked = True
                   E.Attack.Value = 85
                   E.TeamWork.Value = 90
                   E.ShortPassSpeed.Value = 70
                   E.WeakFootAccuracy.Value = 4
                   E.Form.Value = 6
                   E.S05.Checked = True
                   E.S13.Checked = True
                   E.Celeb2.SelectedIndex = 9
                   E.P02.Checked = True
                   E.cmd_SavePLChange.PerformClick()

                   Dim D = OptionFile.WorkingCopy()
                   Dim At = Function(k As Integer) D(OptionFile.PlayerField(7, k))
                   ' Attack 85 replaces 208 with the top bit gone, matching GK being unticked;
                   ' byte 83 is expected to gain the top bit with CF ticked, giving 128 + 70.
                   Assert.Equal(85, At(72))
                   Assert.Equal(128 + 70, At(83))
                   Assert.Equal(90, At(93))
                   Assert.Equal(60, At(89))
                   Assert.Equal(3 * 8 + 5, At(99))
                   Assert.Equal(1, At(100))
                   Assert.Equal(128 + 9, At(102))
                   Assert.Equal(1, At(108))
               End Sub)
    End Sub

    <Fact>
    Public Sub ExportedPlayerImportsBackToTheSameValues()
        Ui.Run(Sub()
                   Dim E = Editor()
                   E.txtPlShirtName.Text = "SEVENTH"
                   E.WeightI.Value = 105
                   E.StrongerFootCmb.SelectedIndex = 1
                   E.Face_ID_bx.SelectedIndex = 1234
                   E.S07.Checked = True
                   ' ExportItem builds the export text from the editor's current values, and the
                   ' file that the export button writes must hold exactly that text.
                   Dim Exported = OF_Manager_12.PlayerInfo_Edit.Import_Export.ExportItem()
                   Dim Target = OptionFile.NewPath("player.om")
                   Dim Reply As New Answer(DialogResult.OK, Target)
                   E.cmd_ExportPLSetting.PerformClick()
                   Assert.Equal(Exported, File.ReadAllText(Target))

                   ' Every exported field, the name included, is changed here so that the import
                   ' has something to restore.
                   E.txtMainPLName.Text = "Someone Else"
                   E.txtPlShirtName.Text = "X"
                   E.WeightI.Value = 60
                   E.StrongerFootCmb.SelectedIndex = 0
                   E.Face_ID_bx.SelectedIndex = 0
                   E.S07.Checked = False
                   E.Attack.Value = 12
                   Reply = New Answer(DialogResult.OK, Target)
                   E.cmd_ImportPLSetting.PerformClick()
                   ' Held here: once it has closed, naming the default instance would make a new
                   ' preloader whose timer imports again.
                   Dim Preloader = Forms.PreloaderPlayer_LoadItem
                   ' The Yes answers the question that the import raises; the wait ends once it
                   ' has been used and the preloader has hidden.
                   Reply = New Answer(DialogResult.Yes)
                   Ui.WaitFor(Function() Reply.Text IsNot Nothing AndAlso Not Preloader.Visible)
                   ' After the import, the export text matches the one taken before the edits, so
                   ' every field came back, the name and the foot included.
                   Assert.Equal(Exported, OF_Manager_12.PlayerInfo_Edit.Import_Export.ExportItem())
                   Assert.Equal("Player 07", E.txtMainPLName.Text)
                   Assert.Equal("Left", E.StrongerFootCmb.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub FaceHairRefreshAfterASearchTagsTheListsAndMoreShowsThem()
        Ui.Run(Sub()
                   Dim E = Editor(Search:="player 07")
                   ' Refreshing tags face and hair entries with their users, as the Turbo load
                   ' does: face 10 with Player 03 and hair 20 with Player 04.
                   E.Refresh_Face_HairBox.PerformClick()
                   Assert.Equal("140[Player 03]", E.Face_ID_bx.Items(10).ToString)
                   Assert.Equal("3925[Player 04]", E.Hair_ID_bx.Items(20).ToString)
                   ' Loader1 must be hidden again by the time the refresh returns.
                   Assert.False(Forms.Loader1.Visible)
                   E.Button1.PerformClick()
                   ' The FACE_HAIR window has one row per face entry, 1701 in all, with the hair
                   ' entry in the second column.
                   Assert.Equal(1701, Forms.FACE_HAIR.ListView1.Items.Count)
                   Assert.Equal("140[Player 03]", Forms.FACE_HAIR.ListView1.Items(10).Text)
                   Assert.Equal("3925[Player 04]", Forms.FACE_HAIR.ListView1.Items(20).SubItems(1).Text)
                   Forms.FACE_HAIR.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PsdSearchOpensTheBrowserAndPastedStatsFillTheEditor()
        Ui.Run(Sub()
                   Dim E = Editor()
                   E.btn_SearchPSD.PerformClick()
                   ' The search address carries the player's name as typed, with the space left
                   ' unescaped.
                   Assert.Equal("http://pesstatsdatabase.com/PSD/Search.php?q=player 07&Submit=Search", Forms.Browser.Browser1.Url.OriginalString)
                   Forms.Browser.Close()
                   E.btn_LoadFromPSD.PerformClick()
                   ' The form is held here, before the editor closes, so the check at the end sees
                   ' this instance rather than a new default one.
                   Dim Stats = Forms.LoadPSD
                   Assert.True(Stats.Visible)
                   ' A space before the colon is accepted, as in Top Speed : 88.
                   Forms.LoadPSD.txtStats.Text = "Attack: 91" & vbCrLf & "Top Speed : 88" & vbCrLf & "Header Accuracy: 70" & vbCrLf & "Stamina: 120"
                   Forms.LoadPSD.btn_Load.PerformClick()
                   ' Stamina stays at 60 even though 120 was pasted.
                   Assert.Equal({91, 88, 70, 60}, {CInt(E.Attack.Value), CInt(E.TopSpeed.Value), CInt(E.HeaderAccuracy.Value), CInt(E.Stamina.Value)})
                   E.Close()
                   ' Closing the editor must dispose the stats window that it opened.
                   Assert.True(Stats.IsDisposed)
               End Sub)
    End Sub

End Class
