' Loads the data file chosen in Open into complete_OF and fills the form's lists from fixed-size
' records at fixed byte offsets. LoadAll_Data makes one pass over the player indexes. It reads a
' player at each index, a team at indexes below 348 and a league at indexes below 21, then reads a
' version byte. After that it hands off to DataWorker1 or tmrLoad. LoadPlayerName and LoadTeamName
' reload only the player or the team part. Within each group the lists are filled in step, so
' position i in one list matches position i in the others.
Imports System.Drawing.Imaging
Imports System.Text
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the value of SinglePlayer.
    ''' </summary>
    Protected SingleP As Byte()
    ''' <summary>
    ''' Holds every byte of the file and is shared by all instances. Each loader reads it again
    ''' before taking records from it.
    ''' </summary>
    Public Shared complete_OF As Byte()
    Private PlayerName As String
    ''' <summary>
    ''' The last player record ends at 1036 + 8011 * 228 = 1,827,544, which is below the first team
    ''' record at 4388288.
    ''' </summary>
    Private Shared _playersCount As Integer = 8011
    Public Shared _playersSIZE As Integer = 228
    Public Shared _playersStartOFFSET As Integer = 1036

    Public WithEvents TeamList As System.Windows.Forms.ListBox
    Friend WithEvents datapackVersion As System.Windows.Forms.ComboBox
    Friend WithEvents btn_SubmitOfVersionChange As System.Windows.Forms.Button
    Friend WithEvents lblDatapack As System.Windows.Forms.ToolStripStatusLabel

    Public Function LoadAll_Data()

        complete_OF = File.ReadAllBytes(Me.Open.FileName)
        Me.Need_Find.Text = "No"
        Me.PlayerList.Items.Clear()
        lstPlayer_Temp.Items.Clear()
        Me.lst_PlayerID.Items.Clear()

        ' Team i begins at StartTeam + i * 1460, so team 2 begins at 4388288 + 2920 = 4391208.
        Dim TeamRecordSize As Integer = 1460
        Dim StartTeam As Integer = 4388288

        Me.Team_PLUS_PL_USE.Items.Clear()
        Me.ComboBox2.Items.Clear()

        Me.TeamList.Items.Clear()

        complete_OF = File.ReadAllBytes(Me.Open.FileName)

        Me.TeamIDDataList.Items.Clear()

        Me.LeagueList.Items.Clear()
        'OK Read league name And put in list box
        Dim league_name_arr As String() = New String(20) {}
        Me.StadiumLists.Items.Clear()

        ' A shown list redraws on every Add unless its update is deferred.
        Me.PlayerList.BeginUpdate()

        ' Teams and leagues are read inside this player loop, so _playersCount must stay at 348 or
        ' more or the team and league lists come up short.
        For I As Integer = 0 To _playersCount - 1

            Proc_Find(I)

            ' A new buffer is made for each record, so each iteration replaces SinglePlayer.
            Me.SinglePlayer = New Byte(_playersSIZE - 1) {}
            System.Buffer.BlockCopy(complete_OF, _playersStartOFFSET + I * _playersSIZE, Me.SinglePlayer, 0, _playersSIZE)

            ' The name is the 46 bytes at record offset 50, cut at the first null. If all 46 bytes
            ' are null the name is "", and player 7 is then listed as "<unnamed_ 0007>".
            Me.PlayerName = System.Text.Encoding.UTF8.GetString(Me.SinglePlayer, 50, 46).Split(New Char() {ControlChars.NullChar})(0)
            If Me.PlayerName = "" Then

                Me.PlayerList.Items.Add("<unnamed_ " & I.ToString("0000") & ">")
                lstPlayer_Temp.Items.Add("<unnamed_ " & I.ToString("0000") & ">")

            Else
                Me.PlayerList.Items.Add(Me.PlayerName)

                lstPlayer_Temp.Items.Add(Me.PlayerName)

            End If

            Dim binary_reader_Player_ID As New BinaryReader(File.Open(Me.Open.FileName, FileMode.Open))
            ' The ID is the record's first four bytes: player 3's is at 1036 + 3 * 228 = 1720.
            binary_reader_Player_ID.BaseStream.Seek(_playersStartOFFSET + I * _playersSIZE, SeekOrigin.Begin)
            ' ReadInt32 reads little-endian, and the list stores the ID as its decimal text.
            Dim PlayerID As String = binary_reader_Player_ID.ReadInt32
            Me.lst_PlayerID.Items.Add(PlayerID)

            binary_reader_Player_ID.Close()

            If I < 348 Then
                ' A team name is at most the first 70 bytes of its record, cut at the first null.
                Dim teamname As String = System.Text.Encoding.UTF8.GetString(complete_OF, StartTeam + I * TeamRecordSize, 70).Split(New Char() {ControlChars.NullChar})(0)
                'TeamName

                Me.TeamList.Items.Add(teamname)
                Me.ComboBox2.Items.Add(teamname)
                Me.Team_PLUS_PL_USE.Items.Add(teamname)

                Dim binary_reader_TeamID As New BinaryReader(File.Open(Me.Open.FileName, FileMode.Open))
                ' The team ID is a UInt16 at byte 1444 of the record, so team 0's ID is read at
                ' 4389732.
                binary_reader_TeamID.BaseStream.Seek(StartTeam + I * TeamRecordSize + 1444, SeekOrigin.Begin)
                Me.TeamIDDataList.Items.Add(binary_reader_TeamID.ReadUInt16)

                binary_reader_TeamID.Close()
            End If

            If I < 21 Then
                ' League records are 196 bytes apart and their offsets are passed as decimal text,
                ' so league 1 passes "5139700".
                league_name_arr(I) = DataManager.League.Name(CStr(5139504 + (I * 196)), league_name_arr(I), False)
                If league_name_arr(I) = "" Then

                    ' A nameless league is numbered by its place in the list, so the third entry
                    ' reads "League - 3".
                    Me.LeagueList.Items.Add("League - " & _
                                                (Me.LeagueList.Items.Count + 1))
                Else

                    Me.LeagueList.Items.Add(league_name_arr(I))

                End If
            End If

        Next
        Me.PlayerList.EndUpdate()

        Dim binary_reader_game_version As New BinaryReader(File.Open(Me.Open.FileName, FileMode.Open))
        binary_reader_game_version.BaseStream.Seek(788, SeekOrigin.Begin)
        Dim game_version As Byte = binary_reader_game_version.ReadByte

        ' The version byte at 788 chooses the index: 200 gives 2, 100 gives 1 and anything else
        ' gives 0. datapackVersion therefore needs at least three items.
        If game_version = 200 Then
            datapackVersion.SelectedIndex = 2
        ElseIf game_version = 100 Then
            datapackVersion.SelectedIndex = 1
        Else
            datapackVersion.SelectedIndex = 0
        End If
        binary_reader_game_version.Close()

        lblPlayerCount.Text = Me.PlayerList.Items.Count & " - Player Loaded &"
        lblTeamCount.Text = Me.TeamList.Items.Count & " - Team Loaded"
        ' SelectedItem has a value here because SelectedIndex was just set.
        lblDatapack.Text = "OF Version Is : " & datapackVersion.SelectedItem.ToString

        StadiumName()

        AddLeague_Team_Tree()

        ' If the answer is Yes, DataWorker1 runs in the background. If it is No, PB.Value is set
        ' to 0 and tmrLoad is started.
        If MsgBox("Do you want to have player name's in front of his own ID for face or hair & Team name's in front of its Kit ID ?" & vbNewLine & "For Example : 145[MESSI] | 5792 - 5793 -  Dt0c.img [FC BARCELONA]", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Turbo Proccess") = MsgBoxResult.Yes Then

            Me.DataWorker1.RunWorkerAsync()
        Else
            Me.PB.Value = 0
            Me.tmrLoad.Enabled = True

        End If
    End Function

    ''' <summary>
    ''' Reports the load's progress in percent through LoadWorker1, once per percent.
    ''' </summary>
    Private Sub Proc_Find(ByVal I As Integer)
        ' A report is sent only when the integer percent changes. With 8011 players, I = 80 gives
        ' 8100 \ 8011 = 1 against 8000 \ 8011 = 0, so 1 is reported. I = 8010 reports 100.
        If (I + 1) * 100 \ _playersCount <> I * 100 \ _playersCount Then
            LoadWorker1.ReportProgress((I + 1) * 100 \ _playersCount)
        End If
    End Sub

    ''' <summary>
    ''' Both player loaders set this to a new array for each record.
    ''' </summary>
    Public Property SinglePlayer() As Byte()
        Get
            Return SingleP
        End Get
        Set(ByVal value As Byte())
            SingleP = value
        End Set
    End Property

    ''' <summary>
    ''' Rebuilds only the three player lists. It adds each index first and then replaces it with the
    ''' name.
    ''' </summary>
    Public Function LoadPlayerName()

        Me.Need_Find.Text = "No"
        Me.PlayerList.Items.Clear()
        lstPlayer_Temp.Items.Clear()
        Me.lst_PlayerID.Items.Clear()

        complete_OF = File.ReadAllBytes(Me.Open.FileName)

        Me.PlayerList.BeginUpdate()
        For I As Integer = 0 To _playersCount - 1

            Me.PlayerList.Items.Add(I)
            lstPlayer_Temp.Items.Add(I)

            Me.SinglePlayer = New Byte(_playersSIZE - 1) {}
            System.Buffer.BlockCopy(complete_OF, _playersStartOFFSET + I * _playersSIZE, Me.SinglePlayer, 0, _playersSIZE)

            Me.PlayerName = System.Text.Encoding.UTF8.GetString(Me.SinglePlayer, 50, 46).Split(New Char() {ControlChars.NullChar})(0)
            If Me.PlayerName = "" Then

                ' For an unnamed player only PlayerList gets the placeholder. lstPlayer_Temp keeps
                ' the index number.
                Me.PlayerList.Items(I) = "<unnamed_ " & I.ToString("0000") & ">"

            Else
                Me.PlayerList.Items(I) = Me.PlayerName

                lstPlayer_Temp.Items(I) = Me.PlayerName

            End If

            Dim binary_reader_Player_ID As New BinaryReader(File.Open(Me.Open.FileName, FileMode.Open))
            binary_reader_Player_ID.BaseStream.Seek(_playersStartOFFSET + I * _playersSIZE, SeekOrigin.Begin)
            ' Here the list item is the UInt32 value itself, where LoadAll_Data stores the ID as
            ' text.
            Me.lst_PlayerID.Items.Add(binary_reader_Player_ID.ReadUInt32)

            binary_reader_Player_ID.Close()

        Next
        Me.PlayerList.EndUpdate()

    End Function

    ''' <summary>
    ''' Fills the given ListBox, ComboBox2 and TeamIDDataList in step. Team_PLUS_PL_USE is left
    ''' unchanged.
    ''' </summary>
    Public Sub LoadTeamName(ByVal TeamListView As ListBox)

        Dim TeamRecordSize As Integer = 1460
        Dim StartTeam As Integer = 4388288

        Me.ComboBox2.Items.Clear()

        TeamListView.Items.Clear()

        complete_OF = File.ReadAllBytes(Me.Open.FileName)

        Me.TeamIDDataList.Items.Clear()

        ' Covers the same 348 teams as the I < 348 check in LoadAll_Data.
        For I As Integer = 0 To 347
            Dim teamname As String = System.Text.Encoding.UTF8.GetString(complete_OF, StartTeam + I * TeamRecordSize, 70).Split(New Char() {ControlChars.NullChar})(0)
            'TeamName

            TeamListView.Items.Add(teamname)
            Me.ComboBox2.Items.Add(teamname)

            Dim binary_reader_TeamID As New BinaryReader(File.Open(Me.Open.FileName, FileMode.Open))
            binary_reader_TeamID.BaseStream.Seek(StartTeam + I * TeamRecordSize + 1444, SeekOrigin.Begin)
            Me.TeamIDDataList.Items.Add(binary_reader_TeamID.ReadUInt16)

            binary_reader_TeamID.Close()

        Next

    End Sub
End Class
