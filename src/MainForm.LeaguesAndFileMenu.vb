' Handles the league and stadium name tab and the file menu of the main form. Opening a file
' decrypts it into a working copy under docs\omTemp, remembers the source path in OfFileAdrs and
' reloads every tab through LoadWorker1. League and stadium names are read from and written to
' fixed offsets in that copy through DataManager. Edits in LeagueList stay in the list until the
' accept button runs SaveStadium_League. Each BackgroundWorker's DoWork hands its job back to the
' UI thread with Invoke, so the work itself runs there and the worker only reports completion.
' Both save commands stamp fixed bytes into the copy with Singnature, encrypt it in memory and
' write it out.
Imports System.IO
Imports Skybound.Gecko
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Path of the encrypted file picked in OpenOptionFile. The plain Save command writes back to
    ''' it and the load balloon shows it. It is Nothing until a file has been opened, and Save As
    ''' never changes it.
    ''' </summary>
    Dim OfFileAdrs As String

    ''' <summary>
    ''' Only resets the progress bar and shows a five-second tray balloon; e.Error is not checked
    ''' here.
    ''' </summary>
    Private Sub StadiumWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles StadiumWorker1.RunWorkerCompleted
        PB.Value = 0
        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        NotifyIcon1.BalloonTipTitle = "OF Manager 12"
        NotifyIcon1.BalloonTipText = "Successful Stadium Data Reload"
        NotifyIcon1.ShowBalloonTip(5000)

    End Sub
#Region "Leagues"
    ''' <summary>
    ''' Reads 21 league names from slots 196 bytes apart, starting at &amp;H4E6C30. For example,
    ''' slot 3 is read at &amp;H4E6C30 + 588. The same offsets are passed with True in
    ''' SaveStadium_League when writing. The progress bar walks from 32 to 52.
    ''' </summary>
    Private Function LeagueName()
        On Error Resume Next
        PB.Value = 0
        LeagueList.Items.Clear()
        Dim LEA(20) As String
        For i = 0 To 20
            PB.Value = i + 32
            ' If the read throws, On Error Resume Next skips the assignment and LEA(i) stays
            ' Nothing. VB compares Nothing equal to "", so a placeholder is added instead.
            LEA(i) = DataManager.League.Name(&H4E6C30 + i * 196, LEA(i), False)
            ' Each pass adds exactly one item, so Count + 1 equals i + 1: an empty slot 0 shows as
            ' "League - 1".
            If LEA(i) = "" Then : LeagueList.Items.Add("League - " & LeagueList.Items.Count + 1)
            Else : LeagueList.Items.Add(LEA(i))
            End If
        Next
    End Function


    Private Sub LeagueList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LeagueList.SelectedIndexChanged
        ' After Items.Clear the selection becomes -1 and SelectedItem is Nothing; the resulting
        ' error is skipped instead of raised.
        On Error Resume Next
        txtLeagueNameShw.Text = LeagueList.SelectedItem.ToString
        txtLeagueNameEdit.Text = LeagueList.SelectedItem.ToString
        ' The index is 0-based, matching the slot number i used by LeagueName and the save loop.
        txtIDLeagues.Text = LeagueList.SelectedIndex
    End Sub

    Private Sub cmdChangeLeagueNames_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdChangeLeagueNames.Click
        On Error Resume Next
        ' Only the list entry changes; nothing reaches the file until SaveStadium_League runs.
        ' With no selection the index is -1, and the error is ignored.
        LeagueList.Items(LeagueList.SelectedIndex) = txtLeagueNameEdit.Text
    End Sub

    ''' <summary>
    ''' Fills the 21 entries in slot order, so entry i is later written to league slot i. Like a
    ''' rename, this stays in the list until the accept button saves it.
    ''' </summary>
    Private Sub cmd_LeaguesDefault_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_LeaguesDefault.Click
        LeagueList.Items.Clear()
        LeagueList.Items.Add("English League")
        LeagueList.Items.Add("English Cup")
        LeagueList.Items.Add("Ligue 1")
        LeagueList.Items.Add("French Cup")
        LeagueList.Items.Add("PES League")
        LeagueList.Items.Add("PES Cup")
        LeagueList.Items.Add("Eredivisie")
        LeagueList.Items.Add("Netherlands Cup")
        LeagueList.Items.Add("Italian League")
        LeagueList.Items.Add("Italian Cup")
        LeagueList.Items.Add("Spanish League")
        LeagueList.Items.Add("Spanish Cup")
        LeagueList.Items.Add("Portugal League")
        LeagueList.Items.Add("Portugal Cup")
        LeagueList.Items.Add("African Cup")
        LeagueList.Items.Add("American Cup")
        LeagueList.Items.Add("Asia-Oceanian Cup")
        LeagueList.Items.Add("European Cup")
        LeagueList.Items.Add("International Cup")
        LeagueList.Items.Add("Club International Cup")
        LeagueList.Items.Add("D2 League")
    End Sub

    Private Sub btn_ReloadLeagues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ReloadLeagues.Click
        ' RunWorkerAsync throws InvalidOperationException if the worker is still busy from an
        ' earlier click.
        LeagueWorker1.RunWorkerAsync()
    End Sub

    Private Sub LeagueWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles LeagueWorker1.DoWork
        If InvokeRequired Then
            ' DoWork runs on a pool thread, so this branch is the one taken. Invoke blocks until
            ' LeagueName finishes on the UI thread, and any exception it lets out comes back
            ' through Invoke into e.Error.
            Invoke(New MethodInvoker(AddressOf LeagueName))
        Else : LeagueName()
        End If
    End Sub

    Private Sub LeagueWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles LeagueWorker1.RunWorkerCompleted
        ' Resets the bar that LeagueName left at 52 and shows the balloon; e.Error is not checked.
        PB.Value = 0
        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        NotifyIcon1.BalloonTipTitle = "OF Manager 12"
        NotifyIcon1.BalloonTipText = "Successful Stadium Data Reload"
        NotifyIcon1.ShowBalloonTip(5000)
    End Sub

    Private Sub cmd_AcceptLeagueStadium_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_AcceptLeagueStadium.Click
        ' Starts the combined stadium and league write; the result is reported by
        ' League_StadiumWorker_RunWorkerCompleted.
        League_StadiumWorker.RunWorkerAsync()
    End Sub

    Private Sub League_StadiumWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles League_StadiumWorker.DoWork
        If InvokeRequired Then
            ' The stadium writes run with no error handler, so a failure there propagates through
            ' Invoke into e.Error.
            Invoke(New MethodInvoker(AddressOf SaveStadium_League))
        Else : SaveStadium_League()
        End If
    End Sub

    Private Sub League_StadiumWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles League_StadiumWorker.RunWorkerCompleted
        ' A save that threw is reported as such; the names written before the error stay written.
        If e.Error IsNot Nothing Then
            NotifyIcon1.BalloonTipIcon = ToolTipIcon.Error
            NotifyIcon1.BalloonTipTitle = "OF Manager 12"
            NotifyIcon1.BalloonTipText = "OF Manager 12 Have UnSuccessful Team Data Save For : Stadium & Leagues Names"
            NotifyIcon1.ShowBalloonTip(5000)
            Exit Sub
        End If
        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        NotifyIcon1.BalloonTipTitle = "OF Manager 12"
        NotifyIcon1.BalloonTipText = "OF Manager 12 Have Successful Team Data Save For : Stadium & Leagues Names"
        NotifyIcon1.ShowBalloonTip(5000)
    End Sub


