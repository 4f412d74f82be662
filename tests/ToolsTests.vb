Imports System.IO
Imports OF_Manager_12.My.MyProject

Public Class ToolsTests

    ''' <summary>
    ''' Returns the program's default main form, not a new one, so controls keep whatever earlier
    ''' tests left in them unless a test resets them. It also loads fresh option data and selects
    ''' the given tab.
    ''' </summary>
    Private Shared Function Opened(ByVal Tab As TabPage, Optional ByVal Data() As Byte = Nothing) As OF_Manager_12.MainForm
        ' Nothing as Data selects the sample bytes. Either way, the bytes go through Save and then
        ' Load before the tab is switched.
        OptionFile.Load(OptionFile.Save(If(Data, OptionFile.Sample())))
        Forms.MainForm.TabControl1.SelectedTab = Tab
        Return Forms.MainForm
    End Function

    Private Shared Function TextAt(ByVal Offset As Integer, ByVal Length As Integer) As String
        ' Decodes a fixed-width field and keeps only the text before the first NUL. For example,
        ' the bytes "Ab" followed by two zeros, read with Length 4, give "Ab". A field with no NUL
        ' gives all Length characters.
        Return Text.Encoding.UTF8.GetString(OptionFile.WorkingCopy(), Offset, Length).Split(ChrW(0))(0)
    End Function

    <Fact>
    Public Sub LeagueAndStadiumNamesAreRenamedWrittenTwiceAndReloaded()
        Ui.Run(Sub()
                   Dim F = Opened(Forms.MainForm.TabPage7)
                   F.LeagueList.SelectedIndex = 2
                   Assert.Equal("League 2", F.txtLeagueNameShw.Text)
                   F.txtLeagueNameEdit.Text = "New League"
                   F.cmdChangeLeagueNames.PerformClick()
                   F.StadiumLists.SelectedIndex = 30
                   F.txtStadiumNameEdit.Text = "New Stadium"
                   F.cmdChangeStadiumName.PerformClick()
                   F.cmd_AcceptLeagueStadium.PerformClick()
                   ' Accepting hands the writes to a background worker, so the bytes are read only
                   ' after it is idle and its completion messages have been pumped.
                   Ui.WaitFor(Function() Not F.League_StadiumWorker.IsBusy)
                   ' Each renamed name must appear at two separate offsets, so a rename that wrote
                   ' only one copy fails here.
                   Assert.Equal({"New League", "New League"}, {TextAt(&H4E6C30 + 2 * 196, 25), TextAt(&H4E6C7C + 2 * 196, 25)})
                   Assert.Equal({"New Stadium", "New Stadium"}, {TextAt(&H4E361C, 32), TextAt(&H4E367D, 32)})
                   ' The next pair of stadium slots, 97 bytes further on like the written pair,
                   ' must keep its old name. This shows that only the selected entry is written.
                   Assert.Equal({"Stadium - 32", "Stadium - 32"}, {TextAt(&H4E36DE, 32), TextAt(&H4E373F, 32)})

                   F.cmd_StadiumDefault.PerformClick()
                   F.cmd_LeaguesDefault.PerformClick()
                   ' After the two default buttons, the lists hold 34 stadiums and 21 leagues. The
                   ' reloads that follow must bring the renamed entries back from the data.
                   Assert.Equal({34, 21}, {F.StadiumLists.Items.Count, F.LeagueList.Items.Count})
                   F.btn_ReloadStadiums.PerformClick()
                   F.btn_ReloadLeagues.PerformClick()
                   ' Both reload workers run at the same time, so the wait ends only when neither
                   ' is busy.
                   Ui.WaitFor(Function() Not F.StadiumWorker1.IsBusy AndAlso Not F.LeagueWorker1.IsBusy)
                   Assert.Equal({"New Stadium", "New League"}, {F.StadiumLists.Items(30).ToString, F.LeagueList.Items(2).ToString})
               End Sub)
    End Sub

    <Fact>
    Public Sub ReportsWriteThePlayerTheTeamAndTheTeamPlayerLists()
        Ui.Run(Sub()
                   Dim F = Opened(Forms.MainForm.TabPage6)
                   ' The players list pairs each ID with its own player whatever order the list shows.
                   F.btn_SortPL.Checked = True
                   Dim Players = OptionFile.NewPath("players.txt")
                   ' The Answer must exist before the click. PerformClick blocks while the save
                   ' dialog is modal, and the Answer's timer fills in the path from inside that
                   ' dialog's message loop.
                   Dim Reply As New Answer(DialogResult.OK, Players)
                   F.btn_CreatePLList.PerformClick()
                   ' The form is shared by every test, so the sort option is switched back off
                   ' straight after the export.
                   F.btn_SortPL.Checked = False
                   ' The newlines on both sides make this a whole-line match, so extra text before
                   ' or after the entry would fail it.
                   Assert.Contains(vbNewLine & "8/**/Player 07" & vbNewLine, File.ReadAllText(Players))

                   Dim Teams = OptionFile.NewPath("teams.txt")
                   Reply = New Answer(DialogResult.OK, Teams)
                   F.btn_CreateTeamList.PerformClick()
                   Assert.Contains(vbNewLine & "120/**/Team 020" & vbNewLine, File.ReadAllText(Teams))

                   ' One team's list with no team chosen does nothing and leaves the exports free.
                   F.Team_PLUS_PL_USE.SelectedIndex = -1
                   ' No Answer is pending here, so the test only passes if the click returns
                   ' without opening a dialog.
                   F.btn_CreateTeam_PLList.PerformClick()
                   Assert.True(F.GroupBox43.Enabled)
                   Dim Team = OptionFile.NewPath("team.txt")
                   F.Team_PLUS_PL_USE.SelectedIndex = 0
                   Reply = New Answer(DialogResult.OK, Team)
                   F.btn_CreateTeam_PLList.PerformClick()
                   Dim Lines = File.ReadAllLines(Team)
                   ' Skip(1) passes over the file's first line, whatever it holds.
                   Assert.Equal({"Start : [120/**/Team 020]", "Player 00"}, Lines.Skip(1).Take(2).ToArray())
                   Assert.Equal("Finish : [120/**/Team 020]", Lines.Last())
                   Assert.Contains("Create All Players List Finished Successfull !", F.txtLogBox.Text)
                   Assert.Equal("", F.lblProcessKIND_Data.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TeamAndPlayerNameCaseIsWrittenAndShown()
        Ui.Run(Sub()
                   Dim F = Opened(Forms.MainForm.TabPage6)
                   F.FuncLanguageTeam.SelectedIndex = 1
                   F.FuncKindTeam.SelectedIndex = 2
                   F.cmdApplyTeamNameFunc.PerformClick()
                   ' With language index 1, only the copy 72 bytes past the team's start is
                   ' changed. The copy at the start keeps its case until index 0 is applied below.
                   Assert.Equal("TEAM 005 L1", TextAt(OptionFile.Team(5) + 72, 23))
                   Assert.Equal("Team 005", TextAt(OptionFile.Team(5), 23))
                   F.FuncLanguageTeam.SelectedIndex = 0
                   F.cmdApplyTeamNameFunc.PerformClick()
                   Assert.Equal("TEAM 005", F.TeamList.Items(5).ToString)
                   ' The team list and the first node of the tree view must both show the new
                   ' case, not just the bytes.
                   Assert.Equal("TEAM 020", F.TeamTreeView.Nodes(0).Nodes(0).Text)

                   F.StylePlayerNameFunc.SelectedIndex = 3
                   F.cmdApplyPlayerNameFunc.PerformClick()
                   ' Style 3 lower-cases the name, both in the data and in the list.
                   Assert.Equal("player 07", TextAt(OptionFile.PlayerField(7, 0), 25))
                   Assert.Equal("player 07", F.PlayerList.Items(7).ToString)
               End Sub)
    End Sub

    <Fact>
    Public Sub AgeAndAbilitiesAreAppliedToEveryPlayer()
        Ui.Run(Sub()
                   Dim F = Opened(Forms.MainForm.TabPage6)
                   F.PL_Age.Value = 30
                   F.cmd_ApplayAllAge.PerformClick()
                   F.Attack.Value = 77
                   F.TeamWork.Value = 66
                   F.cmd_ApplyAllAbility.PerformClick()
                   Dim D = OptionFile.WorkingCopy()
                   ' Age 30 is expected as 15 for players 100 and 8010, but as 47 (32 + 15) for
                   ' player 3. This shows the apply keeps the other bits that byte already holds.
                   Assert.Equal({15, 47, 15}, {D(OptionFile.PlayerField(100, 168)), D(OptionFile.PlayerField(3, 168)), D(OptionFile.PlayerField(8010, 168))})
                   ' Player 7 keeps bit 128 (128 + 77), so only the lower bits take the new
                   ' ability.
                   Assert.Equal({77, 128 + 77, 77}, {D(OptionFile.PlayerField(100, 72)), D(OptionFile.PlayerField(7, 72)), D(OptionFile.PlayerField(8010, 72))})
                   Assert.Equal(66, D(OptionFile.PlayerField(100, 93)))
               End Sub)
    End Sub

    <Fact>
    Public Sub SpecialSkillsAndStylesAreAppliedToEveryPlayerKeepingCelebrations()
        Ui.Run(Sub()
                   ' Player 7 has S01 (bit 128 of +89), which is not ticked and so is removed.
                   Dim Data = OptionFile.Sample()
                   ' The low part, 60, is what must survive the apply. The test checks below that
                   ' only bit 128 is cleared.
                   Data(OptionFile.PlayerField(7, 89)) = 128 + 60
                   Dim F = Opened(Forms.MainForm.TabPage6, Data)
                   F.Rbtn_Both.Checked = True
                   F.S13.Checked = True
                   F.S23.Checked = True
                   F.S05.Checked = True
                   F.P02.Checked = True
                   F.btn_ApplySP.PerformClick()
                   Dim D = OptionFile.WorkingCopy()
                   ' These expected bytes follow from the four ticked boxes. Player 500 is checked
                   ' below as an untouched sample player that still receives them.
                   Assert.Equal({128 + 9, 128 + 5}, {D(OptionFile.PlayerField(7, 102)), D(OptionFile.PlayerField(7, 101))})
                   Assert.Equal(60, D(OptionFile.PlayerField(7, 89)))
                   Assert.Equal({1, 1, 128}, {D(OptionFile.PlayerField(500, 100)), D(OptionFile.PlayerField(500, 108)), D(OptionFile.PlayerField(500, 102))})
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAboutBoxAndEveryLinkReachesTheShell()
        Ui.Run(Sub()
                   ' The test expects one line per link click in the file that EXPLORER_LOG names.
                   Dim Log = OptionFile.NewPath("explorer.log")
                   Environment.SetEnvironmentVariable("EXPLORER_LOG", Log)
                   Dim F = Forms.MainForm
                   F.Show()
                   F.AboutOFManagerToolStripMenuItem.PerformClick()
                   Assert.True(Forms.AboutBox1.Visible)
                   Forms.AboutBox1.ToolStripStatusLabel1.PerformClick()
                   ' The about box is closed with OK before the main form's own links are clicked.
                   Forms.AboutBox1.OKButton.PerformClick()
                   F.ToolStripStatusLabel1.PerformClick()
                   F.MyFaceBookPageToolStripMenuItem.PerformClick()
                   F.MODDINGWAYToolStripMenuItem.PerformClick()
                   ' The links are followed without blocking, so the test pumps messages until all
                   ' four clicks have logged a line.
                   Ui.WaitFor(Function() File.Exists(Log) AndAlso File.ReadAllLines(Log).Length = 4)
                   ' The same address is listed twice because two different menu entries open it.
                   ' Both lists are sorted, because the lines may arrive in any order.
                   Dim Expected = {"http://fanpage.example/", "http://www.facebook.com/pages/Editor-Fans-Page/100000000000000",
                                   "http://www.facebook.com/pages/Editor-Fans-Page/100000000000000", "http://moddingway.example/"}
                   Assert.Equal(Expected.OrderBy(Function(x) x), File.ReadAllLines(Log).OrderBy(Function(x) x))
               End Sub)
    End Sub

End Class
