' Builds text reports of players and teams and saves them where the user picks, and applies bulk
' edits to every player. The three export handlers share lblProcessKIND_Data.Text as a busy flag:
' a non-empty value rejects a new run, each handler puts its own marker there while it works, and
' it is emptied at the end. Each report is one string that starts with a header line and gains one
' newline-separated line per record. The text is written only if the save dialog returns a name.
' The bulk handlers loop over player indexes 0 to _playersCount - 1 and write values at fixed
' distances from each player's offset, while the select-all links and radio buttons keep the S and
' P check boxes in step.
Imports System.IO

Partial Public Class MainForm
    Inherits Form

    Private Sub btn_CreatePLList_Click(sender As Object, e As EventArgs) Handles btn_CreatePLList.Click
        ' Once this runs, a failing statement is skipped and the handler goes on, so the group is
        ' re-enabled and the busy flag is cleared even if a step fails.
        On Error Resume Next
        PB.Value = 0
        ' Any non-empty text means another export is running, whichever marker it holds; the other
        ' two export handlers test it the same way.
        If lblProcessKIND_Data.Text <> "" Then
            MsgBox("Proccss Can't Run Untill The Other Proccess Finished !", 48)
        Else
            GroupBox41.Enabled = False
            ' Only emptiness is tested elsewhere, so the value just marks which export holds the
            ' flag.
            lblProcessKIND_Data.Text = "6"
            txtLogBox.Text = txtLogBox.Text & vbNewLine & "Start For Create All Players List !"
            txtLogBox.Text = txtLogBox.Text & vbNewLine & "-----------------------------------"
            UsefullLoader.Show()
            ' Every later record is appended after a newline, so the file starts with this header
            ' and then has one record per line.
            Dim DataS As String = "## Report genrate By OF Manager 12 By LanreLin ##"

            ' lst_PlayerID and lstPlayer_Temp are read by the same index; both hold every player in
            ' file order, whatever search, team filter or sort PlayerList shows.
            For i = 0 To lstPlayer_Temp.Items.Count - 1
                DataS = DataS & vbNewLine & lst_PlayerID.Items(i).ToString & "/**/" & (lstPlayer_Temp.Items(i).ToString)
            Next
            GroupBox41.Enabled = True
            ' The label is set and then emptied once the loader closes, so it ends blank.
            lbl_CData.Text = "By ╘╦" & ChrW(142) & "E Data ╦"
            UsefullLoader.Close()
            lbl_CData.Text = ""

            ' Clearing the name first means a cancelled dialog leaves it empty, and the check
            ' below then skips the write instead of reusing the previous file name.
            SaveUsePLList.FileName = ""
            SaveUsePLList.ShowDialog()
            If SaveUsePLList.FileName <> "" Then
                ' WriteAllText replaces any existing file with the whole report in one call.
                File.WriteAllText(SaveUsePLList.FileName, DataS)
                NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                NotifyIcon1.BalloonTipTitle = "OF Manager 12"
                NotifyIcon1.BalloonTipText = "Successful Save Data In : " & SaveUsePLList.FileName
                NotifyIcon1.ShowBalloonTip(5000)
            End If
            ' This is logged whether or not a file was written, since a cancelled dialog only
            ' skips the write.
            txtLogBox.Text = txtLogBox.Text & vbNewLine & "Create All Players List Finished Successfull !"
            txtLogBox.Text = txtLogBox.Text & vbNewLine & "-----------------------------------"
            ' Clearing the flag lets any of the three exports start again.
            lblProcessKIND_Data.Text = ""
        End If
    End Sub

    Private Sub btn_CreateTeamList_Click(sender As Object, e As EventArgs) Handles btn_CreateTeamList.Click
        ' Same busy check as the player export; this handler holds the flag as "7".
        If lblProcessKIND_Data.Text <> "" Then
            MsgBox("Proccss Can't Run Untill The Other Proccess Finished !", 48)
        Else
            GroupBox42.Enabled = False
            lblProcessKIND_Data.Text = "7"
            txtLogBox.Text = txtLogBox.Text & vbNewLine & "Start For Create All Team List !"
            txtLogBox.Text = txtLogBox.Text & vbNewLine & "-----------------------------------"
            UsefullLoader.Show()
            Dim DataS As String = "## Report genrate By OF Manager 12 By LanreLin ##"
            ' Output follows TeamListSorted's order, but each record's address comes from the
            ' matching index in TeamList, so the two lists are joined by name.
            For i = 0 To TeamListSorted.Items.Count - 1 Step 1
                ' SelectedItem is what gets compared and written, so the selection is moved to the
                ' current row before the inner search.
                TeamListSorted.SelectedIndex = i
                For y = 0 To TeamList.Items.Count - 1 Step 1
                    ' Names are compared ignoring case and surrounding spaces; every TeamList
                    ' entry that matches adds its own line, so a duplicated name yields more than
                    ' one record.
                    If UCase(Trim(TeamListSorted.SelectedItem.ToString)) = UCase(Trim(TeamList.Items(y).ToString)) Then
                        ' Record address is index times 1460 plus 4388288, and the ID is read 1444
                        ' bytes further in. For example, y = 2 gives 4388288 + 2920 = 4391208, and
                        ' the Int16 is read at 4392652. Team is a String, so the numeric addition
                        ' in the Seek relies on implicit conversion.
                        Dim Team As String = SearchManager.TeamOffset(y)
                        ' The file is opened again for each match and closed after one read.
                        ' FileMode.Open requires that the file named in the open dialog exists.
                        Dim Reader As New BinaryReader(File.Open(Open.FileName, FileMode.Open))
                        Reader.BaseStream.Seek(Team + 1444, SeekOrigin.Begin)
                        DataS = DataS & vbNewLine & Reader.ReadInt16 & "/**/" & (TeamListSorted.SelectedItem.ToString)
                        Reader.Close()
                    End If
                Next
            Next
            ' This selects TeamA_Box's second entry once the loop is done; it throws if the box
            ' holds fewer than two items.
            TeamA_Box.SelectedIndex = 1
            GroupBox42.Enabled = True
            lbl_CData.Text = "By ╘╦" & ChrW(142) & "E Data ╦"
            UsefullLoader.Close()
            lbl_CData.Text = ""
            ' Reset for the same reason as in the player export, so a cancel writes nothing.
            SaveUseTEAMList.FileName = ""
            SaveUseTEAMList.ShowDialog()
            If SaveUseTEAMList.FileName <> "" Then
                File.WriteAllText(SaveUseTEAMList.FileName, DataS)
                NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                NotifyIcon1.BalloonTipTitle = "OF Manager 12"
                NotifyIcon1.BalloonTipText = "Successful Save Data In : " & SaveUseTEAMList.FileName
                NotifyIcon1.ShowBalloonTip(5000)
            End If
            txtLogBox.Text = txtLogBox.Text & vbNewLine & "Create All Team List Finished Successfull !"
            txtLogBox.Text = txtLogBox.Text & vbNewLine & "-----------------------------------"
            ' Releases the busy flag taken as "7".
            lblProcessKIND_Data.Text = ""
        End If
    End Sub

    Private Sub btn_CreateTeam_PLList_Click(sender As Object, e As EventArgs) Handles btn_CreateTeam_PLList.Click
        ' Same busy check; this handler holds the flag as "8".
        If lblProcessKIND_Data.Text <> "" Then
            MsgBox("Proccss Can't Run Untill The Other Proccess Finished !", 48)
        Else
            GroupBox43.Enabled = False
            lblProcessKIND_Data.Text = "8"
            ' The single-team branch runs only when a team is picked in Team_PLUS_PL_USE;
            ' otherwise the all-teams option is tried next.
            If RadioButton2.Checked = True And Team_PLUS_PL_USE.SelectedIndex > -1 Then
                txtLogBox.Text = txtLogBox.Text & vbNewLine & "Start For Create " & Team_PLUS_PL_USE.SelectedItem.ToString & " List !"
                txtLogBox.Text = txtLogBox.Text & vbNewLine & "-----------------------------------"
                Dim DataS As String = "## Report genrate By OF Manager 12 By LanreLin ##"
                ' TeamA_Box is set to the same index as Team_PLUS_PL_USE, so both boxes must list
                ' teams in the same order for the right players to be written.
                TeamA_Box.SelectedIndex = Team_PLUS_PL_USE.SelectedIndex
                Dim ID As String = ""
                For y = 0 To TeamList.Items.Count - 1
                    ' When names repeat, the last matching TeamList index is kept, because the
                    ' loop does not stop at the first match.
                    If UCase(Trim(Team_PLUS_PL_USE.SelectedItem.ToString)) = UCase(Trim(TeamList.Items(y).ToString)) Then
                        ID = y
                    End If
                Next
                Dim Team As String
                Team = SearchManager.TeamOffset(ID)
                ' Same record read as the team export: the ID is the Int16 1444 bytes past the
                ' team's offset.
                Dim Reader As New BinaryReader(File.Open(Open.FileName, FileMode.Open))
                Reader.BaseStream.Seek(Team + 1444, SeekOrigin.Begin)
                Dim TeamId As Short = Reader.ReadInt16
                Reader.Close()
                DataS = DataS & vbNewLine & "Start : [" & TeamId & "/**/" & Team_PLUS_PL_USE.SelectedItem.ToString & "]"
                ' ListTeam1 is read as it stands after TeamA_Box's selection has changed, so its
                ' lines are written as this team's players.
                For i = 0 To ListTeam1.Items.Count - 1
                    DataS = DataS & vbNewLine & ListTeam1.Items(i).ToString
                Next
                DataS = DataS & vbNewLine & "Finish : [" & TeamId & "/**/" & Team_PLUS_PL_USE.SelectedItem.ToString & "]"
                SaveUseTeam_Player.FileName = ""
                SaveUseTeam_Player.ShowDialog()
                If SaveUseTeam_Player.FileName <> "" Then
                    File.WriteAllText(SaveUseTeam_Player.FileName, DataS)
                    NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                    NotifyIcon1.BalloonTipTitle = "OF Manager 12"
                    NotifyIcon1.BalloonTipText = "Successful Save Data In : " & SaveUseTeam_Player.FileName
                    NotifyIcon1.ShowBalloonTip(5000)
                End If
                txtLogBox.Text = txtLogBox.Text & vbNewLine & "Start For Create " & Team_PLUS_PL_USE.SelectedItem.ToString & " Finished Successfull !"
                txtLogBox.Text = txtLogBox.Text & vbNewLine & "-----------------------------------"
            ElseIf RadioButton3.Checked = True Then
                txtLogBox.Text = txtLogBox.Text & vbNewLine & "Start For Create All Teams + Players List !"
                txtLogBox.Text = txtLogBox.Text & vbNewLine & "-----------------------------------"
                UsefullLoader.Show()
                Dim DataS As String = "## Report genrate By OF Manager 12 By LanreLin ##"
                For i = 0 To TeamA_Box.Items.Count - 1
                    ' The selection is changed first so that SelectedItem and ListTeam1 refer to
                    ' this team when the block is built.
                    TeamA_Box.SelectedIndex = i
                    Dim ID As String = ""
                    For y = 0 To TeamList.Items.Count - 1
                        ' A team name found more than once in TeamList produces one block per
                        ' match, each with the same player lines.
                        If UCase(Trim(TeamA_Box.SelectedItem.ToString)) = UCase(Trim(TeamList.Items(y).ToString)) Then
                            Dim Team As String
                            Team = SearchManager.TeamOffset(y)
                            ' One open and one read per matched team, as in the team export.
                            Dim Reader As New BinaryReader(File.Open(Open.FileName, FileMode.Open))
                            Reader.BaseStream.Seek(Team + 1444, SeekOrigin.Begin)
                            Dim TeamId As Short = Reader.ReadInt16
                            Reader.Close()
                            ' Same Start, players, Finish block layout as the single-team branch,
                            ' repeated once per team.
                            DataS = DataS & vbNewLine & "Start : [" & TeamId & "/**/" & TeamA_Box.SelectedItem.ToString & "]"
                            For i1 = 0 To ListTeam1.Items.Count - 1
                                DataS = DataS & vbNewLine & ListTeam1.Items(i1).ToString
                            Next
                            DataS = DataS & vbNewLine & "Finish : [" & TeamId & "/**/" & TeamA_Box.SelectedItem.ToString & "]"
                        End If
                    Next
                Next

                lbl_CData.Text = "By ╘╦" & ChrW(142) & "E Data ╦"
                UsefullLoader.Close()
                lbl_CData.Text = ""
                ' Reset so a cancel writes nothing.
                SaveUseTeam_Player.FileName = ""
                SaveUseTeam_Player.ShowDialog()
                If SaveUseTeam_Player.FileName <> "" Then
                    File.WriteAllText(SaveUseTeam_Player.FileName, DataS)
                    NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                    NotifyIcon1.BalloonTipTitle = "OF Manager 12"
                    NotifyIcon1.BalloonTipText = "Successful Save Data In : " & SaveUseTeam_Player.FileName
                    NotifyIcon1.ShowBalloonTip(5000)
                End If
                txtLogBox.Text = txtLogBox.Text & vbNewLine & "Create All Teams + Players List  Finished Successfull !"
                txtLogBox.Text = txtLogBox.Text & vbNewLine & "-----------------------------------"
            End If

            ' This runs for both options. If neither radio button is checked, or the single-team
            ' option has no team chosen, nothing is exported, but the group is still re-enabled and
            ' the flag is cleared.
            GroupBox43.Enabled = True
            lblProcessKIND_Data.Text = ""
        End If
    End Sub

    Private Sub Rbtn_JustS_CheckedChanged(sender As Object, e As EventArgs) Handles Rbtn_JustS.CheckedChanged
        ' The S group can be edited in this mode and the P group cannot.
        S.Enabled = True
        P.Enabled = False
        ' The link's text holds the toggle state: "Select All" means the next action checks all 23
        ' boxes and relabels the link, and "DeSelect All" means the reverse. Any other text leaves
        ' the boxes alone.
        If lblBtn_SelectAllS.Text = "Select All" Then
            lblBtn_SelectAllS.Text = "DeSelect All"
            S01.Checked = True
            S02.Checked = True
            S03.Checked = True
            S04.Checked = True
            S05.Checked = True
            S06.Checked = True
            S07.Checked = True
            S08.Checked = True
            S09.Checked = True
            S10.Checked = True
            S11.Checked = True
            S12.Checked = True
            S13.Checked = True
            S14.Checked = True
            S15.Checked = True
            S16.Checked = True
            S17.Checked = True
            S18.Checked = True
            S19.Checked = True
            S20.Checked = True
            S21.Checked = True
            S22.Checked = True
            S23.Checked = True
        ElseIf lblBtn_SelectAllS.Text = "DeSelect All" Then
            lblBtn_SelectAllS.Text = "Select All"
            S01.Checked = False
            S02.Checked = False
            S03.Checked = False
            S04.Checked = False
            S05.Checked = False
            S06.Checked = False
            S07.Checked = False
            S08.Checked = False
            S09.Checked = False
            S10.Checked = False
            S11.Checked = False
            S12.Checked = False
            S13.Checked = False
            S14.Checked = False
            S15.Checked = False
            S16.Checked = False
            S17.Checked = False
            S18.Checked = False
            S19.Checked = False
            S20.Checked = False
            S21.Checked = False
            S22.Checked = False
            S23.Checked = False
        End If
    End Sub

    Private Sub Rbtn_JustP_CheckedChanged(sender As Object, e As EventArgs) Handles Rbtn_JustP.CheckedChanged
        ' The P group can be edited in this mode and the S group cannot.
        S.Enabled = False
        P.Enabled = True
        ' CheckedChanged is raised both when a radio button gains its check and when it loses it,
        ' so this toggle also runs when another mode is chosen.
        If lblBtn_SelectAllP.Text = "Select All" Then
            lblBtn_SelectAllP.Text = "DeSelect All"
            P01.Checked = True
            P02.Checked = True
            P03.Checked = True
            P04.Checked = True
            P05.Checked = True
            P06.Checked = True
            P07.Checked = True
            P08.Checked = True
            P09.Checked = True
            P10.Checked = True
            P11.Checked = True
            P12.Checked = True
            P13.Checked = True
            P14.Checked = True
            P15.Checked = True
            P16.Checked = True
            P17.Checked = True
            P18.Checked = True
            P19.Checked = True
        ElseIf lblBtn_SelectAllP.Text = "DeSelect All" Then
            lblBtn_SelectAllP.Text = "Select All"
            P01.Checked = False
            P02.Checked = False
            P03.Checked = False
            P04.Checked = False
            P05.Checked = False
            P06.Checked = False
            P07.Checked = False
            P08.Checked = False
            P09.Checked = False
            P10.Checked = False
            P11.Checked = False
            P12.Checked = False
            P13.Checked = False
            P14.Checked = False
            P15.Checked = False
            P16.Checked = False
            P17.Checked = False
            P18.Checked = False
            P19.Checked = False
        End If

    End Sub

    Private Sub Rbtn_Both_CheckedChanged(sender As Object, e As EventArgs) Handles Rbtn_Both.CheckedChanged
        ' Both groups can be edited in this mode.
        S.Enabled = True
        P.Enabled = True
        ' The two sets toggle on their own labels, so a set that was all checked becomes all
        ' unchecked while the other set may become all checked.
        If lblBtn_SelectAllP.Text = "Select All" Then
            lblBtn_SelectAllP.Text = "DeSelect All"
            P01.Checked = True
            P02.Checked = True
            P03.Checked = True
            P04.Checked = True
            P05.Checked = True
            P06.Checked = True
            P07.Checked = True
            P08.Checked = True
            P09.Checked = True
            P10.Checked = True
            P11.Checked = True
            P12.Checked = True
            P13.Checked = True
            P14.Checked = True
            P15.Checked = True
            P16.Checked = True
            P17.Checked = True
            P18.Checked = True
            P19.Checked = True
        ElseIf lblBtn_SelectAllP.Text = "DeSelect All" Then
            lblBtn_SelectAllP.Text = "Select All"
            P01.Checked = False
            P02.Checked = False
            P03.Checked = False
            P04.Checked = False
            P05.Checked = False
            P06.Checked = False
            P07.Checked = False
            P08.Checked = False
            P09.Checked = False
            P10.Checked = False
            P11.Checked = False
            P12.Checked = False
            P13.Checked = False
            P14.Checked = False
            P15.Checked = False
            P16.Checked = False
            P17.Checked = False
            P18.Checked = False
            P19.Checked = False
        End If
        If lblBtn_SelectAllS.Text = "Select All" Then
            lblBtn_SelectAllS.Text = "DeSelect All"
            S01.Checked = True
            S02.Checked = True
            S03.Checked = True
            S04.Checked = True
            S05.Checked = True
            S06.Checked = True
            S07.Checked = True
            S08.Checked = True
            S09.Checked = True
            S10.Checked = True
            S11.Checked = True
            S12.Checked = True
            S13.Checked = True
            S14.Checked = True
            S15.Checked = True
            S16.Checked = True
            S17.Checked = True
            S18.Checked = True
            S19.Checked = True
            S20.Checked = True
            S21.Checked = True
            S22.Checked = True
            S23.Checked = True
        ElseIf lblBtn_SelectAllS.Text = "DeSelect All" Then
            lblBtn_SelectAllS.Text = "Select All"
            S01.Checked = False
            S02.Checked = False
            S03.Checked = False
            S04.Checked = False
            S05.Checked = False
            S06.Checked = False
            S07.Checked = False
            S08.Checked = False
            S09.Checked = False
            S10.Checked = False
            S11.Checked = False
            S12.Checked = False
            S13.Checked = False
            S14.Checked = False
            S15.Checked = False
            S16.Checked = False
            S17.Checked = False
            S18.Checked = False
            S19.Checked = False
            S20.Checked = False
            S21.Checked = False
            S22.Checked = False
            S23.Checked = False
        End If
    End Sub

    Private Sub lblBtn_SelectAllS_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblBtn_SelectAllS.LinkClicked
        ' Click handling uses the same label-as-state toggle as the radio handlers, so a click
        ' flips all 23 S boxes and the link text together.
        If lblBtn_SelectAllS.Text = "Select All" Then
            lblBtn_SelectAllS.Text = "DeSelect All"
            S01.Checked = True
            S02.Checked = True
            S03.Checked = True
            S04.Checked = True
            S05.Checked = True
            S06.Checked = True
            S07.Checked = True
            S08.Checked = True
            S09.Checked = True
            S10.Checked = True
            S11.Checked = True
            S12.Checked = True
            S13.Checked = True
            S14.Checked = True
            S15.Checked = True
            S16.Checked = True
            S17.Checked = True
            S18.Checked = True
            S19.Checked = True
            S20.Checked = True
            S21.Checked = True
            S22.Checked = True
            S23.Checked = True
        ElseIf lblBtn_SelectAllS.Text = "DeSelect All" Then
            lblBtn_SelectAllS.Text = "Select All"
            S01.Checked = False
            S02.Checked = False
            S03.Checked = False
            S04.Checked = False
            S05.Checked = False
            S06.Checked = False
            S07.Checked = False
            S08.Checked = False
            S09.Checked = False
            S10.Checked = False
            S11.Checked = False
            S12.Checked = False
            S13.Checked = False
            S14.Checked = False
            S15.Checked = False
            S16.Checked = False
            S17.Checked = False
            S18.Checked = False
            S19.Checked = False
            S20.Checked = False
            S21.Checked = False
            S22.Checked = False
            S23.Checked = False
        End If
    End Sub

    Private Sub lblBtn_SelectAllP_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblBtn_SelectAllP.LinkClicked
        ' Same toggle for the 19 P boxes.
        If lblBtn_SelectAllP.Text = "Select All" Then
            lblBtn_SelectAllP.Text = "DeSelect All"
            P01.Checked = True
            P02.Checked = True
            P03.Checked = True
            P04.Checked = True
            P05.Checked = True
            P06.Checked = True
            P07.Checked = True
            P08.Checked = True
            P09.Checked = True
            P10.Checked = True
            P11.Checked = True
            P12.Checked = True
            P13.Checked = True
            P14.Checked = True
            P15.Checked = True
            P16.Checked = True
            P17.Checked = True
            P18.Checked = True
            P19.Checked = True
        ElseIf lblBtn_SelectAllP.Text = "DeSelect All" Then
            lblBtn_SelectAllP.Text = "Select All"
            P01.Checked = False
            P02.Checked = False
            P03.Checked = False
            P04.Checked = False
            P05.Checked = False
            P06.Checked = False
            P07.Checked = False
            P08.Checked = False
            P09.Checked = False
            P10.Checked = False
            P11.Checked = False
            P12.Checked = False
            P13.Checked = False
            P14.Checked = False
            P15.Checked = False
            P16.Checked = False
            P17.Checked = False
            P18.Checked = False
            P19.Checked = False
        End If
    End Sub

    Private Sub lblBtn_ClearLogBox_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblBtn_ClearLogBox.LinkClicked
        ' Clears the log that the export handlers append to.
        txtLogBox.Text = ""
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        ' The all-teams export ignores the picker, so the picker is disabled while that option is
        ' checked.
        If RadioButton3.Checked = True Then
            Team_PLUS_PL_USE.Enabled = False
        Else
            Team_PLUS_PL_USE.Enabled = True
        End If

    End Sub

    Private Sub Refresh_Face_HairBox_Click(sender As Object, e As EventArgs) Handles Refresh_Face_HairBox.Click
        Loader1.Show()
        ' Rebuilds lst_TeamTemp as a copy of TeamList's current names.
        lst_TeamTemp.Items.Clear()
        For i = 0 To TeamList.Items.Count - 1 Step 1
            lst_TeamTemp.Items.Add(TeamList.Items(i).ToString)
        Next
        KitTextureID.Items.Clear()
        ' "No" takes index 0, which shifts every texture entry by one; this is why a stored value
        ' H is shown at index H + 1.
        KitTextureID.Items.Add("No")
        ' 256 entries, indexes 1 to 256, one per pair of numbers. Because & binds more loosely
        ' than +, i + 1 is added before joining, so i = 5758 gives "5758 - 5759 - Dt0c.img".
        For i = 5758 To 6268 Step 2

            KitTextureID.Items.Add(i & " - " & i + 1 & " - Dt0c.img")
        Next
        ' 129 more entries at indexes 257 to 385, from "2117 - 2118 - Dt0f.img" up to "2373 - 2374
        ' - Dt0f.img".
        For i = 2117 To 2373 Step 2

            KitTextureID.Items.Add(i & " - " & i + 1 & " - Dt0f.img")
        Next
        KitTextureID.Text = "No"
        Dim NOU As Boolean = False
        For i = 0 To TeamA_Box.Items.Count - 1 Step 1
            ' The Int16 two bytes past each team's kit offset picks the texture entry; a value of
            ' -1 leaves the list unchanged for that team.
            Dim H As String = DataManager.ReadDataInt16(Open.FileName, DataManager.TeamInfo.GetTeamKitOffset(i) + 2)
            If H = -1 Then
                NOU = False
            Else
                ' Once this runs it stays in effect for the rest of the procedure, including later
                ' passes of the loop.
                On Error Resume Next
                ' A stored value of 0 selects index 1, the first Dt0c entry.
                KitTextureID.SelectedIndex = H + 1
                ' The team's name is added in brackets, so a texture used by several teams
                ' collects one bracketed name per team, in TeamA_Box order.
                Dim N As Object = KitTextureID.SelectedItem.ToString & "[" & TeamA_Box.Items(i).ToString & "]"
                ' Removing and then reinserting at the same index replaces the entry's text in
                ' place, keeping the list's order and numbering.
                KitTextureID.Items.RemoveAt(H + 1)
                KitTextureID.Items.Insert(H + 1, N)
            End If
        Next
        ' Selection returns to "No" once all teams are tagged.
        KitTextureID.SelectedIndex = 0

        lbl_CData.Text = "By ╘╦" & ChrW(142) & "E Data ╦"
        Loader1.Close()
        lbl_CData.Text = ""
    End Sub

