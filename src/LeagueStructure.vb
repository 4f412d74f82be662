''' <summary>
''' Lets the user view and edit ordered lists of team IDs stored in fixed two-byte slots of the file
''' opened by MainForm, with one slot table per LeagueBox choice. Loading a choice reads each slot's
''' UInt16 into ID_List and shows the matching team name in LeagueTeamsList on the same row, and the
''' two lists stay row-aligned with their selections kept in step. Transfer puts the team picked in
''' a copy of MainForm's team tree into the selected row, and Apply writes every ID_List row back to
''' its slot. LoadStructure and SaveStructure take the same index and use the same offsets and slot
''' counts, so each row goes back to the slot it was read from.
''' </summary>
Public Class LeagueStructure
    ''' <summary>
    ''' Fills LeagueBox with five names from fixed positions of MainForm.LeagueList (0, 8, 12, 4,
    ''' 20), then two fixed labels. LeagueBox index n, not the LeagueList position, selects table n
    ''' in LoadStructure and SaveStructure.
    ''' </summary>
    Private Sub LeagueStructure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LeagueBox.Items.Add(MainForm.LeagueList.Items.Item(0).ToString())
        LeagueBox.Items.Add(MainForm.LeagueList.Items.Item(8).ToString())
        LeagueBox.Items.Add(MainForm.LeagueList.Items.Item(12).ToString())
        LeagueBox.Items.Add(MainForm.LeagueList.Items.Item(4).ToString())
        LeagueBox.Items.Add(MainForm.LeagueList.Items.Item(20).ToString())
        LeagueBox.Items.Add("Other European Teams")
        LeagueBox.Items.Add("Other Latin Americans")
        ' Copies MainForm's team tree two levels deep, text only, so node text is what
        ' btn_Transfer_Click later matches against team names.
        For i As Integer = 0 To MainForm.TeamTreeView.Nodes.Count - 1
            TreeView1.Nodes.Add(MainForm.TeamTreeView.Nodes.Item(i).Text)
            For j As Integer = 0 To MainForm.TeamTreeView.Nodes.Item(i).Nodes.Count - 1
                TreeView1.Nodes(i).Nodes.Add(MainForm.TeamTreeView.Nodes(i).Nodes.Item(j).Text)
            Next
        Next
        ' Setting the index raises LeagueBox_SelectedIndexChanged, which loads the first table as
        ' the form opens.
        LeagueBox.SelectedIndex = 0
    End Sub
    Private Sub LeagueBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LeagueBox.SelectedIndexChanged
        ' Both lists are cleared together so that row n of each still means slot n of the newly
        ' chosen table.
        LeagueTeamsList.Items.Clear()
        ID_List.Items.Clear()
        LoadStructure(LeagueBox.SelectedIndex)
    End Sub
    ''' <summary>
    ''' Reads one table chosen by index, one UInt16 per slot, at the table's start offset plus two
    ''' bytes per slot. Tables 0 and 1 have 20 slots, 2 has 16, 3 and 4 have 18, 5 has 28 and 6 has
    ''' 2. Any other index adds no rows. The returned Nothing is not used by callers.
    ''' </summary>
    Public Function LoadStructure(ByVal index As Integer)
        If index = 0 Then
            Dim TeamId As String
            Dim binImport As System.IO.BinaryReader
            Dim seekTo As String
            For Counter As Integer = 0 To 19
                ' Worked example: for table 0, Counter 3 seeks to 7728384 + 6 = 7728390. The 20
                ' slots end at 7728424, which is where table 1 starts, and tables 2 and 3 follow
                ' on in the same way.
                seekTo = (Counter * 2) + 7728384
                ' The file is opened and closed once per slot. File.Open with only a mode asks for
                ' read-write access with no sharing, so the file must exist and must not be open
                ' elsewhere, or this throws.
                binImport = New System.IO.BinaryReader(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))
                binImport.BaseStream.Seek(seekTo, System.IO.SeekOrigin.Begin)
                ' The UInt16 is stored in a String variable, so the comparison below uses its
                ' decimal text; for example, 258 becomes "258".
                TeamId = binImport.ReadUInt16
                For i As Integer = 0 To MainForm.TeamIDDataList.Items.Count - 1
                    ' This compares text, so the id must match an entry's string exactly. An id
                    ' listed twice adds the first team's row only, and a slot with no match adds
                    ' its id as the row (below), so row n always stands for slot n.
                    If TeamId = MainForm.TeamIDDataList.Items.Item(i).ToString Then
                        LeagueTeamsList.Items.Add(MainForm.TeamList.Items.Item(i).ToString())
                        ID_List.Items.Add(MainForm.TeamIDDataList.Items.Item(i).ToString())
                        Exit For
                    End If
                Next
                ' Rows are added only on a match, so a count still equal to Counter means nothing
                ' matched. For example, at Counter 5 with five rows, the raw id goes into both
                ' lists, and LeagueTeamsList shows the number instead of a name.
                If ID_List.Items.Count = Counter Then LeagueTeamsList.Items.Add(TeamId) : ID_List.Items.Add(TeamId)
                binImport.Close()
            Next
        ElseIf index = 1 Then
            Dim TeamId As String
            Dim binImport As System.IO.BinaryReader
            Dim seekTo As String
            For Counter As Integer = 0 To 19
                seekTo = (Counter * 2) + 7728424
                binImport = New System.IO.BinaryReader(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))
                binImport.BaseStream.Seek(seekTo, System.IO.SeekOrigin.Begin)
                TeamId = binImport.ReadUInt16
                For i As Integer = 0 To MainForm.TeamIDDataList.Items.Count - 1
                    If TeamId = MainForm.TeamIDDataList.Items.Item(i).ToString Then
                        LeagueTeamsList.Items.Add(MainForm.TeamList.Items.Item(i).ToString())
                        ID_List.Items.Add(MainForm.TeamIDDataList.Items.Item(i).ToString())
                        Exit For
                    End If
                Next
                If ID_List.Items.Count = Counter Then LeagueTeamsList.Items.Add(TeamId) : ID_List.Items.Add(TeamId)
                binImport.Close()
            Next
        ElseIf index = 2 Then
            Dim TeamId As String
            Dim binImport As System.IO.BinaryReader
            Dim seekTo As String
            For Counter As Integer = 0 To 15
                seekTo = (Counter * 2) + 7728464
                binImport = New System.IO.BinaryReader(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))
                binImport.BaseStream.Seek(seekTo, System.IO.SeekOrigin.Begin)
                TeamId = binImport.ReadUInt16
                For i As Integer = 0 To MainForm.TeamIDDataList.Items.Count - 1
                    If TeamId = MainForm.TeamIDDataList.Items.Item(i).ToString Then
                        LeagueTeamsList.Items.Add(MainForm.TeamList.Items.Item(i).ToString())
                        ID_List.Items.Add(MainForm.TeamIDDataList.Items.Item(i).ToString())
                        Exit For
                    End If
                Next
                If ID_List.Items.Count = Counter Then LeagueTeamsList.Items.Add(TeamId) : ID_List.Items.Add(TeamId)
                binImport.Close()
            Next
        ElseIf index = 3 Then
            Dim TeamId As String
            Dim binImport As System.IO.BinaryReader
            Dim seekTo As String
            For Counter As Integer = 0 To 17
                seekTo = (Counter * 2) + 7728496
                binImport = New System.IO.BinaryReader(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))
                binImport.BaseStream.Seek(seekTo, System.IO.SeekOrigin.Begin)
                TeamId = binImport.ReadUInt16
                For i As Integer = 0 To MainForm.TeamIDDataList.Items.Count - 1
                    If TeamId = MainForm.TeamIDDataList.Items.Item(i).ToString Then
                        LeagueTeamsList.Items.Add(MainForm.TeamList.Items.Item(i).ToString())
                        ID_List.Items.Add(MainForm.TeamIDDataList.Items.Item(i).ToString())
                        Exit For
                    End If
                Next
                If ID_List.Items.Count = Counter Then LeagueTeamsList.Items.Add(TeamId) : ID_List.Items.Add(TeamId)
                binImport.Close()
            Next
        ElseIf index = 4 Then
            Dim TeamId As String
            Dim binImport As System.IO.BinaryReader
            Dim seekTo As String
            For Counter As Integer = 0 To 17
                ' Table 4 starts at 7728632, after table 6's slots, so LeagueBox order does not
                ' follow file order.
                seekTo = (Counter * 2) + 7728632
                binImport = New System.IO.BinaryReader(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))
                binImport.BaseStream.Seek(seekTo, System.IO.SeekOrigin.Begin)
                TeamId = binImport.ReadUInt16
                For i As Integer = 0 To MainForm.TeamIDDataList.Items.Count - 1
                    If TeamId = MainForm.TeamIDDataList.Items.Item(i).ToString Then
                        LeagueTeamsList.Items.Add(MainForm.TeamList.Items.Item(i).ToString())
                        ID_List.Items.Add(MainForm.TeamIDDataList.Items.Item(i).ToString())
                        Exit For
                    End If
                Next
                If ID_List.Items.Count = Counter Then LeagueTeamsList.Items.Add(TeamId) : ID_List.Items.Add(TeamId)
                binImport.Close()
            Next
        ElseIf index = 5 Then
            Dim TeamId As String
            Dim binImport As System.IO.BinaryReader
            Dim seekTo As String
            For Counter As Integer = 0 To 27
                ' Table 5 starts right after table 3's 18 slots (7728496 + 36 = 7728532), and its
                ' 28 slots end at 7728588.
                seekTo = (Counter * 2) + 7728532
                binImport = New System.IO.BinaryReader(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))
                binImport.BaseStream.Seek(seekTo, System.IO.SeekOrigin.Begin)
                TeamId = binImport.ReadUInt16
                For i As Integer = 0 To MainForm.TeamIDDataList.Items.Count - 1
                    If TeamId = MainForm.TeamIDDataList.Items.Item(i).ToString Then
                        LeagueTeamsList.Items.Add(MainForm.TeamList.Items.Item(i).ToString())
                        ID_List.Items.Add(MainForm.TeamIDDataList.Items.Item(i).ToString())
                        Exit For
                    End If
                Next
                If ID_List.Items.Count = Counter Then LeagueTeamsList.Items.Add(TeamId) : ID_List.Items.Add(TeamId)
                binImport.Close()
            Next
        ElseIf index = 6 Then
            Dim TeamId As String
            Dim binImport As System.IO.BinaryReader
            Dim seekTo As String
            For Counter As Integer = 0 To 1
                ' Table 6's two slots are at 7728612 and 7728614.
                seekTo = (Counter * 2) + 7728612
                binImport = New System.IO.BinaryReader(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))
                binImport.BaseStream.Seek(seekTo, System.IO.SeekOrigin.Begin)
                TeamId = binImport.ReadUInt16
                For i As Integer = 0 To MainForm.TeamIDDataList.Items.Count - 1
                    If TeamId = MainForm.TeamIDDataList.Items.Item(i).ToString Then
                        LeagueTeamsList.Items.Add(MainForm.TeamList.Items.Item(i).ToString())
                        ID_List.Items.Add(MainForm.TeamIDDataList.Items.Item(i).ToString())
                        Exit For
                    End If
                Next
                If ID_List.Items.Count = Counter Then LeagueTeamsList.Items.Add(TeamId) : ID_List.Items.Add(TeamId)
                binImport.Close()
            Next
        End If
        Return Nothing
    End Function
    Private Sub LeagueTeamsList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeagueTeamsList.SelectedIndexChanged
        ' Keeps ID_List on the same row as the team list, so btn_Transfer_Click can read the
        ' matching ID row through ID_List.SelectedIndex.
        ID_List.SelectedIndex = LeagueTeamsList.SelectedIndex
    End Sub
    Private Sub btn_Transfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Transfer.Click
        ' With no tree node or no row selected there is nothing to move.
        If TreeView1.SelectedNode Is Nothing Or LeagueTeamsList.SelectedIndex < 0 Then Exit Sub
        ' Any other error in this handler is skipped rather than raised.
        On Error Resume Next
        ' Each TeamList entry whose text equals the selected node's text rewrites the row. With
        ' duplicate names, each match overwrites the previous one and the last match stays. A node
        ' whose text matches no team changes nothing.
        For i As Integer = 0 To MainForm.TeamList.Items.Count - 1
            Dim iTemp As Integer
            Dim oTemp As Object
            If TreeView1.SelectedNode.Text = MainForm.TeamList.Items.Item(i).ToString Then
                iTemp = LeagueTeamsList.SelectedIndex
                oTemp = MainForm.TeamList.Items.Item(i).ToString()
                ' Removing and reinserting at iTemp keeps the row's position, so the slot this row
                ' is saved to does not change.
                LeagueTeamsList.Items.RemoveAt(LeagueTeamsList.SelectedIndex)
                LeagueTeamsList.Items.Insert(iTemp, oTemp)
                ' Setting the index raises LeagueTeamsList_SelectedIndexChanged, which puts
                ' ID_List on the same row before the ID half below reads ID_List.SelectedIndex.
                LeagueTeamsList.SelectedIndex = iTemp

                iTemp = ID_List.SelectedIndex
                ' Index i is used in TeamIDDataList as well, because TeamList and TeamIDDataList
                ' are paired by position, the same pairing LoadStructure relies on.
                oTemp = MainForm.TeamIDDataList.Items.Item(i).ToString()
                ID_List.Items.RemoveAt(ID_List.SelectedIndex)
                ID_List.Items.Insert(iTemp, oTemp)
                ID_List.SelectedIndex = iTemp

            End If

        Next
    End Sub
    Private Sub btn_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Apply.Click
        ' Saves to the table of the current LeagueBox choice, which is the table whose rows are
        ' shown, since changing the choice reloads both lists. If saving throws, the balloon below
        ' is not shown.
        SaveStructure(LeagueBox.SelectedIndex)

        MainForm.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        MainForm.NotifyIcon1.BalloonTipTitle = "OF Manager 2012 - Edit Team"
        MainForm.NotifyIcon1.BalloonTipText = "Successfull Structure Save For :" + LeagueBox.SelectedItem.ToString()
        ' The 2000 is the balloon timeout in milliseconds.
        MainForm.NotifyIcon1.ShowBalloonTip(2000)
    End Sub
    ''' <summary>
    ''' Writes ID_List row n to slot n of the table chosen by index, using the same start offsets
    ''' and slot counts as LoadStructure. It relies on ID_List holding at least as many rows as the
    ''' table has slots, which loading the same index provides because every slot adds exactly one
    ''' row.
    ''' </summary>
    Public Function SaveStructure(ByVal index As Integer)
        If index = 0 Then
            Dim TeamIdUpdate As UInt16
            Dim seekTo As String
            For iCounter As Integer = 0 To 19
                seekTo = (iCounter * 2) + 7728384
                Dim binExport As New System.IO.BinaryWriter(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))
                binExport.BaseStream.Seek(seekTo, System.IO.SeekOrigin.Begin)

                ' The row text is converted to UInt16, so text that is not a whole number from 0
                ' to 65535 raises an error here. Slots written before that point stay written,
                ' because each one's file was already closed.
                TeamIdUpdate = ID_List.Items.Item(iCounter).ToString
                ' BinaryWriter writes the UInt16 as two little-endian bytes, the same layout that
                ' ReadUInt16 reads in LoadStructure.
                binExport.Write(TeamIdUpdate)
                binExport.Close()
            Next
        ElseIf index = 1 Then
            Dim TeamIdUpdate As UInt16
            Dim seekTo As String
            For iCounter As Integer = 0 To 19
                seekTo = (iCounter * 2) + 7728424
                Dim binExport As New System.IO.BinaryWriter(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))
                binExport.BaseStream.Seek(seekTo, System.IO.SeekOrigin.Begin)

                TeamIdUpdate = ID_List.Items.Item(iCounter).ToString
                binExport.Write(TeamIdUpdate)
                binExport.Close()
            Next
        ElseIf index = 2 Then
            Dim TeamIdUpdate As UInt16
            Dim seekTo As String
            For iCounter As Integer = 0 To 15
                seekTo = (iCounter * 2) + 7728464
                Dim binExport As New System.IO.BinaryWriter(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))
                binExport.BaseStream.Seek(seekTo, System.IO.SeekOrigin.Begin)

                TeamIdUpdate = ID_List.Items.Item(iCounter).ToString
                binExport.Write(TeamIdUpdate)
                binExport.Close()
            Next
        ElseIf index = 3 Then
            Dim TeamIdUpdate As UInt16
            Dim seekTo As String
            For iCounter As Integer = 0 To 17
                seekTo = (iCounter * 2) + 7728496
                Dim binExport As New System.IO.BinaryWriter(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))
                binExport.BaseStream.Seek(seekTo, System.IO.SeekOrigin.Begin)

                TeamIdUpdate = ID_List.Items.Item(iCounter).ToString
                binExport.Write(TeamIdUpdate)
                binExport.Close()
            Next
        ElseIf index = 4 Then
            Dim TeamIdUpdate As UInt16
            Dim seekTo As String
            For iCounter As Integer = 0 To 17
                seekTo = (iCounter * 2) + 7728632
                Dim binExport As New System.IO.BinaryWriter(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))
                binExport.BaseStream.Seek(seekTo, System.IO.SeekOrigin.Begin)

                TeamIdUpdate = ID_List.Items.Item(iCounter).ToString
                binExport.Write(TeamIdUpdate)
                binExport.Close()
            Next
        ElseIf index = 5 Then
            Dim TeamIdUpdate As UInt16
            Dim seekTo As String
            For iCounter As Integer = 0 To 27
                seekTo = (iCounter * 2) + 7728532
                Dim binExport As New System.IO.BinaryWriter(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))
                binExport.BaseStream.Seek(seekTo, System.IO.SeekOrigin.Begin)

                TeamIdUpdate = ID_List.Items.Item(iCounter).ToString
                binExport.Write(TeamIdUpdate)
                binExport.Close()
            Next
        ElseIf index = 6 Then
            Dim TeamIdUpdate As UInt16
            Dim seekTo As String
            For iCounter As Integer = 0 To 1
                seekTo = (iCounter * 2) + 7728612
                Dim binExport As New System.IO.BinaryWriter(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))
                binExport.BaseStream.Seek(seekTo, System.IO.SeekOrigin.Begin)

                TeamIdUpdate = ID_List.Items.Item(iCounter).ToString
                binExport.Write(TeamIdUpdate)
                binExport.Close()
            Next
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Asks MainForm to reload team names and rebuild its tree, then copies that tree the same way
    ''' as at load. LeagueTeamsList and ID_List keep their current rows.
    ''' </summary>
    Private Sub btn_RefreshTree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_RefreshTree.Click
        TreeView1.Nodes.Clear()
        MainForm.LoadTeamName(MainForm.TeamList)
        MainForm.AddLeague_Team_Tree()
        For i As Integer = 0 To MainForm.TeamTreeView.Nodes.Count - 1
            TreeView1.Nodes.Add(MainForm.TeamTreeView.Nodes.Item(i).Text)
            For j As Integer = 0 To MainForm.TeamTreeView.Nodes.Item(i).Nodes.Count - 1
                TreeView1.Nodes(i).Nodes.Add(MainForm.TeamTreeView.Nodes.Item(i).Nodes.Item(j).Text)
            Next
        Next
    End Sub
End Class
