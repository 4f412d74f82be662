' Builds the team tree in TeamTreeView, then copies every team name from it into the form's team
' selection lists. Root nodes are added in a fixed order. Each root is filled either from
' hard-coded positions in TeamList, or by reading 16-bit team IDs from fixed offsets in the file
' named by Open.FileName and matching them against TeamIDDataList. Children are attached by root
' index, so the order of the root adds is what links each block to its root. PB advances
' throughout, and On Error Resume Next makes any failing statement be skipped while the rest
' continues.
Imports System.IO
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expects TeamList and TeamIDDataList to be parallel lists, so that position i in one
    ''' describes the same team as position i in the other. Also expects LeagueList to hold at least
    ''' 21 items and Open.FileName to name a readable file. No value is ever assigned to the
    ''' function, so callers receive Nothing.
    ''' </summary>
    Public Function AddLeague_Team_Tree()
        '##############################################################################################################################################

        On Error Resume Next
        ' Clearing first keeps repeated calls from stacking duplicate roots, and makes the first
        ' root added here index 0, which the hard-coded Nodes(0) to Nodes(15) references rely on.
        TeamTreeView.Nodes.Clear()

        'Eroup
        TeamTreeView.Nodes.Add("Eroupe")

        ' Each child is the text of TeamList at a fixed position, so this group depends on
        ' TeamList's order. If a position is beyond the list's end, that one Add raises an error,
        ' is skipped, and the group is shorter.
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(20).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(8).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(198).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(25).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(23).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(12).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(14).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(4).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(17).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(7).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(13).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(26).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(21).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(0).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(197).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(11).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(236).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(9).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(1).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(15).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(18).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(5).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(24).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(29).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(2).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(235).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(19).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(22).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(6).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(16).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(10).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(27).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(28).ToString)
        TeamTreeView.Nodes(0).Nodes.Add(TeamList.Items(3).ToString)

        'Africa
        TeamTreeView.Nodes.Add("Africa")

        ' Same pattern as the first group, under root index 1. The positions are not in ascending
        ' order, so the tree order follows these lines, not TeamList.
        TeamTreeView.Nodes(1).Nodes.Add(TeamList.Items(185).ToString)
        TeamTreeView.Nodes(1).Nodes.Add(TeamList.Items(186).ToString)
        TeamTreeView.Nodes(1).Nodes.Add(TeamList.Items(34).ToString)
        TeamTreeView.Nodes(1).Nodes.Add(TeamList.Items(187).ToString)
        TeamTreeView.Nodes(1).Nodes.Add(TeamList.Items(32).ToString)
        TeamTreeView.Nodes(1).Nodes.Add(TeamList.Items(188).ToString)
        TeamTreeView.Nodes(1).Nodes.Add(TeamList.Items(189).ToString)
        TeamTreeView.Nodes(1).Nodes.Add(TeamList.Items(190).ToString)
        TeamTreeView.Nodes(1).Nodes.Add(TeamList.Items(30).ToString)
        TeamTreeView.Nodes(1).Nodes.Add(TeamList.Items(33).ToString)
        TeamTreeView.Nodes(1).Nodes.Add(TeamList.Items(36).ToString)
        TeamTreeView.Nodes(1).Nodes.Add(TeamList.Items(35).ToString)
        TeamTreeView.Nodes(1).Nodes.Add(TeamList.Items(191).ToString)
        TeamTreeView.Nodes(1).Nodes.Add(TeamList.Items(31).ToString)

        'The Americas
        TeamTreeView.Nodes.Add("The Americas")

        ' Root index 2, filled from fixed TeamList positions in the order written here.
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(192).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(39).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(40).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(38).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(193).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(37).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(47).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(194).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(42).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(44).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(41).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(48).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(45).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(43).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(46).ToString)
        TeamTreeView.Nodes(2).Nodes.Add(TeamList.Items(195).ToString)

        'Asia - Ocenia
        TeamTreeView.Nodes.Add("Asia - Ocenia")

        ' Root index 3, again from fixed TeamList positions.
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(54).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(176).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(51).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(52).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(177).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(55).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(178).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(180).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(179).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(181).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(53).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(50).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(182).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(183).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(184).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(199).ToString)
        TeamTreeView.Nodes(3).Nodes.Add(TeamList.Items(196).ToString)

        'Classic Teams
        TeamTreeView.Nodes.Add("Classic Teams")

        ' Root index 4, which takes the seven consecutive TeamList positions 169 to 175.
        TeamTreeView.Nodes(4).Nodes.Add(TeamList.Items(169).ToString)
        TeamTreeView.Nodes(4).Nodes.Add(TeamList.Items(170).ToString)
        TeamTreeView.Nodes(4).Nodes.Add(TeamList.Items(171).ToString)
        TeamTreeView.Nodes(4).Nodes.Add(TeamList.Items(172).ToString)
        TeamTreeView.Nodes(4).Nodes.Add(TeamList.Items(173).ToString)
        TeamTreeView.Nodes(4).Nodes.Add(TeamList.Items(174).ToString)
        TeamTreeView.Nodes(4).Nodes.Add(TeamList.Items(175).ToString)

        ' Items still reading "League - 1" are treated as unnamed and get the built-in title. Any
        ' other text in LeagueList item 0 becomes the root's title instead. This root becomes
        ' index 5.
        If LeagueList.Items(0).ToString = "League - 1" Then
            TeamTreeView.Nodes.Add("Barclays Premier League")
        Else TeamTreeView.Nodes.Add(LeagueList.Items(0).ToString)
        End If

        ' Reads 20 consecutive 2-byte team IDs and adds the name of each matching team under root
        ' 5, in file order.
        For k1 As Integer = 0 To 19

            ' ProgressBar.Value is an Integer, so the Double sum is rounded on assignment. For k1
            ' from 0 to 4 the added part is below 0.5 and is lost. For 5 to 14 it adds 1, and for
            ' 15 to 19 it adds 2 (19 / 9.4 is about 2.02). Over the loop that adds 20 in total. If
            ' the sum passes the bar's Maximum, the assignment fails and is skipped.
            PB.Value = PB.Value + k1 / 9.4
            ' Each ID is two bytes wide, so entry k sits at &H75ED00 + 2k; for example, k1 = 3
            ' gives &H75ED06. The offset is carried as a String and converted back to a number by
            ' Seek.
            Dim h1 As String = k1 * 2 + &H75ED00

            Dim FS1 As IO.BinaryReader
            ' The file is opened fresh on every pass and closed at the end of it. If the open
            ' fails, the Seek, read and Close that follow also fail and are skipped.
            FS1 = New IO.BinaryReader(IO.File.Open(Open.FileName, FileMode.Open))
            FS1.BaseStream.Seek(h1, SeekOrigin.Begin)
            ' ReadUInt16 reads two bytes little-endian. The value is kept as its decimal text so
            ' it can be compared with the text of the TeamIDDataList items.
            Dim LID1 As String = FS1.ReadUInt16
            ' Scans the whole of TeamIDDataList instead of stopping at the first hit. An ID that
            ' appears more than once adds a name for every match, and an ID with no match adds
            ' nothing.
            For i1 As Integer = 0 To TeamIDDataList.Items.Count - 1
                If LID1 = TeamIDDataList.Items(i1).ToString Then
                    ' Relies on the parallel lists: the matching position in TeamIDDataList is
                    ' used directly as the position of the name in TeamList.
                    TeamTreeView.Nodes(5).Nodes.Add(TeamList.Items(i1).ToString)
                End If
            Next
            ' Closing before the next pass releases the file, so the next File.Open on the same
            ' path can succeed.
            FS1.Close()
        Next k1

        '##############################################################################################################################################

        If LeagueList.Items(2).ToString = "League - 3" Then
            ' Placeholder check as above, for LeagueList item 2. This root is index 6.
            TeamTreeView.Nodes.Add("Ligue 1")
        Else TeamTreeView.Nodes.Add(LeagueList.Items(2).ToString)
        End If

        ' Root 6 is filled from fixed TeamList positions, not from the file. Positions up to 344
        ' are used, so TeamList must be that long for the last entries to appear.
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(113).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(97).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(67).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(225).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(164).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(224).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(344).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(114).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(165).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(98).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(65).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(115).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(166).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(116).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(66).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(117).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(167).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(118).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(119).ToString)
        TeamTreeView.Nodes(6).Nodes.Add(TeamList.Items(234).ToString)

        '##############################################################################################################################################

        If LeagueList.Items(8).ToString = "League - 9" Then
            ' Placeholder check for LeagueList item 8, giving root index 7.
            TeamTreeView.Nodes.Add("Serie A")
        Else TeamTreeView.Nodes.Add(LeagueList.Items(8).ToString)
        End If

        ' Same read-and-match loop as root 5, for root 7, with 20 entries.
        For k2 As Integer = 0 To 19

            ' Adds 20 to PB over the loop by the same rounding as the first loop.
            PB.Value = PB.Value + k2 / 9.4
            ' &H75ED28 is &H75ED00 plus 40, so this 20-entry table starts right after the first
            ' one and runs to &H75ED4E.
            Dim h2 As String = k2 * 2 + &H75ED28

            Dim FS2 As IO.BinaryReader
            ' Opened anew on each pass and closed at the end of that pass, as in the first loop.
            FS2 = New IO.BinaryReader(IO.File.Open(Open.FileName, FileMode.Open))
            FS2.BaseStream.Seek(h2, SeekOrigin.Begin)
            Dim LID2 As String = FS2.ReadUInt16
            For i2 As Integer = 0 To TeamIDDataList.Items.Count - 1
                ' String comparison of the file ID's decimal text with each item's text. Every
                ' match adds the TeamList name at the same position under root 7.
                If LID2 = TeamIDDataList.Items(i2).ToString Then
                    TeamTreeView.Nodes(7).Nodes.Add(TeamList.Items(i2).ToString)
                End If
            Next
            FS2.Close()
        Next k2

        '##############################################################################################################################################

        If LeagueList.Items(6).ToString = "League - 7" Then
            ' Placeholder check for LeagueList item 6, giving root index 8.
            TeamTreeView.Nodes.Add("Eredivisie")
        Else TeamTreeView.Nodes.Add(LeagueList.Items(6).ToString)
        End If

        ' Root 8 is filled from fixed TeamList positions.
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(125).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(68).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(124).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(152).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(69).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(151).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(126).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(127).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(153).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(128).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(129).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(70).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(134).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(130).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(131).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(132).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(133).ToString)
        TeamTreeView.Nodes(8).Nodes.Add(TeamList.Items(154).ToString)

        '##############################################################################################################################################

        If LeagueList.Items(10).ToString = "League - 11" Then
            ' Placeholder check for LeagueList item 10, giving root index 9.
            TeamTreeView.Nodes.Add("Liga BBVA")
        Else TeamTreeView.Nodes.Add(LeagueList.Items(10).ToString)
        End If

        ' Root 9 is filled from fixed TeamList positions in the order written.
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(135).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(90).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(136).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(62).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(155).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(246).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(157).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(137).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(138).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(139).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(158).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(105).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(140).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(63).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(106).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(141).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(156).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(64).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(142).ToString)
        TeamTreeView.Nodes(9).Nodes.Add(TeamList.Items(143).ToString)

        '##############################################################################################################################################

        On Error Resume Next


        ' Placeholder check for LeagueList item 12, giving root index 10.
        If LeagueList.Items(12).ToString = "League - 13" Then
            TeamTreeView.Nodes.Add("Liga ZON Sagres")
        Else TeamTreeView.Nodes.Add(LeagueList.Items(12).ToString)
        End If

        ' Reads 16 IDs, from &H75ED50 to &H75ED6E, directly after the table read for root 7.
        ' Progress rises by 12 here: 10 steps of 1, plus 2 at k3 = 15.
        For k3 As Integer = 0 To 15

            PB.Value = PB.Value + k3 / 9.4
            Dim h3 As String = k3 * 2 + &H75ED50

            Dim FS3 As IO.BinaryReader
            ' Same open, seek, read, match and close sequence as the earlier loops.
            FS3 = New IO.BinaryReader(IO.File.Open(Open.FileName, FileMode.Open))
            FS3.BaseStream.Seek(h3, SeekOrigin.Begin)
            Dim LID3 As String = FS3.ReadUInt16
            For i3 As Integer = 0 To TeamIDDataList.Items.Count - 1
                ' Each ID match adds the name at the same TeamList position under root 10.
                If LID3 = TeamIDDataList.Items(i3).ToString Then
                    TeamTreeView.Nodes(10).Nodes.Add(TeamList.Items(i3).ToString)
                End If
            Next
            FS3.Close()
        Next k3

        '##############################################################################################################################################

        If LeagueList.Items(4).ToString = "League - 5" Then
            ' Placeholder check for LeagueList item 4, giving root index 11.
            TeamTreeView.Nodes.Add("PES League")
        Else TeamTreeView.Nodes.Add(LeagueList.Items(4).ToString)
        End If

        ' Reads 18 IDs, from &H75ED70 to &H75ED92, right after the previous table. Progress rises
        ' by 16: 10 from k4 = 5 to 14, and 2 each for k4 = 15 to 17.
        For k4 As Integer = 0 To 17

            PB.Value = PB.Value + k4 / 9.4
            Dim h4 As String = k4 * 2 + &H75ED70

            Dim FS4 As IO.BinaryReader
            ' Opened anew on each pass and closed at the end of that pass, as in the other loops.
            FS4 = New IO.BinaryReader(IO.File.Open(Open.FileName, FileMode.Open))
            FS4.BaseStream.Seek(h4, SeekOrigin.Begin)
            Dim LID4 As String = FS4.ReadUInt16
            For i4 As Integer = 0 To TeamIDDataList.Items.Count - 1
                ' Each ID match adds the name at the same TeamList position under root 11.
                If LID4 = TeamIDDataList.Items(i4).ToString Then
                    TeamTreeView.Nodes(11).Nodes.Add(TeamList.Items(i4).ToString)
                End If
            Next
            FS4.Close()
        Next k4

        '##############################################################################################################################################

        If LeagueList.Items(20).ToString = "League - 21" Then
            ' Placeholder check for LeagueList item 20, giving root index 12.
            TeamTreeView.Nodes.Add("D2 League")
        Else TeamTreeView.Nodes.Add(LeagueList.Items(20).ToString)
        End If

        ' Reads 18 IDs starting at &H75EDF8 and ending at &H75EE1A. That is the highest offset
        ' read in this method, even though this root is added before the next two.
        For k5 As Integer = 0 To 17

            PB.Value = PB.Value + k5 / 9.4
            Dim h5 As String = k5 * 2 + &H75EDF8

            Dim FS5 As IO.BinaryReader
            ' Opened anew on each pass and closed at the end of that pass, as in the other loops.
            FS5 = New IO.BinaryReader(IO.File.Open(Open.FileName, FileMode.Open))
            FS5.BaseStream.Seek(h5, SeekOrigin.Begin)
            Dim LID5 As String = FS5.ReadUInt16
            For i5 As Integer = 0 To TeamIDDataList.Items.Count - 1
                ' Each ID match adds the name at the same TeamList position under root 12.
                If LID5 = TeamIDDataList.Items(i5).ToString Then
                    TeamTreeView.Nodes(12).Nodes.Add(TeamList.Items(i5).ToString)
                End If
            Next
            FS5.Close()
        Next k5

        '##############################################################################################################################################

        TeamTreeView.Nodes.Add("Other European Teams")

        ' Root 13 has a fixed title, with no LeagueList lookup. It reads 28 IDs, from &H75ED94 to
        ' &H75EDCA, directly after the table read for root 11. Progress rises by 40: 10, plus 9
        ' steps of 2 for k12 = 15 to 23, plus 4 steps of 3 for k12 = 24 to 27.
        For k12 As Integer = 0 To 27

            PB.Value = PB.Value + k12 / 9.4
            Dim h12 As String = k12 * 2 + &H75ED94

            Dim FS12 As IO.BinaryReader
            ' Opened anew on each pass and closed at the end of that pass, as in the other loops.
            FS12 = New IO.BinaryReader(IO.File.Open(Open.FileName, FileMode.Open))
            FS12.BaseStream.Seek(h12, SeekOrigin.Begin)
            Dim LID12 As String = FS12.ReadUInt16
            For i12 As Integer = 0 To TeamIDDataList.Items.Count - 1
                ' Each ID match adds the name at the same TeamList position under root 13.
                If LID12 = TeamIDDataList.Items(i12).ToString Then
                    TeamTreeView.Nodes(13).Nodes.Add(TeamList.Items(i12).ToString)
                End If
            Next
            FS12.Close()
        Next k12

        '##############################################################################################################################################

        TeamTreeView.Nodes.Add("Other Latin American Teams")

        ' Root 14 reads only two IDs, at &H75EDE4 and &H75EDE6. Both progress additions (0 and
        ' about 0.11) round away, so PB does not move here.
        For k13 As Integer = 0 To 1

            PB.Value = PB.Value + k13 / 9.4
            Dim h13 As String = k13 * 2 + &H75EDE4

            Dim FS13 As IO.BinaryReader
            ' Opened anew on each pass and closed at the end of that pass, as in the other loops.
            FS13 = New IO.BinaryReader(IO.File.Open(Open.FileName, FileMode.Open))
            FS13.BaseStream.Seek(h13, SeekOrigin.Begin)
            Dim LID13 As String = FS13.ReadUInt16
            For i13 As Integer = 0 To TeamIDDataList.Items.Count - 1
                ' Each ID match adds the name at the same TeamList position under root 14.
                If LID13 = TeamIDDataList.Items(i13).ToString Then
                    TeamTreeView.Nodes(14).Nodes.Add(TeamList.Items(i13).ToString)
                End If
            Next
            FS13.Close()
        Next k13

        '##############################################################################################################################################

        TeamTreeView.Nodes.Add("Copa Sanatnder Libertadores")
        ' Root 15 is filled from fixed TeamList positions. Several lie well past 300, so a shorter
        ' TeamList drops those entries through skipped errors.
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(222).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(247).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(248).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(209).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(210).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(267).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(211).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(212).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(304).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(334).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(335).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(213).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(146).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(214).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(215).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(216).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(217).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(218).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(336).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(278).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(337).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(306).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(305).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(307).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(282).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(265).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(219).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(283).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(279).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(308).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(338).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(280).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(339).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(220).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(221).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(281).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(309).ToString)
        TeamTreeView.Nodes(15).Nodes.Add(TeamList.Items(284).ToString)

        ' The five lists are emptied before refilling, so calling this method again does not
        ' duplicate their entries.
        TeamB_Box.Items.Clear()
        TeamA_Box.Items.Clear()
        GeneralTeam_Box.Items.Clear()
        TeamListSorted.Items.Clear()
        Team_PLUS_PL_USE.Items.Clear()

        ' Placed first, this entry makes GeneralTeam_Box indexes one higher than the matching
        ' indexes in the other four lists.
        GeneralTeam_Box.Items.Add("All Players")

        ' Walks the roots in tree order. PB gains about 12 over the 16 roots by the same rounding.
        For i44 As Integer = 0 To TeamTreeView.Nodes.Count - 1
            PB.Value = PB.Value + i44 / 9.4

            ' Only direct children of each root are copied, and root titles are left out. The
            ' lists therefore end up in exactly the tree's child order.
            For y44 As Integer = 0 To TeamTreeView.Nodes(i44).Nodes.Count - 1
                TeamA_Box.Items.Add(TeamTreeView.Nodes(i44).Nodes(y44).Text)

                TeamB_Box.Items.Add(TeamTreeView.Nodes(i44).Nodes(y44).Text)

                GeneralTeam_Box.Items.Add(TeamTreeView.Nodes(i44).Nodes(y44).Text)
                TeamListSorted.Items.Add(TeamTreeView.Nodes(i44).Nodes(y44).Text)
                Team_PLUS_PL_USE.Items.Add(TeamTreeView.Nodes(i44).Nodes(y44).Text)

            Next
        Next

        ' Selects the first entry. In GeneralTeam_Box that is always "All Players". If the tree
        ' ended up with no children, setting index 0 on TeamA_Box or TeamB_Box fails and is
        ' skipped.
        GeneralTeam_Box.SelectedIndex = 0
        TeamA_Box.SelectedIndex = 0
        TeamB_Box.SelectedIndex = 0

    End Function

#Region "Components"

    ''' <summary>
    ''' Receives every team name, in tree order, from AddLeague_Team_Tree. WithEvents lets handlers
    ''' attach to its events with Handles.
    ''' </summary>
    Friend WithEvents TeamListSorted As System.Windows.Forms.ListBox

#End Region
End Class