#End Region
    ''' <summary>
    ''' Writes 34 stadium names from StadiumLists, then 21 league names from LeagueList, rereading
    ''' each list after its writes. Consecutive items step 194 bytes, but some jumps are wider: item
    ''' 14 to 15 jumps 388 bytes, item 24 to 25 jumps 776, and item 32 to 33 jumps 2328.
    ''' StadiumLists must hold at least 34 items, or Items(n) throws before any league is written.
    ''' </summary>
    Function SaveStadium_League()
        PB.Value = 0
#Region "Save Stadium Names"
        ' Each pair writes the same item at base and base + 97; the next item's base is 194
        ' further on.
        DataManager.Stadium.Name(&H4E1A12, StadiumLists.Items(0), True)    'Ferenc Puskas Stadium
        DataManager.Stadium.Name(&H4E1A73, StadiumLists.Items(0), True)    'Ferenc Puskas Stadium
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E1AD4, StadiumLists.Items(1), True)    'Stadio San Siro (Giuseppe Meazza)
        DataManager.Stadium.Name(&H4E1B35, StadiumLists.Items(1), True)    'Stadio San Siro (Giuseppe Meazza)
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E1B96, StadiumLists.Items(2), True)    'Stade de France
        DataManager.Stadium.Name(&H4E1BF7, StadiumLists.Items(2), True)    'Stade de France
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E1C58, StadiumLists.Items(3), True)    'Olympiastadion
        DataManager.Stadium.Name(&H4E1CB9, StadiumLists.Items(3), True)    'Olympiastadion
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E1D1A, StadiumLists.Items(4), True)    'Olympic Stadium
        DataManager.Stadium.Name(&H4E1D7B, StadiumLists.Items(4), True)    'Olympic Stadium
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E1DDC, StadiumLists.Items(5), True)    'Wembley Stadium
        DataManager.Stadium.Name(&H4E1E3D, StadiumLists.Items(5), True)    'Wembley Stadium
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E1E9E, StadiumLists.Items(6), True)    'Santiago Bernabéu
        DataManager.Stadium.Name(&H4E1EFF, StadiumLists.Items(6), True)    'Santiago Bernabéu
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E1F60, StadiumLists.Items(7), True)    'Stadio San Paolo
        DataManager.Stadium.Name(&H4E1FC1, StadiumLists.Items(7), True)    'Stadio San Paolo
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E2022, StadiumLists.Items(8), True)    'Old Trafford
        DataManager.Stadium.Name(&H4E2083, StadiumLists.Items(8), True)    'Old Trafford
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E20E4, StadiumLists.Items(9), True)    'Stade Velodrome
        DataManager.Stadium.Name(&H4E2145, StadiumLists.Items(9), True)    'Stade Velodrome
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E21A6, StadiumLists.Items(10), True)   'Camp Nou
        DataManager.Stadium.Name(&H4E2207, StadiumLists.Items(10), True)   'Camp Nou
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E2268, StadiumLists.Items(11), True)   'Stadion Feyenoord (De Kuip)
        DataManager.Stadium.Name(&H4E22C9, StadiumLists.Items(11), True)   'Stadion Feyenoord (De Kuip)
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E232A, StadiumLists.Items(12), True)   'Estadio da Luz
        DataManager.Stadium.Name(&H4E238B, StadiumLists.Items(12), True)   'Estadio da Luz
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E23EC, StadiumLists.Items(13), True)   'Louis II Stadium
        DataManager.Stadium.Name(&H4E244D, StadiumLists.Items(13), True)   'Louis II Stadium
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E24AE, StadiumLists.Items(14), True)   'Donbass Arena
        DataManager.Stadium.Name(&H4E250F, StadiumLists.Items(14), True)   'Donbass Arena
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E2632, StadiumLists.Items(15), True)   'Bank Of America Stadium (Nfl)
        DataManager.Stadium.Name(&H4E2693, StadiumLists.Items(15), True)   'Bank Of America Stadium (Nfl)
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E26F4, StadiumLists.Items(16), True)   'Estadio Azteca
        DataManager.Stadium.Name(&H4E2755, StadiumLists.Items(16), True)   'Estadio Azteca
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E27B6, StadiumLists.Items(17), True)   'Fenway Park (Mlb)
        DataManager.Stadium.Name(&H4E2817, StadiumLists.Items(17), True)   'Fenway Park (Mlb)
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E2878, StadiumLists.Items(18), True)   'Wrigley Field (Mlb)
        DataManager.Stadium.Name(&H4E28D9, StadiumLists.Items(18), True)   'Wrigley Field (Mlb)
        PB.Value = PB.Value + 2

        DataManager.Stadium.Name(&H4E293A, StadiumLists.Items(19), True)   'Mcg (Cricket)
        DataManager.Stadium.Name(&H4E299B, StadiumLists.Items(19), True)   'Mcg (Cricket)
        ' From item 19 the step drops to 1, and items 29 to 33 add none, so the stadium part
        ' leaves the bar at 19×2 + 10×1 = 48.
        PB.Value = PB.Value + 1

        DataManager.Stadium.Name(&H4E29FC, StadiumLists.Items(20), True)   'Millenium Stadium
        DataManager.Stadium.Name(&H4E2A5D, StadiumLists.Items(20), True)   'Millenium Stadium
        PB.Value = PB.Value + 1

        DataManager.Stadium.Name(&H4E2ABE, StadiumLists.Items(21), True)   'Texas Stadium (Nfl)
        DataManager.Stadium.Name(&H4E2B1F, StadiumLists.Items(21), True)   'Texas Stadium (Nfl)
        PB.Value = PB.Value + 1

        DataManager.Stadium.Name(&H4E2B80, StadiumLists.Items(22), True)   'Metrodome (Mlb)
        DataManager.Stadium.Name(&H4E2BE1, StadiumLists.Items(22), True)   'Metrodome (Mlb)
        PB.Value = PB.Value + 1

        DataManager.Stadium.Name(&H4E2C42, StadiumLists.Items(23), True)   'La Bombonera
        DataManager.Stadium.Name(&H4E2CA3, StadiumLists.Items(23), True)   'La Bombonera
        PB.Value = PB.Value + 1

        DataManager.Stadium.Name(&H4E2D04, StadiumLists.Items(24), True)   'Estádio Do Maracanã
        DataManager.Stadium.Name(&H4E2D65, StadiumLists.Items(24), True)   'Estádio Do Maracanã
        PB.Value = PB.Value + 1

        DataManager.Stadium.Name(&H4E300C, StadiumLists.Items(25), True)   'Quest (Nba)
        DataManager.Stadium.Name(&H4E306D, StadiumLists.Items(25), True)   'Quest (Nba)
        PB.Value = PB.Value + 1

        DataManager.Stadium.Name(&H4E30CE, StadiumLists.Items(26), True)   'Rca Dome (Nfl)
        DataManager.Stadium.Name(&H4E312F, StadiumLists.Items(26), True)   'Rca Dome (Nfl)
        PB.Value = PB.Value + 1

        DataManager.Stadium.Name(&H4E3190, StadiumLists.Items(27), True)   'Wimbledon
        DataManager.Stadium.Name(&H4E31F1, StadiumLists.Items(27), True)   'Wimbledon
        PB.Value = PB.Value + 1

        DataManager.Stadium.Name(&H4E3252, StadiumLists.Items(28), True)   'Stadio Atleti Azzurri D'Italia
        DataManager.Stadium.Name(&H4E32B3, StadiumLists.Items(28), True)   'Stadio Atleti Azzurri D'Italia
        PB.Value = PB.Value + 1

        DataManager.Stadium.Name(&H4E3498, StadiumLists.Items(29), True)   'Stadio Olimpico
        DataManager.Stadium.Name(&H4E34F9, StadiumLists.Items(29), True)   'Stadio Olimpico
        ' Like the others, item 30 goes to two offsets 97 bytes apart, then item 31.
        DataManager.Stadium.Name(&H4E361C, StadiumLists.Items(30), True)   'Stadio San Nicola
        DataManager.Stadium.Name(&H4E367D, StadiumLists.Items(30), True)   'Stadio San Nicola
        DataManager.Stadium.Name(&H4E36DE, StadiumLists.Items(31), True)   'Stadio Giuseppe Moccagatta
        DataManager.Stadium.Name(&H4E373F, StadiumLists.Items(31), True)   'Stadio Giuseppe Moccagatta
        DataManager.Stadium.Name(&H4E3862, StadiumLists.Items(32), True)   'Gaz Stadion Strahov
        DataManager.Stadium.Name(&H4E38C3, StadiumLists.Items(32), True)   'Gaz Stadion Strahov
        DataManager.Stadium.Name(&H4E417A, StadiumLists.Items(33), True)   'U S Steel Tower
        DataManager.Stadium.Name(&H4E41DB, StadiumLists.Items(33), True)   'U S Steel Tower
