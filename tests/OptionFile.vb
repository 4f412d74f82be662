Imports System.IO
Imports System.Text
Imports OF_Manager_12.My.MyProject

''' <summary>
''' Builds a synthetic option file (zeros with the fields filled in, see ../shared/NOTES.md) and
''' opens it in the program as the Open menu does.
''' </summary>
Friend Module OptionFile
    Public Const Length As Integer = &H75EE1C

    Function Player(ByVal i As Integer) As Integer
        Return 1036 + 228 * i
    End Function

    ''' <summary>A player field, relative to the name (SearchManager.Find_PlayerOffset).</summary>
    Function PlayerField(ByVal i As Integer, ByVal Relative As Integer) As Integer
        Return Player(i) + 50 + Relative
    End Function

    Function Team(ByVal t As Integer) As Integer
        Return 4388288 + 1460 * t
    End Function

    ''' <summary>The squad, kit and tactics blocks of the team at place p of the tree (the
    ''' program's placeholder offset tables).</summary>
    Function Squad(ByVal p As Integer) As Integer
        Return 5242880 + 192 * p
    End Function

    Function Kit(ByVal p As Integer) As Integer
        Return 5373952 + 320 * p
    End Function

    Function Tactics(ByVal p As Integer) As Integer
        Return 5505024 + 2304 * p
    End Function

    Sub PutText(ByVal Data() As Byte, ByVal Offset As Integer, ByVal Text As String)
        Dim Bytes = Encoding.UTF8.GetBytes(Text)
        Array.Copy(Bytes, 0, Data, Offset, Bytes.Length)
    End Sub

    Sub PutUInt16(ByVal Data() As Byte, ByVal Offset As Integer, ByVal Value As Integer)
        Data(Offset) = CByte(Value And 255) : Data(Offset + 1) = CByte(Value >> 8)
    End Sub

    ''' <summary>Players 0..39 are named, every player has ID i + 1, player 3 has face 10 and player 4
    ''' hair 20; teams t have ID 100 + t, Premier League slots hold teams 300..319; every team has no
    ''' kit texture (-1) but the first of the tree (5); byte 788 is datapack 200.</summary>
    Function Sample() As Byte()
        Dim Data(Length - 1) As Byte
        For i = 0 To 8010
            PutUInt16(Data, Player(i), i + 1)
        Next
        For i = 0 To 39
            PutText(Data, Player(i) + 50, "Player " & i.ToString("00"))
        Next
        For t = 0 To 347
            For L = 0 To 19
                PutText(Data, Team(t) + 72 * L, "Team " & t.ToString("000") & If(L = 0, "", " L" & L))
            Next
            PutText(Data, Team(t) + 1440, "T" & (t Mod 100).ToString("00"))
            PutUInt16(Data, Team(t) + 1444, 100 + t)
        Next
        For i = 0 To 20
            PutText(Data, &H4E6C30 + 196 * i, "League " & i)
        Next
        For i = 0 To 14
            PutText(Data, 5118482 + 194 * i, "Stadium " & i)
        Next
        For k = 0 To 19
            PutUInt16(Data, &H75ED00 + 2 * k, 400 + k)
        Next
        For i = 0 To 39
            PutUInt16(Data, PlayerField(i, 114), 76 * 128)
        Next
        ' Player 7 has a value in every field the Players tab and the editor show.
        PutText(Data, PlayerField(7, 46), "SEVEN")
        PutUInt16(Data, PlayerField(7, 62), 3)
        Data(PlayerField(7, 66)) = 4
        Data(PlayerField(7, 70)) = 105
        Data(PlayerField(7, 71)) = 57
        For k = 72 To 97
            Data(PlayerField(7, k)) = 60
        Next
        Data(PlayerField(7, 72)) = 208
        Data(PlayerField(7, 93)) = 77
        Data(PlayerField(7, 98)) = 69
        Data(PlayerField(7, 101)) = 5
        Data(PlayerField(7, 102)) = 9
        Data(PlayerField(7, 155)) = 14
        PutUInt16(Data, PlayerField(7, 166), 1165)
        Data(PlayerField(7, 168)) = 10
        Data(PlayerField(7, 169)) = &H5A
        Data(PlayerField(7, 174)) = 32
        PutUInt16(Data, PlayerField(3, 120), 10)
        Data(PlayerField(3, 168)) = 48
        PutUInt16(Data, PlayerField(4, 118), 20)
        Data(PlayerField(4, 117)) = 64
        For p = 0 To 347
            PutUInt16(Data, Kit(p) + 2, If(p = 0, 5, &HFFFF))
        Next
        ' The first team of the tree (Team 020) has players 0 to 13 with shirt numbers 10 to 23, the
        ' second (Team 008) players 20 to 31 with numbers 30 to 41, Team 021 (place 12) players 40
        ' to 51.
        For i = 0 To 13
            PutUInt16(Data, Squad(0) + 4 + 4 * i, i + 1)
            Data(Squad(0) + 132 + i) = CByte(10 + i)
        Next
        For i = 0 To 11
            PutUInt16(Data, Squad(1) + 4 + 4 * i, i + 21)
            Data(Squad(1) + 132 + i) = CByte(30 + i)
        Next
        For i = 0 To 11
            PutUInt16(Data, Squad(12) + 4 + 4 * i, i + 41)
            Data(Squad(12) + 132 + i) = CByte(1 + i)
        Next
        For i = 14 To 31
            Data(Squad(0) + 132 + i) = 255
        Next
        For i = 12 To 31
            Data(Squad(1) + 132 + i) = 255
            Data(Squad(12) + 132 + i) = 255
        Next
        ' Team 020's kits and tactics; Team 021 (place 12 in the tree) has goalkeeper kit model 9.
        Data(Kit(0) + 104) = 3
        Data(Kit(0) + 102) = 7
        Data(Kit(0) + 73) = 1
        Data(Kit(0) + 94) = 20
        Data(Kit(0) + 206) = 4
        Data(Kit(0) + 282) = 2
        Data(Kit(12) + 102) = 9
        For k = 0 To 7
            Data(Tactics(0) + 1606 + k) = CByte(1 + k)
        Next
        For k = 0 To 6
            Data(Tactics(0) + 1618 + k) = CByte(1 + k)
        Next
        Data(Tactics(0) + 1624) = 10
        Data(788) = 200
        Return Data
    End Function

    ''' <summary>A path that does not exist yet, in a new empty folder (so a file dialog's name box
    ''' offers no other names).</summary>
    Function NewPath(ByVal Name As String) As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName & "/" & Name
    End Function

    ''' <summary>Writes Data encrypted with the cipher stand-in to a new file.</summary>
    Function Save(ByVal Data() As Byte) As String
        Dim Copy = CType(Data.Clone(), Byte())
        OF_Manager_12.MainForm.Program._encrypt(Copy, Copy.Length)
        Dim Target = NewPath("option.bin")
        File.WriteAllBytes(Target, Copy)
        Return Target
    End Function

    ''' <summary>Opens the file in the main window and waits for the load to finish (the Turbo
    ''' question answered as given).</summary>
    Sub Load(ByVal Path As String, Optional ByVal Turbo As DialogResult = DialogResult.No)
        Forms.MainForm.Show()
        Dim Reply As New Answer(Turbo)
        Forms.MainForm.OpenOptionFile(Path)
        Ui.WaitFor(Function() Forms.MainForm.TabControl1.Enabled, 120)
    End Sub

    Function WorkingCopy() As Byte()
        Return File.ReadAllBytes(Forms.MainForm.Open.FileName)
    End Function
End Module
