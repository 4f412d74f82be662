' Event handlers for a player-editing form. Bulk buttons shift or set the twenty-three ability
' spinners by the Plus amount, and each spinner's ValueChanged handler recolours it through
' SensetiveNumeric. Other handlers keep paired lists in step by index, load a boot picture from
' the application folder, export or import the player's items through Import_Export, and rebuild
' the face and hair ID lists by reading each player's record from the main form's open file.
' Import runs in two steps: cmd_ImportPLSetting picks the file and shows the preloader, then
' Import_Info closes it and loads Open.FileName. Results are reported through the main form's tray
' balloon.
Imports System.Text
Imports System.IO

Partial Public Class PlayerInfo_Edit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows a warning balloon naming the player for five seconds, then closes the form. This
    ''' handler writes nothing back, so any unsaved edits are dropped.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        MainForm.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Warning
        MainForm.NotifyIcon1.BalloonTipTitle = "OF Manager 12"
        MainForm.NotifyIcon1.BalloonTipText = "Exit Editing Data Form Of : " & txtMainPLName.Text & " Without Saving"
        MainForm.NotifyIcon1.ShowBalloonTip(5000)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Adds Plus to each of the twenty-three ability spinners. NumericUpDown throws when a new
    ''' value falls outside Minimum..Maximum, and On Error Resume Next then leaves that spinner
    ''' unchanged while the remaining lines still run. For example, with Plus at 5 and a Maximum of
    ''' 99, a spinner at 97 stays at 97.
    ''' </summary>
    Private Sub cmdDecrease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDecrease.Click
        On Error Resume Next
        Attack.Value += Plus.Value
        Defence.Value += Plus.Value
        BodyBalance.Value += Plus.Value
        Stamina.Value += Plus.Value
        TopSpeed.Value += Plus.Value
        Responsiveness.Value += Plus.Value
        ExplosivePower.Value += Plus.Value
        DribbleAccuracy.Value += Plus.Value
        DribbleSpeed.Value += Plus.Value
        ShortPassAccuracy.Value += Plus.Value
        ShortPassSpeed.Value += Plus.Value
        LongPassAccuracy.Value += Plus.Value
        LongPassSpeed.Value += Plus.Value
        ShotAccuracy.Value += Plus.Value
        KickingPower.Value += Plus.Value
        FreeKickAccuracy.Value += Plus.Value
        Swerve.Value += Plus.Value
        HeaderAccuracy.Value += Plus.Value
        Jump.Value += Plus.Value
        BallControl.Value += Plus.Value
        Tenacity.Value += Plus.Value
        KepeerSkills.Value += Plus.Value
        TeamWork.Value += Plus.Value
    End Sub

    ''' <summary>
    ''' Subtracts Plus from each ability spinner under the same skip-on-error rule. With Plus at 5
    ''' and a Minimum of 0, a spinner at 3 stays at 3 while the others still drop.
    ''' </summary>
    Private Sub cmdIncrease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIncrease.Click
        On Error Resume Next
        Attack.Value -= Plus.Value
        Defence.Value -= Plus.Value
        BodyBalance.Value -= Plus.Value
        Stamina.Value -= Plus.Value
        TopSpeed.Value -= Plus.Value
        Responsiveness.Value -= Plus.Value
        ExplosivePower.Value -= Plus.Value
        DribbleAccuracy.Value -= Plus.Value
        DribbleSpeed.Value -= Plus.Value
        ShortPassAccuracy.Value -= Plus.Value
        ShortPassSpeed.Value -= Plus.Value
        LongPassAccuracy.Value -= Plus.Value
        LongPassSpeed.Value -= Plus.Value
        ShotAccuracy.Value -= Plus.Value
        KickingPower.Value -= Plus.Value
        FreeKickAccuracy.Value -= Plus.Value
        Swerve.Value -= Plus.Value
        HeaderAccuracy.Value -= Plus.Value
        Jump.Value -= Plus.Value
        BallControl.Value -= Plus.Value
        Tenacity.Value -= Plus.Value
        KepeerSkills.Value -= Plus.Value
        TeamWork.Value -= Plus.Value
    End Sub

    ''' <summary>
    ''' Sets every ability spinner to the Plus value itself. Only a spinner whose range cannot hold
    ''' that value is skipped. Each assignment that changes a value fires that spinner's
    ''' ValueChanged, so the colours update as well.
    ''' </summary>
    Private Sub cmdEqualAbilit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEqualAbilit.Click
        On Error Resume Next
        Attack.Value = Plus.Value
        Defence.Value = Plus.Value
        BodyBalance.Value = Plus.Value
        Stamina.Value = Plus.Value
        TopSpeed.Value = Plus.Value
        Responsiveness.Value = Plus.Value
        ExplosivePower.Value = Plus.Value
        DribbleAccuracy.Value = Plus.Value
        DribbleSpeed.Value = Plus.Value
        ShortPassAccuracy.Value = Plus.Value
        ShortPassSpeed.Value = Plus.Value
        LongPassAccuracy.Value = Plus.Value
        LongPassSpeed.Value = Plus.Value
        ShotAccuracy.Value = Plus.Value
        KickingPower.Value = Plus.Value
        FreeKickAccuracy.Value = Plus.Value
        Swerve.Value = Plus.Value
        HeaderAccuracy.Value = Plus.Value
        Jump.Value = Plus.Value
        BallControl.Value = Plus.Value
        Tenacity.Value = Plus.Value
        KepeerSkills.Value = Plus.Value
        TeamWork.Value = Plus.Value
    End Sub

    ''' <summary>
    ''' Each ValueChanged handler below passes its own spinner to SensetiveNumeric, so the colour
    ''' follows both typed edits and the bulk buttons above.
    ''' </summary>
    Private Sub Attack_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Attack.ValueChanged
        SensetiveNumeric(Attack)
    End Sub

    Private Sub Defence_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Defence.ValueChanged
        SensetiveNumeric(Defence)
    End Sub

    Private Sub BodyBalance_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BodyBalance.ValueChanged
        SensetiveNumeric(BodyBalance)
    End Sub

    Private Sub Stamina_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stamina.ValueChanged
        SensetiveNumeric(Stamina)
    End Sub

    Private Sub TopSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopSpeed.ValueChanged
        SensetiveNumeric(TopSpeed)
    End Sub

    Private Sub Responsiveness_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Responsiveness.ValueChanged
        SensetiveNumeric(Responsiveness)
    End Sub

    Private Sub ExplosivePower_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExplosivePower.ValueChanged
        SensetiveNumeric(ExplosivePower)
    End Sub

    Private Sub DribbleAccuracy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DribbleAccuracy.ValueChanged
        SensetiveNumeric(DribbleAccuracy)
    End Sub

    Private Sub DribbleSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DribbleSpeed.ValueChanged
        SensetiveNumeric(DribbleSpeed)
    End Sub

    Private Sub ShortPassAccuracy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShortPassAccuracy.ValueChanged
        SensetiveNumeric(ShortPassAccuracy)
    End Sub

    Private Sub ShortPassSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShortPassSpeed.ValueChanged
        SensetiveNumeric(ShortPassSpeed)
    End Sub

    Private Sub LongPassAccuracy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LongPassAccuracy.ValueChanged
        SensetiveNumeric(LongPassAccuracy)
    End Sub

    Private Sub LongPassSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LongPassSpeed.ValueChanged
        SensetiveNumeric(LongPassSpeed)
    End Sub

    Private Sub ShotAccuracy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShotAccuracy.ValueChanged
        SensetiveNumeric(ShotAccuracy)
    End Sub

    Private Sub KickingPower_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KickingPower.ValueChanged
        SensetiveNumeric(KickingPower)
    End Sub

    Private Sub FreeKickAccuracy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreeKickAccuracy.ValueChanged
        SensetiveNumeric(FreeKickAccuracy)
    End Sub

    Private Sub Swerve_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Swerve.ValueChanged
        SensetiveNumeric(Swerve)
    End Sub

    Private Sub HeaderAccuracy_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeaderAccuracy.ValueChanged
        SensetiveNumeric(HeaderAccuracy)
    End Sub

    Private Sub Jump_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jump.ValueChanged
        SensetiveNumeric(Jump)
    End Sub

    Private Sub BallControl_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BallControl.ValueChanged
        SensetiveNumeric(BallControl)
    End Sub

    Private Sub Tenacity_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tenacity.ValueChanged
        SensetiveNumeric(Tenacity)
    End Sub

    Private Sub KepeerSkills_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KepeerSkills.ValueChanged
        SensetiveNumeric(KepeerSkills)
    End Sub

    Private Sub TeamWork_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TeamWork.ValueChanged
        SensetiveNumeric(TeamWork)
    End Sub

    ''' <summary>
    ''' Encodes the whole string as UTF-8, and GetBytes adds no byte order mark. Characters outside
    ''' ASCII take two to four bytes each, so the array can be longer than the string.
    ''' </summary>
    Public Shared Function StrToByteArray(ByVal str As String) As Byte()
        Dim encoding As UTF8Encoding = New UTF8Encoding()
        Return encoding.GetBytes(str)
    End Function
    ''' <summary>
    ''' Colours a spinner by band: below 75 white, 75–79 green, 80–89 yellow, 90–94 orange, 95–99
    ''' red. A value of 100 or more matches no band, so the spinner keeps whatever colour it had.
    ''' Declared as a Function but returns no value.
    ''' </summary>
    Public Shared Function SensetiveNumeric(ByVal Control As NumericUpDown)
        If Control.Value < 75 Then Control.BackColor = Color.White
        If Control.Value > 74 And Control.Value < 80 Then Control.BackColor = Color.Green
        If Control.Value > 79 And Control.Value < 90 Then Control.BackColor = Color.Yellow
        If Control.Value > 89 And Control.Value < 95 Then Control.BackColor = Color.Orange
        If Control.Value > 94 And Control.Value < 100 Then Control.BackColor = Color.Red
    End Function
    ''' <summary>
    ''' Produces uppercase hex, so the builder's starting capacity of twice the byte count fits the
    ''' result exactly. An empty array yields an empty string.
    ''' </summary>
    Public Shared Function ByteArr2Hex(ByVal bytes_Input As Byte()) As String
        Dim StrBuff As New StringBuilder(bytes_Input.Length * 2)
        Dim bbData As Byte
        For Each bbData In bytes_Input
            ' Two digits per byte, leading zero kept: the bytes {&H0A, &HFF} give "0AFF".
            StrBuff.Append(bbData.ToString("X2"))
        Next
        Return StrBuff.ToString
    End Function

    ''' <summary>
    ''' Returns the folder the application runs from, as reported by the current AppDomain. Callers
    ''' append relative paths such as "docs\..." straight onto it.
    ''' </summary>
    Public Function App_Path()
        Return AppDomain.CurrentDomain.BaseDirectory

    End Function

    Private Sub PL_Boot_bx_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PL_Boot_bx.SelectedIndexChanged
        ' Item n, counting from 0, loads "Om_Boot  (n+1).png", with two spaces before the bracket.
        ' Image.FromFile throws if the file is missing and keeps the file locked while the image
        ' is in use, so the picture it replaces is disposed once the new one is shown.
        Dim OldBoot As Image = img_Boot.Image
        img_Boot.Image = Image.FromFile(App_Path() & "docs\omImageLibrary\Om_Boot  " & "(" & PL_Boot_bx.SelectedIndex + 1 & ")" & ".png")
        If OldBoot IsNot Nothing Then OldBoot.Dispose()

        ' Stretch mode is applied on every change, so each boot image fills the picture box
        ' whatever its own size.
        img_Boot.SizeMode = PictureBoxSizeMode.StretchImage

    End Sub

    ''' <summary>
    ''' Show is modeless, so this form stays usable while LoadPSD is open.
    ''' </summary>
    Private Sub btn_LoadFromPSD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LoadFromPSD.Click
        LoadPSD.Show()
    End Sub

    Private Sub btn_SearchPSD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SearchPSD.Click
        ' Builds the search address from the lower-cased player name, inserted as typed without
        ' encoding. The address is stored in lblurl's text before the Browser form is shown.
        lblurl.Text = "http://pesstatsdatabase.com/PSD/Search.php?q=" & LCase(txtMainPLName.Text) & "&Submit=Search"
        Browser.Show()

    End Sub

    Private Sub cmd_ExportPLSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ExportPLSetting.Click
        ' Suggests "EXPORT - " plus the player name as the file name. WriteAllText replaces any
        ' existing file with the text from Import_Export.ExportItem. Cancelling the dialog writes
        ' nothing and reports the export as unsuccessful.
        Save.FileName = "EXPORT - " & txtMainPLName.Text
        If Save.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            File.WriteAllText(Save.FileName, Import_Export.ExportItem())

            MainForm.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
            MainForm.NotifyIcon1.BalloonTipTitle = "OF Manager 12"
            MainForm.NotifyIcon1.BalloonTipText = "Successful Items Export For : " & txtMainPLName.Text
            MainForm.NotifyIcon1.ShowBalloonTip(5000)
        Else
            MainForm.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Error
            MainForm.NotifyIcon1.BalloonTipTitle = "OF Manager 12"
            MainForm.NotifyIcon1.BalloonTipText = "UnSuccessful Items Export For : " & txtMainPLName.Text
            MainForm.NotifyIcon1.ShowBalloonTip(5000)
        End If

    End Sub

    Private Sub cmd_ImportPLSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_ImportPLSetting.Click
        ' Nothing is imported unless the dialog returns OK with a file name, so a cancel does not
        ' import the file chosen before.
        If Open.ShowDialog() = System.Windows.Forms.DialogResult.OK And Not Open.FileName = "" Then
            PreloaderPlayer_LoadItem.Show()
        End If

    End Sub

    ''' <summary>
    ''' Second half of an import. It closes the preloader shown by cmd_ImportPLSetting and asks for
    ''' confirmation. Only on Yes does it load the file still held in Open.FileName through
    ''' Import_Export.ImportItem, so Open must not be reused in between. Declared as a Function but
    ''' returns no value.
    ''' </summary>
    Public Function Import_Info()
        PreloaderPlayer_LoadItem.Close()
        If MsgBox("Data Loading Compeleted" & vbNewLine & "Do You Want Load In Form ?!", vbQuestion + vbYesNo, "Import ..") = MsgBoxResult.Yes Then
            Import_Export.ImportItem(Open.FileName)

            MainForm.NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
            MainForm.NotifyIcon1.BalloonTipTitle = "OF Manager 12"
            MainForm.NotifyIcon1.BalloonTipText = "Successful Items Import For : " & txtMainPLName.Text
            MainForm.NotifyIcon1.ShowBalloonTip(5000)
        End If
    End Function

    Private Sub Nationality_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nationality.SelectedIndexChanged
        ' Puts NationIdList on the same row as Nationality, so both lists must be filled in the
        ' same order.
        NationIdList.SelectedIndex = Nationality.SelectedIndex
    End Sub

    Private Sub Commentry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commentry.SelectedIndexChanged
        ' Mirrors the commentary index into CommentryID. If that index does not exist there, the
        ' assignment throws and On Error Resume Next leaves CommentryID unchanged.
        On Error Resume Next
        CommentryID.SelectedIndex = Commentry.SelectedIndex
    End Sub

    ''' <summary>
    ''' Rebuilds the main form's face and hair ID lists, tagging each ID a player uses with that
    ''' player's name. It then copies the lists into this form's two boxes and reloads the player.
    ''' </summary>
    Private Sub Refresh_Face_HairBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Refresh_Face_HairBox.Click
        Loader1.Show()
        MainForm.FaceID_Temp_Manager.Items.Clear()
        MainForm.HairID_Temp_Manager.Items.Clear()
        ' Index 0 holds "No" and IDs 131 to 1830 fill indexes 1 to 1700. A stored face ID k
        ' therefore sits at index k showing 130+k. The hair list works the same way with 3906 to
        ' 5605, showing 3905+k.
        MainForm.FaceID_Temp_Manager.Items.Add("No")
        MainForm.HairID_Temp_Manager.Items.Add("No")
        For x = 131 To 1830
            MainForm.FaceID_Temp_Manager.Items.Add(x)
        Next

        For y = 3906 To 5605
            MainForm.HairID_Temp_Manager.Items.Add(y)
        Next

        Dim Any_FAceHairPL As Boolean = False
        Dim PL_Num As Integer = 0

        ' Search Players Name 
        For i = 0 To MainForm.lstPlayer_Temp.Items.Count - 1
            ' Find_PlayerOffset returns a string, and + with a number converts it and adds
            ' numerically. The reads therefore land 117, 118, 120 and 168 bytes into the player's
            ' record.
            Dim ValuePlayers As String = SearchManager.Find_PlayerOffset(i)
            Dim FaceIDs As Short = DataManager.ReadDataInt16(MainForm.Open.FileName, ValuePlayers + 120)
            Dim HairIDs As Short = DataManager.ReadDataInt16(MainForm.Open.FileName, ValuePlayers + 118)
            Dim Any_Face As Byte = DataManager.ReadDataByte(MainForm.Open.FileName, ValuePlayers + 168)
            Dim Any_Hair As Byte = DataManager.ReadDataByte(MainForm.Open.FileName, ValuePlayers + 118 - 1)

            ' A face is tagged only when the byte at +168 exceeds 15 and the face ID lies in
            ' 1..1700, the range of real list indexes; otherwise the entry is left alone.
            If Any_Face <= 15 Then
                Any_FAceHairPL = False
            Else
                If FaceIDs < 1 Or FaceIDs > 1700 Then
                    Any_FAceHairPL = False
                Else
                    ' The item at that index is replaced by its own text plus the player's name in
                    ' brackets, so face ID 5 turns "135" into "135[Name]". Because the current
                    ' text is reused, a second player with the same ID adds another tag, giving
                    ' "135[A][B]".
                    MainForm.FaceID_Temp_Manager.SelectedIndex = FaceIDs
                    Dim FaceID_New = MainForm.FaceID_Temp_Manager.SelectedItem.ToString & "[" & MainForm.lstPlayer_Temp.Items(i).ToString & "]"
                    MainForm.FaceID_Temp_Manager.Items.RemoveAt(FaceIDs)
                    MainForm.FaceID_Temp_Manager.Items.Insert(FaceIDs, FaceID_New)

                End If
            End If
            ' Hair uses the flag byte at +117 and the ID at +118, with the same limits of above 15
            ' and 1..1700.
            If Any_Hair <= 15 Then
                Any_FAceHairPL = False
            Else
                If HairIDs < 1 Or HairIDs > 1700 Then
                    Any_FAceHairPL = False
                Else
                    MainForm.HairID_Temp_Manager.SelectedIndex = HairIDs
                    Dim HairID_New = MainForm.HairID_Temp_Manager.SelectedItem.ToString & "[" & MainForm.lstPlayer_Temp.Items(i).ToString & "]"
                    MainForm.HairID_Temp_Manager.Items.RemoveAt(HairIDs)
                    MainForm.HairID_Temp_Manager.Items.Insert(HairIDs, HairID_New)
                End If
            End If
        Next
        Face_ID_bx.Items.Clear()
        Hair_ID_bx.Items.Clear()
        ' Both main-form lists hold 1701 items, so the hair list's count also bounds the face
        ' loop.
        For i = 0 To MainForm.HairID_Temp_Manager.Items.Count - 1
            Face_ID_bx.Items.Add(MainForm.FaceID_Temp_Manager.Items(i).ToString)
        Next
        For i = 0 To MainForm.HairID_Temp_Manager.Items.Count - 1
            Hair_ID_bx.Items.Add(MainForm.HairID_Temp_Manager.Items(i).ToString)
        Next

        ' LoadPlayerData runs only after both boxes are refilled, since the Clear calls above
        ' emptied them.
        LoadPlayerData()
        MainForm.lbl_CData.Text = "By ╘╦" & ChrW(&H8E) & "E Data ╦"
        Loader1.Close()
        MainForm.lbl_CData.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens the FACE_HAIR form modelessly.
        FACE_HAIR.Show()
    End Sub

End Class