#End Region


        ' Runs before On Error Resume Next takes effect, so a failure here still reaches e.Error.
        StadiumName()
        ' From here on, errors are skipped silently. A failing league write never marks the save
        ' as failed.
        On Error Resume Next
        PB.Value = PB.Value + 10

        Dim LeagueNames(20) As String

        ' Needs 21 list items. A missing item makes ToString fail, LeagueNames(i) stays Nothing, and
        ' Nothing <> "" is False, so that slot is left untouched.
        For i = 0 To 20
            LeagueNames(i) = LeagueList.Items.Item(i).ToString
            If LeagueNames(i) <> "" Then
                ' Each league name goes to two offsets 76 bytes apart within its 196-byte slot.
                ' For example, i = 2 writes &H4E6DB8 and &H4E6E04.
                DataManager.League.Name(&H4E6C30 + i * 196, LeagueNames(i), True)
                DataManager.League.Name(&H4E6C7C + i * 196, LeagueNames(i), True)

            End If
        Next
        PB.Value = PB.Value + 10

        ' Rereads the first offset of each slot, so the list shows what the file now holds rather
        ' than what was typed.
        LeagueName()
        Return Nothing
    End Function

#Region "Open Option File"

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' A cancelled dialog leaves the current working copy and OfFileAdrs as they were.
        If Open.ShowDialog() = DialogResult.OK AndAlso Open.FileName <> "" Then
            OpenOptionFile(Open.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Decrypts the option file into the working copy Edit.bin, which every reader and writer uses
    ''' through Open.FileName, and loads it. Save writes back to the path kept in OfFileAdrs.
    ''' </summary>
    Public Sub OpenOptionFile(ByVal Path As String)
        ' This is set before the read, so a failing read still leaves OfFileAdrs pointing at the
        ' new path.
        OfFileAdrs = Path
        Dim Data() As Byte = File.ReadAllBytes(Path)
        ' Decrypts the buffer in place; the same array is written out next as the working copy.
        Program._decrypt(Data, Data.Length)
        ' CreateDirectory does nothing if the folder already exists.
        Directory.CreateDirectory(Application.StartupPath & "\docs\omTemp")
        ' Overwrites any previous working copy, so unsaved edits to the last opened file are lost.
        File.WriteAllBytes(Application.StartupPath & "\docs\omTemp\Edit.bin", Data)
        Open.FileName = Application.StartupPath & "\docs\omTemp\Edit.bin"
        ' Calls the Reload handler directly, so opening and reloading share one path.
        ReloadToolStripMenuItem_Click(Me, EventArgs.Empty)
    End Sub

    Private Sub ReloadToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReloadToolStripMenuItem.Click
        ' The tabs stay locked and the label stays shown while LoadWorker1 runs.
        TabControl1.Enabled = False
        Proccessing.Visible = True
        LoadWorker1.RunWorkerAsync()
    End Sub

    Private Sub LoadWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles LoadWorker1.DoWork
        If Me.InvokeRequired Then
            ' Same Invoke pattern: LoadAll_Data runs on the UI thread while DoWork waits.
            Me.Invoke(New MethodInvoker(AddressOf LoadAll_Data))
        Else
            LoadAll_Data()
        End If
    End Sub

    Private Sub LoadWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles LoadWorker1.ProgressChanged
        ' Integer division puts the bar at half the percentage: 100 gives 50, and 37 gives 18. The
        ' label shows the full figure.
        PB.Value = e.ProgressPercentage \ 2
        Proccessing.Text = "Proccessing ... " & e.ProgressPercentage & " %"
    End Sub

    Private Sub LoadWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles LoadWorker1.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            ' On failure the label is hidden and the message box replaces the balloon.
            Proccessing.Visible = False
            MsgBox(e.Error.Message, MsgBoxStyle.Critical, "OF Manager 12")
            Exit Sub
        End If
        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        NotifyIcon1.BalloonTipTitle = "OF Manager 12"
        ' Shows the original encrypted path, not the working copy that was actually read.
        NotifyIcon1.BalloonTipText = "Successful Data Load From : " & OfFileAdrs
        NotifyIcon1.ShowBalloonTip(5000)
    End Sub

    ''' <summary>
    ''' The Turbo process: rebuilds the base face, hair and kit texture lists, then tags their items
    ''' with the names of the players and teams that use them.
    ''' </summary>
    Private Sub DataWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles DataWorker1.DoWork
        If Me.InvokeRequired Then
            ' Same Invoke pattern as the other workers: Turbo_Data runs on the UI thread.
            Me.Invoke(New MethodInvoker(AddressOf Turbo_Data))
        Else
            Turbo_Data()
        End If
    End Sub

    ''' <summary>
    ''' Item 0 of each list is "No". Face item k is ID 130 + k across 1700 IDs (131 to 1830), and
    ''' hair item k is ID 3905 + k across 1700 IDs (3906 to 5605). The kit list gets 256 Dt0c pairs
    ''' and then 129 Dt0f pairs, 386 items in all.
    ''' </summary>
    Private Sub Turbo_Data()
        Loader1.Show()
        FaceID_Temp_Manager.Items.Clear()
        HairID_Temp_Manager.Items.Clear()
        KitTextureID.Items.Clear()
        FaceID_Temp_Manager.Items.Add("No")
        HairID_Temp_Manager.Items.Add("No")
        KitTextureID.Items.Add("No")
        For x = 131 To 1830
            FaceID_Temp_Manager.Items.Add(x)
        Next
        For y = 3906 To 5605
            HairID_Temp_Manager.Items.Add(y)
        Next
        For i = 5758 To 6268 Step 2
            ' Because + binds tighter than &, i + 1 is added first: 5758 gives "5758 - 5759 -
            ' Dt0c.img".
            KitTextureID.Items.Add(i & " - " & i + 1 & " - Dt0c.img")
        Next
        For i = 2117 To 2373 Step 2
            KitTextureID.Items.Add(i & " - " & i + 1 & " - Dt0f.img")
        Next
        ' Runs only after all three lists are filled, since it works on their items.
        Face_Hair_Kit_ExportID()
    End Sub

    Private Sub DataWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles DataWorker1.RunWorkerCompleted
        ' Hands off to tmrLoad; e.Error is not checked.
        PB.Value = 0
        tmrLoad.Enabled = True
    End Sub

#End Region

    ''' <summary>
    ''' Patches fixed bytes into the working copy before every save. FileMode.Open needs Edit.bin to
    ''' exist and keeps its other contents. Each UL literal is written as 8 little-endian bytes,
    ''' filling 912 to 1007.
    ''' </summary>
    Function Singnature()
        Dim Writer As New System.IO.BinaryWriter(File.Open(Application.StartupPath & "\docs\omTemp\Edit.bin", FileMode.Open))
        Writer.BaseStream.Seek(912, SeekOrigin.Begin)
        Writer.Write(23132513472556821UL)
        Writer.BaseStream.Seek(920, SeekOrigin.Begin)
        Writer.Write(30451142042529575UL)
        Writer.BaseStream.Seek(928, SeekOrigin.Begin)
        Writer.Write(15251214127542059UL)
        Writer.BaseStream.Seek(936, SeekOrigin.Begin)
        Writer.Write(10466195352322088UL)
        Writer.BaseStream.Seek(944, SeekOrigin.Begin)
        Writer.Write(33828897597304605UL)
        Writer.BaseStream.Seek(952, SeekOrigin.Begin)
        Writer.Write(29324962963074855UL)
        Writer.BaseStream.Seek(960, SeekOrigin.Begin)
        Writer.Write(14125314216242997UL)
        Writer.BaseStream.Seek(968, SeekOrigin.Begin)
        Writer.Write(15251282842824422UL)
        Writer.BaseStream.Seek(976, SeekOrigin.Begin)
        Writer.Write(10466195352661751UL)
        Writer.BaseStream.Seek(984, SeekOrigin.Begin)
        Writer.Write(15532762114371320UL)
        Writer.BaseStream.Seek(992, SeekOrigin.Begin)
        Writer.Write(15814164076441318UL)
        Writer.BaseStream.Seek(992, SeekOrigin.Begin)
        Writer.Write(15814164076441318UL)
        Writer.BaseStream.Seek(1000, SeekOrigin.Begin)
        Writer.Write(16658679201672953UL)
        Writer.BaseStream.Seek(1008, SeekOrigin.Begin)
        ' &H52EFA is an Integer literal, so this write and the next one are 4 bytes each.
        Writer.Write(&H52EFA)
        Writer.BaseStream.Seek(3882576, SeekOrigin.Begin)
        Writer.Write(&H52ED0)
        Writer.BaseStream.Seek(3881186, SeekOrigin.Begin)
        ' The offsets 3881186 and 3881194 are 8 apart, so these two writes fill 16 contiguous
        ' bytes.
        Writer.Write(5854209415665634184UL)
        Writer.BaseStream.Seek(3881194, SeekOrigin.Begin)
        Writer.Write(418596939351UL)
        ' Closing flushes the writes and releases the file, so the ReadAllBytes that follows in
        ' each save can open it.
        Writer.Close()
        Return Nothing
    End Function

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        ' Stamps the working copy even if the dialog below is cancelled.
        Singnature()
        Dim Temp() As Byte = System.IO.File.ReadAllBytes(Application.StartupPath & "\docs\omTemp\Edit.bin")
        ' Only the in-memory copy is encrypted; Edit.bin stays decrypted for further editing.
        Program._encrypt(Temp, Temp.Length)
        If Save.ShowDialog() = DialogResult.OK AndAlso Save.FileName <> "" Then
            ' OfFileAdrs is not updated, so a later plain Save still targets the file that was
            ' opened.
            System.IO.File.WriteAllBytes(Save.FileName, Temp)
            NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
            NotifyIcon1.BalloonTipTitle = "OF Manager 12"
            NotifyIcon1.BalloonTipText = "Successful Data Save In : " & Save.FileName
            NotifyIcon1.ShowBalloonTip(5000)
        Else
            NotifyIcon1.BalloonTipIcon = ToolTipIcon.Error
            NotifyIcon1.BalloonTipTitle = "OF Manager 12"
            NotifyIcon1.BalloonTipText = "UnSuccessful Data Save"
            NotifyIcon1.ShowBalloonTip(5000)
        End If
    End Sub

    Private Sub SaveToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem1.Click
        ' No dialog is shown: the originally opened file is overwritten. If no file was opened,
        ' OfFileAdrs is Nothing and WriteAllBytes throws.
        Singnature()
        Dim Temp() As Byte = System.IO.File.ReadAllBytes(Application.StartupPath & "\docs\omTemp\Edit.bin")
        Program._encrypt(Temp, Temp.Length)
        System.IO.File.WriteAllBytes(OfFileAdrs, Temp)
        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        NotifyIcon1.BalloonTipTitle = "OF Manager 12"
        NotifyIcon1.BalloonTipText = "Successful Data Save In : " & OfFileAdrs
        NotifyIcon1.ShowBalloonTip(5000)
    End Sub


    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Dim Response As Boolean
        Response = MsgBox("Do You Want Really Quit ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Quit ?") = MsgBoxResult.Yes
        If Response = True Then
            UpdateForm.Close()
            SplashScreen.Close()
            ' Kill throws when no file matches, hence the Exists check first.
            If File.Exists(Application.StartupPath & "\docs\omTemp\info.txt") Then Kill(Application.StartupPath & "\docs\omTemp\info.txt")
            End
        End If
    End Sub

    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Response As Boolean
        ' Asked on every close, whatever its cause.
        Response = MsgBox("Do You Want Really Quit ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Quit ?") = MsgBoxResult.Yes
        If Response = True Then
            ' Deleting the decrypted copy discards any edits not yet saved.
            If File.Exists(Application.StartupPath & "\docs\omTemp\Edit.bin") Then Kill(Application.StartupPath & "\docs\omTemp\Edit.bin")
            If File.Exists(Application.StartupPath & "\docs\omTemp\Edit.bin.backup") Then Kill(Application.StartupPath & "\docs\omTemp\Edit.bin.backup")
            If File.Exists(Application.StartupPath & "\docs\omTemp\info.txt") Then Kill(Application.StartupPath & "\docs\omTemp\info.txt")
            UpdateForm.Close()
            SplashScreen.Close()
            e.Cancel = False
        Else
            ' Cancelling keeps the form open with the working copy intact.
            e.Cancel = True
        End If
    End Sub
End Class
