Imports System.IO
Imports OF_Manager_12.My.MyProject

Public Class TeamTests

    ''' <summary>
    ''' Loads the file saved from Data, or from the sample if Data is omitted, and switches to
    ''' TabPage3 so that the team editor is active. A test that patches the sample bytes passes them
    ''' in here.
    ''' </summary>
    Private Shared Function Opened(Optional ByVal Data() As Byte = Nothing) As OF_Manager_12.MainForm
        OptionFile.Load(OptionFile.Save(If(Data, OptionFile.Sample())))
        Forms.MainForm.TabControl1.SelectedTab = Forms.MainForm.TabPage3
        Return Forms.MainForm
    End Function

    ''' <summary>Waits until the team editor shows the team (its load runs on a worker).</summary>
    Private Shared Sub Shows(ByVal Name As String)
        ' A matching English name alone is not enough, because the worker may still be filling
        ' other controls. The wait also needs TeamLoad to be idle before any assert reads the
        ' form.
        Ui.WaitFor(Function() Forms.MainForm.txtEnglish.Text = Name AndAlso Not Forms.MainForm.TeamLoad.IsBusy)
    End Sub

    ''' <summary>Opens the file and selects Team 020, the first team of the tree, for editing.</summary>
    Private Shared Function Team020() As OF_Manager_12.MainForm
        Dim F = Opened()
        ' The first child of the first root node is Team 020. Its kit, squad and tactics blocks
        ' are index 0, which is why later asserts read Kit(0), Tactics(0) and Squad(0).
        F.TeamTreeView.SelectedNode = F.TeamTreeView.Nodes(0).Nodes(0)
        Shows("Team 020")
        Return F
    End Function

    Private Shared Function Squad(ByVal p As Integer) As Integer()
        Dim D = OptionFile.WorkingCopy()
        ' Squad p holds up to 32 Int32 player IDs, starting 4 bytes past the squad's offset.
        ' Reading stops at the first zero, so only filled slots are returned. With 14 players the
        ' result is 1 to 14.
        Return Enumerable.Range(0, 32).Select(Function(i) BitConverter.ToInt32(D, OptionFile.Squad(p) + 4 + 4 * i)).TakeWhile(Function(x) x <> 0).ToArray()
    End Function

    ''' <summary>Applies a French name to the team shown (team t) and checks that only its record changed.</summary>
    Private Shared Sub AppliesOnlyItsRecord(ByVal F As OF_Manager_12.MainForm, ByVal t As Integer)
        ' This snapshot is taken before the change so that every byte of the file can be compared
        ' afterwards.
        Dim Before = OptionFile.WorkingCopy()
        F.txtFrench.Text = "Dehors"
        F.cmdApplyTeam.PerformClick()
        Shows("Team " & t.ToString("000"))
        Dim D = OptionFile.WorkingCopy()
        ' "Dehors" is six ASCII bytes, so reading six bytes from byte 72 of team t's record gives
        ' the name back exactly.
        Assert.Equal("Dehors", Text.Encoding.UTF8.GetString(D, OptionFile.Team(t) + 72, 6))
        ' Every byte index that differs must fall within team t's 1460-byte record (Team(t) to
        ' Team(t)+1459). Any write to a kit, squad or tactics block would fail here.
        Assert.All(Enumerable.Range(0, D.Length).Where(Function(k) D(k) <> Before(k)), Sub(k) Assert.InRange(k, OptionFile.Team(t), OptionFile.Team(t) + 1459))
    End Sub

    <Fact>
    Public Sub SelectingATeamLoadsNamesIdKitsSquadAndTactics()
        Ui.Run(Sub()
                   Dim F = Team020()
                   Assert.Equal({"Team 020 L1", "Team 020 L8", "Team 020 L19"}, {F.txtFrench.Text, F.txtEnUsa.Text, F.UN_2.Text})
                   ' The hex text is the ID's two bytes in little-endian order: 120 is 0x0078,
                   ' which is stored as 78 00 and shown as "7800".
                   Assert.Equal({"T20", "120", "7800", "20"}, {F.txtShortName.Text, F.txtTeamIdDecimal.Text, F.txtTeamIdHexCode.Text, F.txtTeamIndex.Text})
                   Assert.Equal(6, F.KitTextureID.SelectedIndex)
                   Assert.Equal({3, 4, 2}, {F.GK_KitStyle_cmb.SelectedIndex, F.PL1_KitStyle_cmb.SelectedIndex, F.PL2_ShorNum_Side.SelectedIndex})
                   Assert.Equal({7, 20}, {CInt(F.GK_KitModel_Numer.Value), CInt(F.GK_NameY.Value)})
                   Assert.True(F.GK_Name_OnOff.Checked)
                   ' The line-up has one row per filled squad slot, which is 14 for Team 020.
                   Assert.Equal(14, F.ListView_LineUp.Items.Count)
                   Assert.Equal("Player 05", F.ListView_LineUp.Items(5).SubItems(1).Text)
                   Assert.Equal({3, 4, 2, 1, 5}, {F.Team_Y_Strategy.SelectedIndex, F.Team_X_Strategy.SelectedIndex, F.Team_A_Strategy.SelectedIndex, F.Team_B_Strategy.SelectedIndex, F.CB_Over_Strategy.SelectedIndex})
                   Assert.Equal({1, 6, 10, 8}, {F.LongFK.SelectedIndex, F.PKTaker.SelectedIndex, F.Captian_Box.SelectedIndex, F.PL_Join3.SelectedIndex})
               End Sub)
    End Sub

    <Fact>
    Public Sub ApplySavesTheTeamAndASecondApplySavesItAgain()
        Ui.Run(Sub()
                   Dim F = Team020()
                   ' The first 320 bytes are kept so that each Apply can be checked for leaving
                   ' the file's head untouched.
                   Dim Head = OptionFile.WorkingCopy().Take(320).ToArray()
                   ' Two rounds are run because the second Apply must save the new values again,
                   ' not only the first.
                   For Round = 1 To 2
                       F.txtFrench.Text = "Equipe " & Round
                       F.txtShortName.Text = "E" & Round
                       F.GK_KitModel_Numer.Value = 40 + Round
                       F.Team_Y_Strategy.SelectedIndex = Round
                       F.cmdApplyTeam.PerformClick()
                       Shows("Team 020")
                       Dim D = OptionFile.WorkingCopy()
                       ' The French name field is 23 bytes padded with zero bytes, which are
                       ' trimmed before comparing.
                       Assert.Equal("Equipe " & Round, Text.Encoding.UTF8.GetString(D, OptionFile.Team(20) + 72, 23).TrimEnd(ChrW(0)))
                       ' The short name lives at byte 1440 of the team record. Byte 102 of the kit
                       ' block holds the keeper kit model number, and byte 1608 of the tactics
                       ' block holds the Y strategy.
                       Assert.Equal("E" & Round, Text.Encoding.UTF8.GetString(D, OptionFile.Team(20) + 1440, 2))
                       Assert.Equal(40 + Round, D(OptionFile.Kit(0) + 102))
                       Assert.Equal(Round, D(OptionFile.Tactics(0) + 1608))
                       ' Apply must leave the squad as it was, still players 1 to 14 in order.
                       Assert.Equal(Enumerable.Range(1, 14).ToArray(), Squad(0))
                       Assert.Equal(Head, D.Take(320).ToArray())
                       ' Saving must not move the sorted-list selection away from Team 020.
                       Assert.Equal(0, F.TeamListSorted.SelectedIndex)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub TeamSearchAndTheTeamPickerSelectTheTeamWithItsOwnKits()
        Ui.Run(Sub()
                   Dim F = Team020()
                   ' The search is given lower-case text, and the direct search still finds Team
                   ' 021.
                   F.txtTeamFind.Text = "team 021"
                   F.Chk_DirectTeamSearch.Checked = True
                   F.cmdSearchTeam.PerformClick()
                   Shows("Team 021")
                   Assert.Equal(12, F.TeamListSorted.SelectedIndex)
                   ' Team 021 shows its own keeper kit model, 9, not the 7 of Team 020.
                   Assert.Equal(9, F.GK_KitModel_Numer.Value)
                   F.cmdApplyTeam.PerformClick()
                   Shows("Team 021")
                   ' Applying Team 021 must not write into Team 020's kit block, so Kit(0) still
                   ' holds 7.
                   Assert.Equal(7, OptionFile.WorkingCopy()(OptionFile.Kit(0) + 102))

                   ' Index 20 of ComboBox2 is Team 020, which brings back its entry in the sorted
                   ' list and its kit values.
                   F.ComboBox2.SelectedIndex = 20
                   Shows("Team 020")
                   Assert.Equal(0, F.TeamListSorted.SelectedIndex)
                   Assert.Equal(7, F.GK_KitModel_Numer.Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub TeamListPickUsesTheTeamsOwnBlocksAndATeamOutsideTheTreeOnlyItsRecord()
        Ui.Run(Sub()
                   Dim F = Team020()
                   F.TeamList.SelectedIndex = 21
                   Shows("Team 021")
                   Assert.Equal(9, F.GK_KitModel_Numer.Value)
                   ' Team 021's own squad is loaded. Its first row is a player whose name is shown
                   ' in the "<unnamed_ ...>" form.
                   Assert.Equal("<unnamed_ 0040>", F.ListView_LineUp.Items(0).SubItems(1).Text)

                   ' Team 049 is not in the tree.
                   F.TeamList.SelectedIndex = 49
                   Shows("Team 049")
                   ' A team outside the tree has no line-up to show, so only its own team record
                   ' is edited and saved.
                   Assert.False(F.ListView_LineUp.Visible)
                   AppliesOnlyItsRecord(F, 49)
               End Sub)
    End Sub

    <Fact>
    Public Sub TeamPickerAndSearchShowATeamOutsideTheTree()
        Ui.Run(Sub()
                   Dim F = Team020()
                   F.ComboBox2.SelectedIndex = 49
                   Shows("Team 049")
                   ' Team 049 is shown with ID 149. It has no entry in the sorted list, so that
                   ' list's index is -1.
                   Assert.Equal({"149", "-1"}, {F.txtTeamIdDecimal.Text, F.TeamListSorted.SelectedIndex.ToString})

                   F.txtTeamFind.Text = "Team 056"
                   F.Chk_DirectTeamSearch.Checked = True
                   F.cmdSearchTeam.PerformClick()
                   Shows("Team 056")
                   ' With direct search off, the partial text "team 04" brings the editor to Team
                   ' 049, even though Team 056 is shown at that moment.
                   F.txtTeamFind.Text = "team 04"
                   F.Chk_DirectTeamSearch.Checked = False
                   F.cmdSearchTeam.PerformClick()
                   Shows("Team 049")
                   AppliesOnlyItsRecord(F, 49)
               End Sub)
    End Sub

    <Fact>
    Public Sub LineUpReorderKeepsTheTeamsTactics()
        Ui.Run(Sub()
                   Dim F = Team020()
                   F.ListView_LineUp.Items(1).Selected = True
                   ' Moving row 1 up swaps the first two players. The LongFK list follows the new
                   ' order, and the tactics choices keep their selections.
                   F.btn_Lineup_Up.PerformClick()
                   Assert.Equal("Player 01", F.ListView_LineUp.Items(0).SubItems(1).Text)
                   Assert.Equal("Player 00", F.LongFK.Items(1).ToString)
                   Assert.Equal({3, 10}, {F.Team_Y_Strategy.SelectedIndex, F.Captian_Box.SelectedIndex})
                   ' Moving the same row down restores the original order.
                   F.btn_Lineup_Down.PerformClick()
                   Assert.Equal("Player 00", F.ListView_LineUp.Items(0).SubItems(1).Text)
                   Assert.Equal({3, 10}, {F.Team_Y_Strategy.SelectedIndex, F.Captian_Box.SelectedIndex})
               End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickOnALineUpRowPastTheTransferTeamsSizeOpensThePlayer()
        Ui.Run(Sub()
                   Dim F = Team020()
                   ' Team A on the transfer tab is set to another team, yet double-clicking row 13
                   ' of the line-up must still open that row's player.
                   F.TeamA_Box.SelectedIndex = 1
                   F.ListView_LineUp.Items(13).Selected = True
                   Ui.DoubleClick(F.ListView_LineUp)
                   Ui.WaitFor(Function() Forms.PlayerInfo_Edit.Visible)
                   Assert.Equal("Player 13", Forms.PlayerInfo_Edit.txtMainPLName.Text)
                   Forms.PlayerInfo_Edit.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub KitTextureNoAndHighIndicesAreSavedInSixteenBits()
        Ui.Run(Sub()
                   Dim F = Team020()
                   ' Index 0 is stored as -1 and index 300 as 299, so the saved value is the index
                   ' minus one. Because 299 does not fit in a byte, it is read back as an Int16 at
                   ' byte 2 of the kit block.
                   F.KitTextureID.SelectedIndex = 0
                   F.cmdApplyTeam.PerformClick()
                   Shows("Team 020")
                   Assert.Equal(-1, BitConverter.ToInt16(OptionFile.WorkingCopy(), OptionFile.Kit(0) + 2))
                   Assert.Equal(0, F.KitTextureID.SelectedIndex)
                   F.KitTextureID.SelectedIndex = 300
                   F.cmdApplyTeam.PerformClick()
                   Shows("Team 020")
                   Assert.Equal(299, BitConverter.ToInt16(OptionFile.WorkingCopy(), OptionFile.Kit(0) + 2))
                   Assert.Equal(300, F.KitTextureID.SelectedIndex)
                   ' Each row of the kit ID list carries four subitems.
                   Assert.Equal(4, F.KitIDList.Items(0).SubItems.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub TransferMenusMoveCopyRemoveAndRefreshRosters()
        Ui.Run(Sub()
                   Dim F = Opened()
                   F.TabControl1.SelectedTab = F.TabPage2
                   ' Team A at index 0 is squad 0 with 14 players. Team B at index 1 is squad 1,
                   ' which holds players 21 to 32 and whose first row has shirt number 30.
                   F.TeamA_Box.SelectedIndex = 0
                   F.TeamB_Box.SelectedIndex = 1
                   Assert.Equal(14, F.ListView_Team1.Items.Count)
                   Assert.Equal({"30", "Player 20"}, {F.ListView_Team2.Items(0).Text, F.ListView_Team2.Items(0).SubItems(1).Text})

                   F.ListView_Team1.Items(2).Selected = True
                   ' Adding copies row 2 (player 3) onto the end of squad 1 and leaves squad 0
                   ' unchanged.
                   F.AddTo2nd_Menu.PerformClick()
                   Assert.Equal(Enumerable.Range(21, 12).Concat({3}).ToArray(), Squad(1))
                   Assert.Equal(14, Squad(0).Length)

                   F.ListView_Team1.Items(3).Selected = True
                   ' Transferring row 3 (player 4) removes it from squad 0, so the squad closes up
                   ' as 1, 2, 3, 5, and appends the player to squad 1.
                   F.TransferTo2nd_Menu.PerformClick()
                   Assert.Equal({1, 2, 3, 5}, Squad(0).Take(4).ToArray())
                   Assert.Equal(4, Squad(1).Last())
                   Assert.Equal(13, F.ListView_Team1.Items.Count)

                   F.ListView_Team2.Items(0).Selected = True
                   ' Player 21 moves to the end of squad 0, and its new row keeps the shirt number
                   ' 30 and the name it showed in squad 1.
                   F.TransferTo1st_Menu.PerformClick()
                   Assert.Equal(21, Squad(0).Last())
                   Assert.Equal(22, Squad(1).First())
                   Assert.Equal({"30", "Player 20"}, {F.ListView_Team1.Items(13).Text, F.ListView_Team1.Items(13).SubItems(1).Text})

                   F.ListView_Team1.Items(0).Selected = True
                   F.Remove_PL_FromTeam1.PerformClick()
                   Assert.Equal(2, Squad(0).First())

                   F.ListView_Team2.Items(0).Selected = True
                   F.RemovePL_2_FromTeam2.PerformClick()
                   Assert.Equal(23, Squad(1).First())

                   ' Clearing the lists and then refreshing rebuilds the rows from the working
                   ' copy, so the counts match the squads.
                   F.ListTeam1.Items.Clear()
                   F.Refresh1.PerformClick()
                   Assert.Equal(13, F.ListView_Team1.Items.Count)
                   F.ListTeam2.Items.Clear()
                   F.Refresh2.PerformClick()
                   Assert.Equal(Squad(1).Length, F.ListView_Team2.Items.Count)

                   ' This empties squad 1 completely, as Squad reads no nonzero IDs.
                   F.RemoveAllPlayers_FromTeam2.PerformClick()
                   Assert.Empty(Squad(1))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheLastPlayerOfASquadCanBeRemovedOrTransferredOut()
        Ui.Run(Sub()
                   Dim F = Opened()
                   F.TabControl1.SelectedTab = F.TabPage2
                   F.TeamA_Box.SelectedIndex = 0
                   F.TeamB_Box.SelectedIndex = 1
                   ' Squad 1 is emptied first, so every step below acts on a squad with exactly
                   ' one player.
                   F.RemoveAllPlayers_FromTeam2.PerformClick()
                   F.ListView_Team1.Items(0).Selected = True
                   F.AddTo2nd_Menu.PerformClick()
                   F.ListView_Team2.Items(0).Selected = True
                   F.RemovePL_2_FromTeam2.PerformClick()
                   Assert.Empty(Squad(1))

                   F.ListView_Team1.Items(0).Selected = True
                   F.AddTo2nd_Menu.PerformClick()
                   F.RemoveAllPlayers_FromTeam1.PerformClick()
                   F.ListView_Team2.Items(0).Selected = True
                   ' Transferring out a squad's only player must leave that squad empty.
                   F.TransferTo1st_Menu.PerformClick()
                   Assert.Empty(Squad(1))
                   F.ListView_Team1.Items(0).Selected = True
                   ' This transfer empties squad 0 and leaves squad 1 holding only player 1.
                   F.TransferTo2nd_Menu.PerformClick()
                   Assert.Empty(Squad(0))
                   Assert.Equal({1}, Squad(1))
                   F.ListView_Team2.Items(0).Selected = True
                   F.TransferTo1st_Menu.PerformClick()
                   F.ListView_Team1.Items(0).Selected = True
                   ' Removing the only player of squad 0 must empty both the squad and its list.
                   F.Remove_PL_FromTeam1.PerformClick()
                   Assert.Empty(Squad(0))
                   Assert.Empty(F.ListView_Team1.Items)
               End Sub)
    End Sub

    <Fact>
    Public Sub ShirtNumberOfTheFirstRowCanBeChanged()
        Ui.Run(Sub()
                   Dim F = Opened()
                   F.TabControl1.SelectedTab = F.TabPage2
                   F.TeamA_Box.SelectedIndex = 0
                   F.ListView_Team1.Items(0).Selected = True
                   F.EditData_Num1_Team1.Text = "77"
                   F.btn_SubmitNum1.PerformClick()
                   ' Shirt numbers are one byte per row, starting at byte 132 of the squad block,
                   ' so row 0's number is at +132.
                   Assert.Equal(77, OptionFile.WorkingCopy()(OptionFile.Squad(0) + 132))
                   Assert.Equal("77", F.ListView_Team1.Items(0).Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ASecondShirtNumberAndASecondTransferActOnThePickedRow()
        Ui.Run(Sub()
                   Dim F = Opened()
                   F.TabControl1.SelectedTab = F.TabPage2
                   F.TeamA_Box.SelectedIndex = 0
                   F.TeamB_Box.SelectedIndex = 1
                   ' Row 2 is picked again before the second number, and the second value must
                   ' land on that same row.
                   For Each Number In {"77", "78"}
                       F.ListView_Team1.Items(2).Selected = True
                       F.EditData_Num1_Team1.Text = Number
                       F.btn_SubmitNum1.PerformClick()
                   Next
                   Dim D = OptionFile.WorkingCopy()
                   ' Row 2's byte (132+2) holds the last number, 78. Row 13's byte (132+13) keeps
                   ' its 23, which shows that no other row was written.
                   Assert.Equal({78, 23}, {CInt(D(OptionFile.Squad(0) + 134)), CInt(D(OptionFile.Squad(0) + 145))})

                   F.ListView_Team1.Items(3).Selected = True
                   ' Rows 3 and 0 (players 4 and 1) are transferred one after the other, and each
                   ' transfer must move the row picked at that moment.
                   F.TransferTo2nd_Menu.PerformClick()
                   F.ListView_Team1.Items(0).Selected = True
                   F.TransferTo2nd_Menu.PerformClick()
                   Assert.Equal({4, 1}, Squad(1).Skip(12).ToArray())
                   ' The moved players take squad 1's positions 12 and 13, and their shirt
                   ' numbers, 13 and 10, sit at bytes 132+12 and 132+13.
                   Assert.Equal({13, 10}, {CInt(OptionFile.WorkingCopy()(OptionFile.Squad(1) + 144)), CInt(OptionFile.WorkingCopy()(OptionFile.Squad(1) + 145))})
               End Sub)
    End Sub

    <Fact>
    Public Sub ExportedTeamImportsBackToTheSameValues()
        Ui.Run(Sub()
                   Dim F = Team020()
                   F.GK_KitStyle_cmb.SelectedIndex = 123
                   F.PL1_KitModel_Numer.Value = 200
                   F.PL2_Name_OnOff.Checked = True
                   F.PL2_FrontNumberS.Value = 33
                   ' Export is the expected text. The file that the export click writes to Target
                   ' must match it exactly.
                   Dim Exported = OF_Manager_12.MainForm.TeamImport_Export.Export()
                   Dim Target = OptionFile.NewPath("team.txt")
                   Dim Reply As New Answer(DialogResult.OK, Target)
                   F.cmd_ExportTeamSetting.PerformClick()
                   Assert.Equal(Exported, File.ReadAllText(Target))

                   ' Every exported setting is changed, and the English name with it, so the
                   ' import must restore all of them.
                   F.txtEnglish.Text = "Other"
                   F.GK_KitStyle_cmb.SelectedIndex = 1
                   F.PL1_KitModel_Numer.Value = 1
                   F.PL2_Name_OnOff.Checked = False
                   F.PL2_FrontNumberS.Value = 0
                   F.PL2_FrontNumberX.Value = 99
                   F.Captian_Box.SelectedIndex = 0
                   Reply = New Answer(DialogResult.OK, Target)
                   F.cmd_ImportPLSetting.PerformClick()
                   Assert.Equal(Exported, OF_Manager_12.MainForm.TeamImport_Export.Export())
                   ' The import also restores the team's English name.
                   Assert.Equal("Team 020", F.txtEnglish.Text)

                   ' Cancelled, neither writes nor reads.
                   F.GK_KitStyle_cmb.SelectedIndex = 5
                   ' With Cancel, the export must leave the file as it was and the import must not
                   ' change the form, so GK style 5 stays selected.
                   Reply = New Answer(DialogResult.Cancel)
                   F.cmd_ExportTeamSetting.PerformClick()
                   Assert.Equal(Exported, File.ReadAllText(Target))
                   Reply = New Answer(DialogResult.Cancel)
                   F.cmd_ImportPLSetting.PerformClick()
                   Assert.Equal(5, F.GK_KitStyle_cmb.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub LeagueStructureMovesATeamIntoALeagueAndWritesTheSlots()
        Ui.Run(Sub()
                   ' Slot 3 holds an ID that no team has; it keeps its row and its value.
                   Dim D = OptionFile.Sample()
                   ' &H75ED06 is slot 3 of the list at &H75ED00 (two bytes per slot). It is given
                   ' 999, which no team has.
                   OptionFile.PutUInt16(D, &H75ED06, 999)
                   Dim F = Opened(D)
                   F.btn_LeagueStructureEdit.PerformClick()
                   Dim L = Forms.LeagueStructure
                   ' The league has 20 slots. A slot whose ID matches no team is listed by its
                   ' number.
                   Assert.Equal(20, L.LeagueTeamsList.Items.Count)
                   Assert.Equal("Team 300", L.LeagueTeamsList.Items(0).ToString)
                   Assert.Equal("999", L.LeagueTeamsList.Items(3).ToString)
                   L.LeagueTeamsList.SelectedIndex = 0
                   ' With no tree node selected, the transfer does nothing.
                   L.TreeView1.SelectedNode = Nothing
                   L.btn_Transfer.PerformClick()
                   Assert.Equal("Team 300", L.LeagueTeamsList.Items(0).ToString)
                   L.TreeView1.SelectedNode = L.TreeView1.Nodes(0).Nodes(0)
                   ' Transferring the first child node replaces slot 0 with Team 020.
                   L.btn_Transfer.PerformClick()
                   Assert.Equal("Team 020", L.LeagueTeamsList.Items(0).ToString)
                   L.btn_Apply.PerformClick()
                   Dim Slots = OptionFile.WorkingCopy()
                   ' Apply writes Team 020's ID, 120, to slot 0. The other slots keep their
                   ' values, including the 999.
                   Assert.Equal({120, 401, 402, 999, 404}, Enumerable.Range(0, 5).Select(Function(k) CInt(BitConverter.ToUInt16(Slots, &H75ED00 + 2 * k))).ToArray())
                   ' &H75ED26 is &H75ED00 + 2×19, the last of the 20 slots, which keeps 419.
                   Assert.Equal(419, CInt(BitConverter.ToUInt16(Slots, &H75ED26)))
                   L.btn_RefreshTree.PerformClick()
                   ' After the refresh, both tree views show Team 020 in its new league, under
                   ' node 5.
                   Assert.Equal("Team 020", F.TeamTreeView.Nodes(5).Nodes(0).Text)
                   Assert.Equal("Team 020", L.TreeView1.Nodes(5).Nodes(0).Text)
                   L.Close()
               End Sub)
    End Sub

End Class
