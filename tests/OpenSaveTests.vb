Imports System.IO
Imports OF_Manager_12.My.MyProject

Public Class OpenSaveTests

    <Fact>
    Public Sub OpenDecryptsAndLoadsPlayersTeamsLeaguesStadiumsTreeAndDatapack()
        Ui.Run(Sub()
                   ' Sample is encrypted to a temporary file and opened; Load returns only once
                   ' the tabs are enabled, so every list below is already filled.
                   OptionFile.Load(OptionFile.Save(OptionFile.Sample()))
                   Dim F = Forms.MainForm
                   ' The sample writes IDs for players 0 to 8010, which gives 8011 rows.
                   Assert.Equal(8011, F.PlayerList.Items.Count)
                   Assert.Equal("Player 07", F.PlayerList.Items(7).ToString)
                   ' Only players 0 to 39 have names; a nameless player is listed by his index
                   ' padded to four digits, so player 40 shows as <unnamed_ 0040>.
                   Assert.Equal("<unnamed_ 0040>", F.PlayerList.Items(40).ToString)
                   Assert.Equal(8011, F.lstPlayer_Temp.Items.Count)
                   Assert.Equal("Player 39", F.lstPlayer_Temp.Items(39).ToString)
                   Assert.Equal(348, F.TeamList.Items.Count)
                   Assert.Equal("Team 005", F.TeamList.Items(5).ToString)
                   Assert.Equal("League 2", F.LeagueList.Items(2).ToString)
                   Assert.Equal("Stadium 3", F.StadiumLists.Items(3).ToString)
                   ' Team 020 heads the tree, as the sample sets up its first place; the sixth
                   ' group starts with Team 300, the first of the teams the sample puts in Premier
                   ' League slots.
                   Assert.Equal("Team 020", F.TeamTreeView.Nodes(0).Nodes(0).Text)
                   Assert.Equal("Team 300", F.TeamTreeView.Nodes(5).Nodes(0).Text)
                   ' Byte 788 is 200 in the sample and selects datapack entry 2; the datapack test
                   ' below shows entry 1 writing 100.
                   Assert.Equal(2, F.datapackVersion.SelectedIndex)
                   Assert.True(F.TabControl1.Enabled)
                   Assert.False(F.Proccessing.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TurboTagsFacesHairsAndKitsWithTheirUsers()
        Ui.Run(Sub()
                   ' A Yes to the Turbo question tags entries with their users: player 3's face 10
                   ' tags item 10, player 4's hair 20 tags item 20, and Team 020's kit texture 5
                   ' tags item 6, one past the texture number. Item 7 stays bare because every
                   ' other team has texture -1.
                   OptionFile.Load(OptionFile.Save(OptionFile.Sample()), DialogResult.Yes)
                   Dim F = Forms.MainForm
                   Assert.Equal("140[Player 03]", F.FaceID_Temp_Manager.Items(10).ToString)
                   Assert.Equal("3925[Player 04]", F.HairID_Temp_Manager.Items(20).ToString)
                   Assert.Equal("5768 - 5769 - Dt0c.img[Team 020]", F.KitTextureID.Items(6).ToString)
                   Assert.Equal("5770 - 5771 - Dt0c.img", F.KitTextureID.Items(7).ToString)
                   Assert.False(Forms.Loader1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReloadReadsTheWorkingCopyAgain()
        Ui.Run(Sub()
                   OptionFile.Load(OptionFile.Save(OptionFile.Sample()))
                   Dim Data = OptionFile.WorkingCopy()
                   ' The working copy is the plain file that the program reads and writes. The
                   ' trailing NUL ends the new name, so the "5" left over from "Player 05" is not
                   ' read.
                   OptionFile.PutText(Data, OptionFile.Player(5) + 50, "Renamed" & ChrW(0))
                   File.WriteAllBytes(Forms.MainForm.Open.FileName, Data)
                   Dim Reply As New Answer(DialogResult.No)
                   Forms.MainForm.ReloadToolStripMenuItem.PerformClick()
                   Ui.WaitFor(Function() Forms.MainForm.TabControl1.Enabled)
                   Assert.Equal("Renamed", Forms.MainForm.PlayerList.Items(5).ToString)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheSignedWorkingCopyEncryptedToTheOpenedFile()
        Ui.Run(Sub()
                   Dim Path = OptionFile.Save(OptionFile.Sample())
                   OptionFile.Load(Path)
                   Forms.MainForm.SaveToolStripMenuItem1.PerformClick()
                   Dim Saved = File.ReadAllBytes(Path)
                   ' _decrypt works in place, so afterwards Saved holds the plain form and can be
                   ' compared byte for byte with the working copy.
                   OF_Manager_12.MainForm.Program._decrypt(Saved, Saved.Length)
                   Assert.Equal(OptionFile.WorkingCopy(), Saved)
                   ' These are values the save is expected to write for this sample, at offsets
                   ' 912 and 3882576; the working copy must hold them as well, because it equals
                   ' Saved.
                   Assert.Equal(23132513472556821UL, BitConverter.ToUInt64(Saved, 912))
                   Assert.Equal(&H52ED0, BitConverter.ToInt32(Saved, 3882576))
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheChosenFileAndCancelWritesNothing()
        Ui.Run(Sub()
                   OptionFile.Load(OptionFile.Save(OptionFile.Sample()))
                   Dim Target = OptionFile.NewPath("saved.bin")
                   Dim Reply As New Answer(DialogResult.OK, Target)
                   Forms.MainForm.SaveToolStripMenuItem.PerformClick()
                   Dim Saved = File.ReadAllBytes(Target)
                   OF_Manager_12.MainForm.Program._decrypt(Saved, Saved.Length)
                   Assert.Equal(OptionFile.WorkingCopy(), Saved)

                   File.Delete(Target)
                   ' With the dialog cancelled, the save must create no file at the path that was
                   ' just deleted.
                   Reply = New Answer(DialogResult.Cancel)
                   Forms.MainForm.SaveToolStripMenuItem.PerformClick()
                   Assert.False(File.Exists(Target))
               End Sub)
    End Sub

    <Fact>
    Public Sub DatapackChangeIsWrittenAndSaved()
        Ui.Run(Sub()
                   Dim Path = OptionFile.Save(OptionFile.Sample())
                   OptionFile.Load(Path)
                   Forms.MainForm.TabControl1.SelectedTab = Forms.MainForm.TabPage6
                   Forms.MainForm.datapackVersion.SelectedIndex = 1
                   Forms.MainForm.btn_SubmitOfVersionChange.PerformClick()
                   ' Submitting writes the new datapack byte to the working copy at once, before
                   ' any save; Save then carries it into the encrypted file.
                   Assert.Equal(100, OptionFile.WorkingCopy()(788))
                   Forms.MainForm.SaveToolStripMenuItem1.PerformClick()
                   Dim Saved = File.ReadAllBytes(Path)
                   OF_Manager_12.MainForm.Program._decrypt(Saved, Saved.Length)
                   Assert.Equal(100, Saved(788))
               End Sub)
    End Sub

    <Fact>
    Public Sub StartUpShowsTheUpdateNoticeWhenNotesArePresentElseSkipsIt()
        Ui.Run(Sub()
                   ' The update notes sit under the start-up folder, and their bracketed tags
                   ' carry the version text that the notice shows, here 1.2.
                   Dim Notes = Path.Combine(System.Windows.Forms.Application.StartupPath, "docs", "omTemp", "info.txt")
                   Directory.CreateDirectory(Path.GetDirectoryName(Notes))
                   File.WriteAllText(Notes, "[{CODE THE TOOL VERSION}]1.2][{THE TOOL VERSION INFO}]New things]")
                   ' Assigning Nothing to a My.Forms default instance disposes it, so the next
                   ' access builds a fresh splash screen and runs its start-up again.
                   Forms.SplashScreen = Nothing
                   Forms.SplashScreen.Show()
                   Ui.WaitFor(Function() Forms.UpdateForm.Visible)
                   Assert.Equal("1.2", Forms.UpdateForm.lblupdateversion.Text)
                   Assert.False(Forms.SplashScreen.Visible)
                   Forms.UpdateForm.cmdSkip.PerformClick()
                   Assert.False(Forms.UpdateForm.Visible)

                   ' On the second start-up the splash screen must close itself and show the main
                   ' window without the update notice.
                   Forms.SplashScreen = Nothing
                   Forms.SplashScreen.Show()
                   Ui.WaitFor(Function() Not Forms.SplashScreen.Visible)
                   Assert.False(Forms.UpdateForm.Visible)
                   Assert.True(Forms.MainForm.Visible)
               End Sub)
    End Sub

End Class