#Region "Useful Options"

    Private Sub cmdApplyTeamNameFunc_Click(sender As Object, e As EventArgs) Handles cmdApplyTeamNameFunc.Click
        ' Both arguments are the combo boxes' SelectedIndex, which is -1 when nothing is chosen.
        UsefullOption.TeamNameOption(FuncLanguageTeam.SelectedIndex, FuncKindTeam.SelectedIndex)
        ' The new names are shown as Apply on the Team tab shows them.
        LoadTeamName(TeamList)
        ' The league tree is rebuilt after the names reload, so it shows the renamed teams.
        AddLeague_Team_Tree()
    End Sub

    Private Sub cmdApplyPlayerNameFunc_Click(sender As Object, e As EventArgs) Handles cmdApplyPlayerNameFunc.Click
        UsefullOption.PlayerNameOption(StylePlayerNameFunc.SelectedIndex)
        ' Reloads the player names so the renamed players show.
        LoadPlayerName()
    End Sub

    ''' <summary>
    ''' Writes PL_Age as every player's age, at the offset the player editor saves it.
    ''' </summary>
    Private Sub cmd_ApplayAllAge_Click(sender As Object, e As EventArgs) Handles cmd_ApplayAllAge.Click
        For i = 0 To _playersCount - 1
            ' The age goes 168 bytes past each player's offset; a player at offset 5000 gets it
            ' written at 5168.
            DataManager.Player2012.Age(SearchManager.Find_PlayerOffset(i) + 168, PL_Age, True)
        Next
    End Sub

    ''' <summary>
    ''' Writes the 23 abilities as every player's, at the offsets the player editor saves them.
    ''' </summary>
    Private Sub cmd_ApplyAllAbility_Click(sender As Object, e As EventArgs) Handles cmd_ApplyAllAbility.Click
        ' The two arrays are paired by position: Abilities(a) is written at the player's offset
        ' plus Offsets(a). Reordering one without the other writes values to the wrong bytes.
        Dim Abilities() As NumericUpDown = {Attack, Defence, BodyBalance, Stamina, TopSpeed, Responsiveness, ExplosivePower, DribbleAccuracy, DribbleSpeed, ShortPassAccuracy, ShortPassSpeed, _
                                            LongPassAccuracy, LongPassSpeed, ShotAccuracy, KickingPower, FreeKickAccuracy, Swerve, HeaderAccuracy, Jump, BallControl, Tenacity, KepeerSkills, TeamWork}
        ' The distances do not run in control order; for example TeamWork, last in the controls,
        ' goes to +93, and Responsiveness goes to +78, so a player at offset 5000 gets
        ' Responsiveness at 5078.
        Dim Offsets() As Integer = {72, 73, 74, 75, 76, 78, 79, 80, 81, 82, 83, 84, 85, 86, 87, 89, 90, 91, 92, 94, 96, 97, 93}
        For i = 0 To _playersCount - 1
            ' Offset is a String, so adding Offsets(a) to it relies on implicit numeric
            ' conversion.
            Dim Offset As String = SearchManager.Find_PlayerOffset(i)
            For a = 0 To Abilities.Length - 1
                ' CByte throws an OverflowException when a control's value is outside 0 to 255.
                DataManager.Player2012.Ability(Offset + Offsets(a), False, True, CByte(Abilities(a).Value))
            Next
        Next
    End Sub

    ''' <summary>
    ''' Writes the checked special skills (S) and playing styles (P) as every player's.
    ''' </summary>
    Private Sub btn_ApplySP_Click(sender As Object, e As EventArgs) Handles btn_ApplySP.Click
        For i = 0 To _playersCount - 1
            ' S values are written when Rbtn_JustS or Rbtn_Both is checked, and P values when
            ' Rbtn_JustP or Rbtn_Both is checked; with neither mode checked both flags are False.
            UsefullOption.AddSP_Player(SearchManager.Find_PlayerOffset(i), Rbtn_JustS.Checked Or Rbtn_Both.Checked, Rbtn_JustP.Checked Or Rbtn_Both.Checked, _
                                       P01, P02, P03, P04, P05, P06, P07, P08, P09, P10, P11, P12, P13, P14, P15, P16, P17, P18, P19, _
                                       S01, S02, S03, S04, S05, S06, S07, S08, S09, S10, S11, S12, S13, S14, S15, S16, S17, S18, S19, S20, S21, S22, S23, True)
        Next
    End Sub

#End Region

    Private Sub AboutOFManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutOFManagerToolStripMenuItem.Click
        ' Show opens the window without blocking the main form.
        AboutBox1.Show()
    End Sub

    Private Sub MODDINGWAYToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MODDINGWAYToolStripMenuItem.Click
        ' Starts explorer with a web address in a maximized, focused window.
        Shell("explorer http://moddingway.example/", AppWinStyle.MaximizedFocus)
    End Sub

    ''' <summary>
    ''' Shows the ID of the player whose name is in TextBox1.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The message box shows whatever GetPlayerId returns for the text as typed.
        MsgBox(DataManager.Programical.GetPlayerId(TextBox1.Text))
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Every equal pair is counted, so duplicates count more than once. For example, TeamList
        ' "A","B" against TeamIDDataList "A","A","C" shows 2, and then the total 3.
        Dim Matches As Integer = 0
        For i = 0 To TeamList.Items.Count - 1
            For ii = 0 To TeamIDDataList.Items.Count - 1
                ' The comparison is exact and case-sensitive, unlike the trimmed, upper-cased
                ' matching the export handlers use.
                If (TeamList.Items(i).ToString = TeamIDDataList.Items(ii).ToString) Then
                    Matches = Matches + 1
                End If
            Next
        Next
        MsgBox(Matches)
        MsgBox(TeamIDDataList.Items.Count)
    End Sub

End Class
