Imports System.Text

Module DataManager
    Public SingleP() As Byte

    ''' <summary>
    ''' Opens the file for this one read and closes it afterwards, so reading a field costs a full
    ''' open. The String offset is converted to the Long that Seek takes, and one unsigned byte, 0
    ''' to 255, is returned as an Object.
    ''' </summary>
    Function ReadDataByte(ByVal OfFile As String, ByVal OffSet As String)
        ' On Error Resume Next skips whatever statement fails, such as a missing file or an offset
        ' at or past the end. The function result is then left unset, and callers that convert it
        ' with CByte see 0.
        On Error Resume Next
        Dim BR As New System.IO.BinaryReader(System.IO.File.Open(OfFile, System.IO.FileMode.Open))
        BR.BaseStream.Seek(OffSet, IO.SeekOrigin.Begin)
        ReadDataByte = BR.ReadByte
        BR.Close()
    End Function
    ''' <summary>
    ''' Same steps as ReadDataByte, but the byte is read as signed, -128 to 127. EyeColor_HeadWidth
    ''' depends on that sign.
    ''' </summary>
    Function ReadDataSByte(ByVal OfFile As String, ByVal OffSet As String)
        On Error Resume Next
        Dim BR As New System.IO.BinaryReader(System.IO.File.Open(OfFile, System.IO.FileMode.Open))
        BR.BaseStream.Seek(OffSet, IO.SeekOrigin.Begin)
        ReadDataSByte = BR.ReadSByte
        BR.Close()
    End Function
    ''' <summary>
    ''' Reads two bytes little-endian as a signed value, -32768 to 32767. There is no error handler,
    ''' so a failed open or read reaches the caller. The bytes FF FF come back as -1, which Kit_ID
    ''' maps to index 0.
    ''' </summary>
    Function ReadDataInt16(ByVal OfFile As String, ByVal OffSet As String)
        Dim Data As Int16
        Dim BR As New System.IO.BinaryReader(System.IO.File.Open(OfFile, System.IO.FileMode.Open))
        BR.BaseStream.Seek(OffSet, IO.SeekOrigin.Begin)
        Data = BR.ReadInt16
        BR.Close()
        Return Data
    End Function
    ''' <summary>
    ''' Unsigned counterpart, 0 to 65535, so FF FF reads as 65535 rather than -1. PlayerWeigth and
    ''' ScerlaColor use it because their values above 32767 carry meaning.
    ''' </summary>
    Function ReadDataUInt16(ByVal OfFile As String, ByVal OffSet As String)
        Dim Data As UInt16
        Dim BR As New System.IO.BinaryReader(System.IO.File.Open(OfFile, System.IO.FileMode.Open))
        BR.BaseStream.Seek(OffSet, IO.SeekOrigin.Begin)
        Data = BR.ReadUInt16
        BR.Close()
        Return Data
    End Function

    ''' <summary>
    ''' Returns num squared plus num, i.e. num * (num + 1). For example 3 gives 12, -3 gives 6 and 0
    ''' gives 0. The Integer multiplication overflows and raises once num is beyond ±46340.
    ''' </summary>
    Function Positive(ByVal num As Integer)
        Dim x = num
        num *= num : num += x
        Return num
    End Function
    ''' <summary>
    ''' Opens the existing file, since FileMode.Open fails if it is missing, and overwrites one byte
    ''' at Offset in place. Closing the stream before returning puts the byte on disk before the
    ''' next helper reopens the file.
    ''' </summary>
    Function WriteData(ByVal ofFile As String, ByVal Offset As String, ByVal Data As Byte)
        If Data < 0 Then
            Data = 0
        End If
        Dim fout As New System.IO.FileStream(ofFile, System.IO.FileMode.Open)
        Dim BW As New System.IO.BinaryWriter(fout)
        ' The BinaryWriter writes at the FileStream's current position, so seeking the stream
        ' first places the byte at Offset.
        fout.Seek(Offset, IO.SeekOrigin.Begin) : BW.Write(Data)
        fout.Close() : BW.Close()
    End Function
    ''' <summary>
    ''' Signed-byte write with no clamping, used where negative values are stored. For example -3 is
    ''' written as the byte FD.
    ''' </summary>
    Function WriteSData(ByVal ofFile As String, ByVal Offset As String, ByVal Data As SByte)

        Dim fout As New System.IO.FileStream(ofFile, System.IO.FileMode.Open)
        Dim BW As New System.IO.BinaryWriter(fout)
        fout.Seek(Offset, IO.SeekOrigin.Begin) : BW.Write(Data)
        fout.Close() : BW.Close()
    End Function

    ''' <summary>
    ''' Writes two little-endian bytes covering Offset and Offset + 1. Negative values are set to 0
    ''' first, so this helper cannot produce FF FF; Kit_ID writes that through WriteDataU16 with
    ''' &amp;HFFFF.
    ''' </summary>
    Function WriteData16(ByVal ofFile As String, ByVal Offset As String, ByVal Data As Int16)
        If Data < 0 Then
            Data = 0
        End If
        Dim fout As New System.IO.FileStream(ofFile, System.IO.FileMode.Open)
        Dim BW As New System.IO.BinaryWriter(fout)
        fout.Seek(Offset, IO.SeekOrigin.Begin) : BW.Write(Data)
        fout.Close() : BW.Close()
    End Function
    ''' <summary>
    ''' Unsigned 16-bit write, low byte first, over Offset and Offset + 1. For example 300 is
    ''' written as 2C 01.
    ''' </summary>
    Function WriteDataU16(ByVal ofFile As String, ByVal Offset As String, ByVal Data As UInt16)
        If Data < 0 Then
            Data = 0
        End If
        Dim fout As New System.IO.FileStream(ofFile, System.IO.FileMode.Open)
        Dim BW As New System.IO.BinaryWriter(fout)
        fout.Seek(Offset, IO.SeekOrigin.Begin) : BW.Write(Data)
        fout.Close() : BW.Close()
    End Function

    ''' <summary>
    ''' Accessors for the fields of one player record, each addressed by an absolute offset the
    ''' caller passes. The read paths put their result in the controls passed in. Ability, which
    ''' takes no control, returns its value instead, and a few others return it as well as filling
    ''' the control.
    ''' </summary>
    Public Class Player2012
        ''' <summary>
        ''' Read-only: the signed 16-bit ID goes into the TextBox. A stored value with the sign bit
        ''' set reads as negative and has 131072 added, so -2 becomes 131070. The test and the
        ''' addition work on the TextBox text, which VB converts to a number and back.
        ''' </summary>
        Public Shared Function PlayerID(ByVal offset As String, ByVal Text As TextBox)
            Text.Text = ReadDataInt16(MainForm.Open.FileName, offset)
            If Text.Text < 0 Then
                Text.Text += 131072
            End If
        End Function

        ''' <summary>
        ''' Handles a 25-byte field of UTF-8 text padded with NUL. A read decodes all 25 bytes and
        ''' keeps what comes before the first NUL, so a name that fills every byte has no terminator
        ''' and is still read whole. A write clears the 25 bytes and then writes the new text from
        ''' the start of the field.
        ''' </summary>
        Public Shared Function PlayerName(ByVal offset As String, ByVal Name As TextBox, Optional ByVal Write As Boolean = False)

            If Write = True Then
                Dim fileBytes() As Byte = IO.File.ReadAllBytes(MainForm.Open.FileName)
                Dim str As String = New UTF8Encoding().GetString(fileBytes, offset, 25)
                Dim delim As Char() = {ChrW(0)}
                Dim n As String = str.Split(delim)(0)
                ' The field is cleared first so a shorter name leaves no tail. Without it, "XY"
                ' written over "ABCDEFG" would read back as "XYCDEFG". Each cleared byte is its
                ' own open and close, 25 per save.
                For i = 0 To 24 Step 1
                    Dim Data As Byte = 0
                    Dim fout As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                    Dim BW As New System.IO.BinaryWriter(fout)
                    fout.Seek(offset + (i * 1), IO.SeekOrigin.Begin) : BW.Write(Data)
                    fout.Close()

                Next
                ' The encoded bytes are written whole, with no cut at 25. Characters outside ASCII
                ' take two or more bytes each, so visible length and stored length can differ.
                Dim Data2() As Byte = New UTF8Encoding().GetBytes(Name.Text)
                Dim fout2 As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                Dim BW2 As New System.IO.BinaryWriter(fout2)
                fout2.Seek(offset, IO.SeekOrigin.Begin) : BW2.Write(Data2)
                fout2.Close()
                BW2.Close()
            Else
                Dim fileBytes() As Byte = IO.File.ReadAllBytes(MainForm.Open.FileName)
                Dim str As String = New UTF8Encoding().GetString(fileBytes, offset, 25)
                Dim delim As Char() = {ChrW(0)}
                ' The name is also the function's return value, so callers can take it without
                ' reading the TextBox.
                PlayerName = str.Split(delim)(0)
                Name.Text = PlayerName
            End If
        End Function
        ''' <summary>
        ''' Same steps as PlayerName on a 15-byte field. A read stops at the first NUL within 15
        ''' bytes, and a write zeroes 15 bytes before writing the UTF-8 text.
        ''' </summary>
        Public Shared Function PlayerShirtName(ByVal offset As String, ByVal Name As TextBox, Optional ByVal Write As Boolean = False)

            If Write = True Then
                Dim fileBytes() As Byte = IO.File.ReadAllBytes(MainForm.Open.FileName)
                Dim str As String = New UTF8Encoding().GetString(fileBytes, offset, 15)
                Dim delim As Char() = {ChrW(0)}
                Dim n As String = str.Split(delim)(0)
                For i = 0 To 14 Step 1
                    Dim Data As Byte = 0
                    Dim fout As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                    Dim BW As New System.IO.BinaryWriter(fout)
                    fout.Seek(offset + (i * 1), IO.SeekOrigin.Begin) : BW.Write(Data)
                    fout.Close()
                Next
                Dim Data2() As Byte = New UTF8Encoding().GetBytes(Name.Text)
                Dim fout2 As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                Dim BW2 As New System.IO.BinaryWriter(fout2)
                fout2.Seek(offset, IO.SeekOrigin.Begin) : BW2.Write(Data2)
                fout2.Close()
                BW2.Close()
            Else
                Dim fileBytes() As Byte = IO.File.ReadAllBytes(MainForm.Open.FileName)
                Dim str As String = New UTF8Encoding().GetString(fileBytes, offset, 15)
                Dim delim As Char() = {ChrW(0)}
                PlayerShirtName = str.Split(delim)(0)
                Name.Text = PlayerShirtName
            End If
        End Function
        ''' <summary>
        ''' Handles one ability byte. With Xbox360 the value is stored doubled; otherwise it is
        ''' stored as is. On both paths a decoded value above 99 is taken to carry an extra 128,
        ''' which is removed, so 203 reads as 75. The result is returned as Decimal, and no control
        ''' is touched.
        ''' </summary>
        Public Shared Function Ability(ByVal offset As String, Optional ByVal Xbox360 As Boolean = False, Optional ByVal Write As Boolean = False, Optional ByVal Data As Byte = 0)
            Dim abilityValue As Byte
            ' A Data of 0 turns a write into a read, so 0 can never be written through this
            ' method. A call with Write True and no Data returns the current value instead.
            If Data = 0 Then : Write = False : End If
            If Write = True Then
                If Xbox360 = True Then
                    ' Doubling stores 75 as 150. A Data above 127 no longer fits in the Byte once
                    ' doubled, and the multiplication raises an overflow.
                    Data *= 2
                    WriteData(MainForm.Open.FileName, offset, Data)
                Else
                    ' The current byte decides whether the extra 128 is kept. For example, stored
                    ' 203 with new value 80 writes 208, while stored 70 with new value 80 writes
                    ' 80.
                    abilityValue = Convert.ToByte(ReadDataByte(MainForm.Open.FileName, offset))
                    If abilityValue > 99 Then
                        Data += 128
                        WriteData(MainForm.Open.FileName, offset, Data)
                    Else
                        WriteData(MainForm.Open.FileName, offset, Data)
                    End If
                End If
            ElseIf Write = False Then
                If Xbox360 = True Then
                    abilityValue = Convert.ToByte(ReadDataByte(MainForm.Open.FileName, offset))
                    ' Halving undoes the doubled storage, so stored 150 reads as 75.
                    abilityValue = abilityValue \ 2
                    If abilityValue > 99 Then
                        Ability = CDec(abilityValue - 128)
                    Else
                        Ability = CDec(abilityValue)
                    End If
                Else
                    ' Without the Xbox360 flag only the 128 is removed: stored 203 reads as 75,
                    ' and stored 80 reads as 80.
                    abilityValue = CDec(ReadDataByte(MainForm.Open.FileName, offset))
                    If abilityValue > 99 Then
                        Ability = CDec(abilityValue - 128)
                    Else
                        Ability = CDec(abilityValue)
                    End If
                End If
            End If
        End Function
        ''' <summary>
        ''' One byte packs three combo boxes as position * 16 + drop kick * 4 + dribble, with
        ''' position from 0 to 13 and the other two from 0 to 3. The largest combination, 13, 3 and
        ''' 3, gives 208 + 12 + 3 = 223, which fits a byte. A read decodes each part from a fresh
        ''' read of the same byte, and the dribble part depends on the drop-kick index set before
        ''' it.
        ''' </summary>
        Public Shared Function RegisterPosition_Driblling_DropKick(ByVal offset As String, ByVal Box As ComboBox, ByVal BoxDrible As ComboBox, ByVal BoxDrop As ComboBox, Optional ByVal Write As Boolean = False)
            Dim DR_Register_Drible_DropKick As Byte
            Dim BoolTest As Boolean
            If Write = True Then
                DR_Register_Drible_DropKick = 0
                ' The write rebuilds the whole byte from the three indices without reading it
                ' first. For example, indices 3, 2 and 1 give 48 + 8 + 1 = 57.
                DR_Register_Drible_DropKick = Box.SelectedIndex * 16
                DR_Register_Drible_DropKick += BoxDrop.SelectedIndex * 4
                DR_Register_Drible_DropKick += BoxDrible.SelectedIndex * 1
                WriteData(MainForm.Open.FileName, offset, DR_Register_Drible_DropKick)
            ElseIf Write = False Then
                Dim RegisterPosition As Byte
                Dim DropKickCapabilty As Byte
                Dim temp As Byte

                BoolTest = False
                RegisterPosition = CByte(ReadDataByte(MainForm.Open.FileName, offset))

                ' Each step tests one multiple of 16, from 208 down, and then keeps the remainder,
                ' so for any byte up to 223 only the step for byte \ 16 matches. For 57, the tests
                ' from 208 to 64 fail, 48 matches and gives index 3, the value becomes 9, and the
                ' tests for 32 and 16 then fail.
                If RegisterPosition \ 208 = 1 Then
                    Box.SelectedIndex = 13
                    BoolTest = True
                End If
                RegisterPosition = RegisterPosition Mod 208
                If RegisterPosition \ 192 = 1 Then
                    Box.SelectedIndex = 12
                    BoolTest = True
                End If
                RegisterPosition = RegisterPosition Mod 192
                If RegisterPosition \ 176 = 1 Then
                    Box.SelectedIndex = 11
                    BoolTest = True
                End If
                RegisterPosition = RegisterPosition Mod 176
                If RegisterPosition \ 160 = 1 Then
                    Box.SelectedIndex = 10
                    BoolTest = True
                End If
                RegisterPosition = RegisterPosition Mod 160
                If RegisterPosition \ 144 = 1 Then
                    Box.SelectedIndex = 9
                    BoolTest = True
                End If
                RegisterPosition = RegisterPosition Mod 144
                If RegisterPosition \ 128 = 1 Then
                    Box.SelectedIndex = 8
                    BoolTest = True
                End If
                RegisterPosition = RegisterPosition Mod 128
                If RegisterPosition \ 112 = 1 Then
                    Box.SelectedIndex = 7
                    BoolTest = True
                End If
                RegisterPosition = RegisterPosition Mod 112
                If RegisterPosition \ 96 = 1 Then
                    Box.SelectedIndex = 6
                    BoolTest = True
                End If
                RegisterPosition = RegisterPosition Mod 96
                If RegisterPosition \ 80 = 1 Then
                    Box.SelectedIndex = 5
                    BoolTest = True
                End If
                RegisterPosition = RegisterPosition Mod 80
                If RegisterPosition \ 64 = 1 Then
                    Box.SelectedIndex = 4
                    BoolTest = True
                End If
                RegisterPosition = RegisterPosition Mod 64
                If RegisterPosition \ 48 = 1 Then
                    Box.SelectedIndex = 3
                    BoolTest = True
                End If
                RegisterPosition = RegisterPosition Mod 48
                If RegisterPosition \ 32 = 1 Then
                    Box.SelectedIndex = 2
                    BoolTest = True
                End If
                RegisterPosition = RegisterPosition Mod 32
                If RegisterPosition \ 16 = 1 Then
                    Box.SelectedIndex = 1
                    BoolTest = True
                End If

                ' A byte below 16 matches no step, so BoolTest stays False and position 0 is
                ' chosen here.
                If BoolTest = False Then
                    Box.SelectedIndex = 0
                End If
                BoolTest = False

                ''''''''''' DropKick '''''''
                DropKickCapabilty = CByte(ReadDataByte(MainForm.Open.FileName, offset))
                ' Strips the position part by subtracting the largest multiple of 16 that is
                ' not above the byte, so 57 becomes 9 and 48 becomes 0.
                If DropKickCapabilty >= 208 Then
                    DropKickCapabilty -= 208
                ElseIf DropKickCapabilty >= 192 Then
                    DropKickCapabilty -= 192
                ElseIf DropKickCapabilty >= 176 Then
                    DropKickCapabilty -= 176
                ElseIf DropKickCapabilty >= 160 Then
                    DropKickCapabilty -= 160
                ElseIf DropKickCapabilty >= 144 Then
                    DropKickCapabilty -= 144
                ElseIf DropKickCapabilty >= 128 Then
                    DropKickCapabilty -= 128
                ElseIf DropKickCapabilty >= 112 Then
                    DropKickCapabilty -= 112
                ElseIf DropKickCapabilty >= 96 Then
                    DropKickCapabilty -= 96
                ElseIf DropKickCapabilty >= 80 Then
                    DropKickCapabilty -= 80
                ElseIf DropKickCapabilty >= 64 Then
                    DropKickCapabilty -= 64
                ElseIf DropKickCapabilty >= 48 Then
                    DropKickCapabilty -= 48
                ElseIf DropKickCapabilty >= 32 Then
                    DropKickCapabilty -= 32
                ElseIf DropKickCapabilty >= 16 Then
                    DropKickCapabilty -= 16
                ElseIf DropKickCapabilty >= 0 Then
                    DropKickCapabilty -= 0
                End If
                ' After stripping, the low part is drop kick * 4 + dribble, from 0 to 15, and its
                ' quarter gives the drop-kick index. Values 12 to 15 pick 3, 8 to 11 pick 2, 4 to
                ' 7 pick 1, and 0 to 3 fall through to 0 below. For 57 the low part 9 picks 2.
                If DropKickCapabilty \ 12 = 1 Then
                    BoxDrop.SelectedIndex = 3
                    BoolTest = True
                End If
                DropKickCapabilty = DropKickCapabilty Mod 12
                If DropKickCapabilty \ 8 = 1 Then
                    BoxDrop.SelectedIndex = 2
                    BoolTest = True
                End If
                DropKickCapabilty = DropKickCapabilty Mod 8
                If DropKickCapabilty \ 4 = 1 Then
                    BoxDrop.SelectedIndex = 1
                    BoolTest = True
                End If
                If BoolTest = False Then
                    BoxDrop.SelectedIndex = 0
                End If
                ' Reset so the dribble steps below can detect their own no-match case.
                BoolTest = False
                ''''''''''''''''''''''''dribing
                temp = CByte(ReadDataByte(MainForm.Open.FileName, offset))
                If temp >= 208 Then
                    temp -= 208
                ElseIf temp >= 192 Then
                    temp -= 192
                ElseIf temp >= 176 Then
                    temp -= 176
                ElseIf temp >= 160 Then
                    temp -= 160
                ElseIf temp >= 144 Then
                    temp -= 144
                ElseIf temp >= 128 Then
                    temp -= 128
                ElseIf temp >= 112 Then
                    temp -= 112
                ElseIf temp >= 96 Then
                    temp -= 96
                ElseIf temp >= 80 Then
                    temp -= 80
                ElseIf temp >= 64 Then
                    temp -= 64
                ElseIf temp >= 48 Then
                    temp -= 48
                ElseIf temp >= 32 Then
                    temp -= 32
                ElseIf temp >= 16 Then
                    temp -= 16
                ElseIf temp >= 0 Then
                    temp -= 0
                End If
                ' Removing drop kick * 4 from the low part leaves the dribble value, 0 to 3. This
                ' reads BoxDrop.SelectedIndex, so it relies on the drop-kick decode above having
                ' run first. For 57, the low part 9 minus 8 leaves 1.
                If BoxDrop.SelectedIndex = 3 Then
                    temp -= 12
                ElseIf BoxDrop.SelectedIndex = 2 Then
                    temp -= 8
                ElseIf BoxDrop.SelectedIndex = 1 Then
                    temp -= 4
                ElseIf BoxDrop.SelectedIndex = 0 Then
                    temp -= 0
                End If
                ' The three steps pick 3, 2 or 1 from the value left over, and 0 falls through to
                ' index 0. For example, 1 fails the tests for 3 and 2 and then matches 1, so 57
                ' decodes as position 3, drop kick 2, dribble 1.
                If temp \ 3 = 1 Then
                    BoxDrible.SelectedIndex = 3
                    BoolTest = True
                End If
                temp = temp Mod 3
                If temp \ 2 = 1 Then
                    BoxDrible.SelectedIndex = 2
                    BoolTest = True
                End If
                temp = temp Mod 2
                If temp \ 1 = 1 Then
                    BoxDrible.SelectedIndex = 1
                    BoolTest = True
                End If
                If BoolTest = False Then
                    BoxDrible.SelectedIndex = 0
                End If


            End If
        End Function
        ''' <summary>
        ''' Height is stored as an offset from 148, so one byte covers 148 to 403. For example,
        ''' control value 180 writes 32, and a stored 32 reads as 180. The read path also returns
        ''' the height.
        ''' </summary>
        Public Shared Function PlayerHeight(ByVal Offset As String, ByVal Control As NumericUpDown, Optional ByVal Write As Boolean = False)
            Dim Height As Byte
            ' Under On Error Resume Next, a control value outside 148 to 403 fails its conversion
            ' to Byte. That statement is skipped, Height keeps its starting 0, and the next line
            ' writes 0.
            On Error Resume Next
            If Write = True Then
                Height = CDec(Control.Value - 148)
                WriteData(MainForm.Open.FileName, Offset, Height)
            Else
                Height = ReadDataByte(MainForm.Open.FileName, Offset)
                Control.Value = (Height + 148)
                Return (Height + 148)
            End If
        End Function
        ''' <summary>
        ''' The 16-bit value divided by 128 gives weight + 1, and the remainder below 128 is carried
        ''' over unchanged on write. Values above 32789 carry an extra base that is removed before
        ''' dividing. For example, stored 9630 gives 9630 \ 128 = 75, shown as 74, and stored 42261
        ''' gives (42261 - 32661) \ 128 = 75, also 74. A stored value of exactly 32789 matches
        ''' neither branch and leaves the control unchanged.
        ''' </summary>
        Public Shared Function PlayerWeigth(ByVal offset As String, ByVal Control As NumericUpDown, Optional ByVal Write As Boolean = False)
            Dim Xbox_weigth As String
            Dim CF_weigth As String
            Dim Format As String
            Dim Recomended_weigth As String
            Dim BoolTest As Boolean

            ' The value is read once into a String, and each comparison and calculation below
            ' converts it back to a number.
            Xbox_weigth = ReadDataUInt16(MainForm.Open.FileName, offset)
            Format = 0
            If Write = True Then
                If Xbox_weigth > 32789 Then
                    BoolTest = True
                    Format = Xbox_weigth - 32789
                    ' Format becomes the value divided by 128, after removing 32789 in the high
                    ' case. Its fractional part is the remainder below 128, expressed as a
                    ' fraction.
                    Format = Format / 128
                ElseIf Xbox_weigth < 32789 Then
                    Format = Xbox_weigth / 128
                End If
                ' Only that fraction is kept. For example, 9630 / 128 = 75.234375 leaves 0.234375,
                ' which is a remainder of 30 out of 128.
                Recomended_weigth = Format - Int(Format)
                ' Adding the new weight + 1 to the fraction and multiplying by 128 places the
                ' weight in the upper part and restores the old remainder. With weight 80 and
                ' remainder 30 this gives (81 + 0.234375) * 128 = 10398, which reads back as 10398
                ' \ 128 - 1 = 80.
                CF_weigth = (Control.Value + 1) + Recomended_weigth
                CF_weigth *= 128
                If BoolTest = True Then
                    ' In the high case the base is added back as 32661, the amount the read path
                    ' subtracts. For example, stored 42291 (32789 + 74 * 128 + 30) with weight 80
                    ' writes 10398 + 32661 = 43059, and (43059 - 32661) \ 128 - 1 = 80.
                    CF_weigth += 32661
                End If
                Dim data As UInt16
                If ReadDataUInt16(MainForm.Open.FileName, offset) < 0 Then
                    data = Convert.ToUInt16(CF_weigth) - 65536
                Else
                    data = Convert.ToUInt16(CF_weigth)
                End If
                ' The writer is opened here directly rather than through WriteDataU16, and the
                ' UInt16 goes out as two little-endian bytes.
                Dim fout As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                Dim BW As New System.IO.BinaryWriter(fout)
                fout.Seek(offset, IO.SeekOrigin.Begin) : BW.Write(data)
                fout.Close() : BW.Close()

            Else
                If Xbox_weigth > 32789 Then
                    Xbox_weigth = Xbox_weigth - 32661
                    Xbox_weigth = Xbox_weigth \ 128
                    Control.Value = Xbox_weigth - 1
                    Return Xbox_weigth - 1
                ElseIf Xbox_weigth < 32789 Then
                    Xbox_weigth = Xbox_weigth \ 128
                    Control.Value = Xbox_weigth - 1
                    Return Xbox_weigth - 1
                End If
            End If

        End Function
        ''' <summary>
        ''' The injury state is the top two bits, read as byte \ 64. Codes map to box indices in
        ''' reverse: code 2 is index 0, code 1 is index 1 and code 0 is index 2, while code 3 leaves
        ''' the box unchanged on read. The low six bits are never altered.
        ''' </summary>
        Public Shared Function PlayerInjury(ByVal offset As String, ByVal Box As ComboBox, Optional ByVal Write As Boolean = False)
            Dim InjuryValue As Byte = ReadDataByte(MainForm.Open.FileName, offset) \ 64
            If Write = True Then
                ' Value holds the stored code's box index as text, 2 - code. It starts as "0", so
                ' a code of 3 is handled here like code 2.
                Dim Value As String = 0
                Dim R As Byte = InjuryValue
                ' The change below is applied to the stored byte, so only the injury bits move.
                InjuryValue = ReadDataByte(MainForm.Open.FileName, offset)
                If R = 0 Then
                    Value = "2"

                End If
                If R = 1 Then
                    Value = "1"
                End If
                If R = 2 Then
                    Value = "0"
                End If
                ' Each branch moves the byte by the gap between the stored index and the chosen
                ' one, 64 per step, in the opposite direction. For example, stored 133 (code 2,
                ' index 0) with index 2 chosen drops by 128 to 5, whose code 0 reads as index 2.
                ' When the two indices are equal no branch runs, and the byte is written back
                ' unchanged.
                If Value = 0 And Box.SelectedIndex = 1 Then
                    InjuryValue = InjuryValue - 64
                ElseIf Value = 0 And Box.SelectedIndex = 2 Then
                    InjuryValue = InjuryValue - 128
                ElseIf Value = 1 And Box.SelectedIndex = 0 Then
                    InjuryValue = InjuryValue + 64
                ElseIf Value = 1 And Box.SelectedIndex = 2 Then
                    InjuryValue = InjuryValue - 64
                ElseIf Value = 2 And Box.SelectedIndex = 1 Then
                    InjuryValue = InjuryValue + 64
                ElseIf Value = 2 And Box.SelectedIndex = 0 Then
                    InjuryValue = InjuryValue + 128
                End If

                WriteData(MainForm.Open.FileName, offset, InjuryValue)
            Else
                If InjuryValue = 0 Then
                    Box.SelectedIndex = 2
                End If
                If InjuryValue = 1 Then
                    Box.SelectedIndex = 1
                End If
                If InjuryValue = 2 Then
                    Box.SelectedIndex = 0
                End If
            End If
        End Function
        ''' <summary>
        ''' One byte holds three boxes, written as penalty * 32 + free kick * 2 + foot. Penalty is byte \ 32, up to 5. Free kick is the
        ''' remainder below 32 halved, up to 10. The foot comes from what is left after that. For
        ''' 105: penalty is 3, the remainder 9 gives free kick 4, and the leftover 1 gives foot
        ''' index 1.
        ''' </summary>
        Public Shared Function Foot_FreeKick_PenaltyKick(ByVal offset As String, ByVal FootBox As ComboBox, ByVal FreekickBox As ComboBox, ByVal Penalty As ComboBox, Optional ByVal Write As Boolean = False)
            Dim BoolTest As Boolean
            Dim PenalityValue As Byte
            Dim FreeKickValue As Byte
            Dim FootValue As Byte
            If Write = True Then
                FootValue = Penalty.SelectedIndex * 32
                FootValue += FreekickBox.SelectedIndex * 2
                FootValue += FootBox.SelectedIndex * 1
                WriteData(MainForm.Open.FileName, offset, FootValue)
            Else

                BoolTest = False
                PenalityValue = CByte(ReadDataByte(MainForm.Open.FileName, offset))
                ' Penalty uses the same cascade as the position decode, in steps of 32, so for
                ' bytes up to 191 only byte \ 32 matches. For example, 105 matches 96 and picks 3.
                ' A byte below 32 leaves BoolTest False and picks 0.
                If PenalityValue \ 160 = 1 Then
                    Penalty.SelectedIndex = 5
                    BoolTest = True
                End If
                PenalityValue = PenalityValue Mod 160
                If PenalityValue \ 128 = 1 Then
                    Penalty.SelectedIndex = 4
                    BoolTest = True
                End If
                PenalityValue = PenalityValue Mod 128
                If PenalityValue \ 96 = 1 Then
                    Penalty.SelectedIndex = 3
                    BoolTest = True
                End If
                PenalityValue = PenalityValue Mod 96
                If PenalityValue \ 64 = 1 Then
                    Penalty.SelectedIndex = 2
                    BoolTest = True
                End If
                PenalityValue = PenalityValue Mod 64
                If PenalityValue \ 32 = 1 Then
                    Penalty.SelectedIndex = 1
                    BoolTest = True
                End If
                If BoolTest = False Then
                    Penalty.SelectedIndex = 0
                End If

                BoolTest = False
                FreeKickValue = CByte(ReadDataByte(MainForm.Open.FileName, offset))
                ' Removes the penalty part by subtracting the largest multiple of 32 that is not
                ' above the byte. This leaves free kick * 2 + foot, from 0 to 31; for 105 it
                ' leaves 9.
                If FreeKickValue >= 160 Then
                    FreeKickValue -= 160
                ElseIf FreeKickValue >= 128 Then
                    FreeKickValue -= 128
                ElseIf FreeKickValue >= 96 Then
                    FreeKickValue -= 96
                ElseIf FreeKickValue >= 64 Then
                    FreeKickValue -= 64
                ElseIf FreeKickValue >= 32 Then
                    FreeKickValue -= 32
                End If
                ' Steps of 2 run from 20 down, so for a remainder up to 21 only the step for
                ' remainder \ 2 matches. For example, 9 matches 8 (index 4), and its leftover 1
                ' fails the last test. Remainders 0 and 1 fall through to index 0.
                If FreeKickValue \ 20 = 1 Then
                    FreekickBox.SelectedIndex = 10
                    BoolTest = True
                End If
                FreeKickValue = FreeKickValue Mod 20
                If FreeKickValue \ 18 = 1 Then
                    FreekickBox.SelectedIndex = 9
                    BoolTest = True
                End If
                FreeKickValue = FreeKickValue Mod 18
                If FreeKickValue \ 16 = 1 Then
                    FreekickBox.SelectedIndex = 8
                    BoolTest = True
                End If
                FreeKickValue = FreeKickValue Mod 16
                If FreeKickValue \ 14 = 1 Then
                    FreekickBox.SelectedIndex = 7
                    BoolTest = True
                End If
                FreeKickValue = FreeKickValue Mod 14
                If FreeKickValue \ 12 = 1 Then
                    FreekickBox.SelectedIndex = 6
                    BoolTest = True
                End If
                FreeKickValue = FreeKickValue Mod 12
                If FreeKickValue \ 10 = 1 Then
                    FreekickBox.SelectedIndex = 5
                    BoolTest = True
                End If
                FreeKickValue = FreeKickValue Mod 10
                If FreeKickValue \ 8 = 1 Then
                    FreekickBox.SelectedIndex = 4
                    BoolTest = True
                End If
                FreeKickValue = FreeKickValue Mod 8
                If FreeKickValue \ 6 = 1 Then
                    FreekickBox.SelectedIndex = 3
                    BoolTest = True
                End If
                FreeKickValue = FreeKickValue Mod 6
                If FreeKickValue \ 4 = 1 Then
                    FreekickBox.SelectedIndex = 2
                    BoolTest = True
                End If
                FreeKickValue = FreeKickValue Mod 4
                If FreeKickValue \ 2 = 1 Then
                    FreekickBox.SelectedIndex = 1
                    BoolTest = True
                End If
                If BoolTest = False Then
                    FreekickBox.SelectedIndex = 0
                End If

                ''''''''''''' Foot Value'''''
                BoolTest = False
                FootValue = CByte(ReadDataByte(MainForm.Open.FileName, offset))
                ' These strips use > rather than >=, so a byte equal to a multiple of 32, or a
                ' remainder equal to an even step, is left as it is.
                If FootValue > 160 Then
                    FootValue -= 160
                ElseIf FootValue > 128 Then
                    FootValue -= 128
                ElseIf FootValue > 96 Then
                    FootValue -= 96
                ElseIf FootValue > 64 Then
                    FootValue -= 64
                ElseIf FootValue > 32 Then
                    FootValue -= 32
                End If
                If FootValue > 20 Then
                    FootValue -= 20
                ElseIf FootValue > 18 Then
                    FootValue -= 18
                ElseIf FootValue > 16 Then
                    FootValue -= 16
                ElseIf FootValue > 14 Then
                    FootValue -= 14
                ElseIf FootValue > 12 Then
                    FootValue -= 12
                ElseIf FootValue > 10 Then
                    FootValue -= 10
                ElseIf FootValue > 8 Then
                    FootValue -= 8
                ElseIf FootValue > 6 Then
                    FootValue -= 6
                ElseIf FootValue > 4 Then
                    FootValue -= 4
                ElseIf FootValue > 2 Then
                    FootValue -= 2
                End If
                ' Every amount subtracted above is even, so this parity is just the parity of the
                ' stored byte. For example, 105 is odd and gives foot index 1, while 104 is even
                ' and gives 0.
                If FootValue Mod 2 = 0 Then
                    FootBox.SelectedIndex = 0
                Else : FootBox.SelectedIndex = 1
                End If
            End If


        End Function
        ''' <summary>
        ''' Ages are stored as age - 15. A byte above 30 also carries 32, the same 32 that Face_ID
        ''' adds to and removes from its age byte. For example, stored 42 reads as 42 + 15 - 32 =
        ''' 25, and stored 10 also reads as 25. A write keeps the 32 when the current byte has it,
        ''' so age 25 is written as 42 in that case and as 10 otherwise.
        ''' </summary>
        Public Shared Function Age(ByVal offset As String, ByVal Control As NumericUpDown, Optional ByVal Write As Boolean = False)
            Dim PlayerAge As Byte = ReadDataByte(MainForm.Open.FileName, offset)
            If Write = True Then
                Dim AgeValue As Byte
                ' The current byte, read at the top of the method, decides whether the write keeps
                ' the 32.
                If PlayerAge > 30 Then
                    AgeValue = CDec(Control.Value + 32)
                    AgeValue -= 15
                    WriteData(MainForm.Open.FileName, offset, AgeValue)
                Else
                    AgeValue = CDec(Control.Value - 15)
                    WriteData(MainForm.Open.FileName, offset, AgeValue)
                End If
            Else
                If PlayerAge > 30 Then
                    PlayerAge += 15
                    PlayerAge -= 32
                    Control.Value = CDec(PlayerAge)
                Else
                    If PlayerAge <= 30 Then
                        PlayerAge += 15
                        Control.Value = CDec(PlayerAge)
                        Return PlayerAge
                    End If
                End If
            End If
        End Function
        ''' <summary>
        ''' A 16-bit face ID sits at offset, and the byte at AgeOffset carries 32 whenever a nonzero
        ''' index has been written here. Writing index 0 only clears that 32 and leaves the stored
        ''' ID in place. Any other index is written as the ID, and the 32 is added if it is missing.
        ''' </summary>
        Public Shared Function Face_ID(ByVal offset As String, ByVal AgeOffset As String, ByVal Box As ComboBox, Optional ByVal Write As Boolean = False)
            Dim Face As Int16 = ReadDataInt16(MainForm.Open.FileName, offset)
            If Write = True Then
                Dim FaceValue As Integer = Box.SelectedIndex
                Dim AgeValue As Byte = ReadDataByte(MainForm.Open.FileName, AgeOffset)

                If FaceValue = 0 Then
                    If AgeValue > 31 Then
                        AgeValue -= 32
                        WriteData(MainForm.Open.FileName, AgeOffset, AgeValue)
                    End If
                Else
                    AgeValue = ReadDataByte(MainForm.Open.FileName, AgeOffset)
                    If AgeValue > 31 Then
                        WriteData16(MainForm.Open.FileName, offset, FaceValue)
                    Else
                        AgeValue += 32
                        WriteData(MainForm.Open.FileName, AgeOffset, AgeValue)
                        WriteData16(MainForm.Open.FileName, offset, FaceValue)
                    End If
                End If
            Else
                Dim Value As Byte = ReadDataByte(MainForm.Open.FileName, AgeOffset)
                ' An age byte of 15 or less, or an ID outside 1 to 1700, shows index 0. Otherwise
                ' the ID itself becomes the box index, so ID n needs a box holding at least n + 1
                ' entries in ID order.
                If Value <= 15 Then
                    Box.SelectedIndex = 0
                ElseIf Face < 1 Or Face > 1700 Then
                    Box.SelectedIndex = 0
                Else
                    Box.SelectedIndex = Face

                End If
            End If

        End Function
        ''' <summary>
        ''' A 16-bit hair ID sits at offset, and the byte before it (offset - 1) carries 64 once a
        ''' nonzero index has been written. Index 0 removes the 64 and writes 0 as the ID. Any other
        ''' index writes the ID and adds the 64 if it is missing. A read applies the same two checks
        ''' as Face_ID, the 15 limit and the 1 to 1700 range, using the byte before the ID.
        ''' </summary>
        Public Shared Function Hair_ID(ByVal offset As String, ByVal Box As ComboBox, Optional ByVal Write As Boolean = False)
            Dim Hair As Int16 = ReadDataInt16(MainForm.Open.FileName, offset)

            If Write = True Then
                Dim HairValue As Integer = Box.SelectedIndex
                Dim VhairValue As Byte = ReadDataByte(MainForm.Open.FileName, offset - 1)
                If HairValue = 0 Then
                    If VhairValue > 63 Then
                        VhairValue -= 64
                        ' This 16-bit write covers offset - 1 and offset, putting the flag byte at
                        ' offset - 1 and 0 at offset. The next line then writes both bytes of the
                        ' ID field from offset.
                        WriteData16(MainForm.Open.FileName, offset - 1, VhairValue)
                        WriteData16(MainForm.Open.FileName, offset, HairValue)
                    End If

                Else
                    VhairValue = ReadDataByte(MainForm.Open.FileName, offset - 1)
                    ' Only a byte from 64 to 127 counts as already flagged. Any other byte gets 64
                    ' added before the ID is written.
                    If VhairValue \ 64 = 1 Then
                        WriteData16(MainForm.Open.FileName, offset, HairValue)
                    Else
                        VhairValue += 64
                        WriteData(MainForm.Open.FileName, offset - 1, VhairValue)
                        WriteData16(MainForm.Open.FileName, offset, HairValue)
                    End If

                End If
            Else
                Dim Value As Byte = ReadDataByte(MainForm.Open.FileName, offset - 1)
                If Value <= 15 Then
                    Box.SelectedIndex = 0
                ElseIf Hair < 1 Or Hair > 1700 Then
                    Box.SelectedIndex = 0
                Else
                    Box.SelectedIndex = Hair

                End If
            End If
        End Function
        ''' <summary>
        ''' Bit 128 of the byte backs the checkbox. A write touches the file only when the box and
        ''' the bit disagree, adding or removing 128 so the low seven bits stay; for example, stored
        ''' 35 with the box ticked becomes 163. A read ticks the box and also returns the bit as
        ''' True or False.
        ''' </summary>
        Public Shared Function FavoritePostions(ByVal offset As String, ByVal Box As CheckBox, Optional ByVal Write As Boolean = False)
            Dim PostionValue As Byte
            Dim BoolTest As Boolean
            If Write = True Then
                BoolTest = False
                PostionValue = CByte(ReadDataByte(MainForm.Open.FileName, offset))
                If PostionValue \ 128 = 1 Then
                    BoolTest = True
                End If

                If BoolTest = True And Box.Checked = False Then
                    PostionValue -= 128
                    WriteData(MainForm.Open.FileName, offset, PostionValue)
                End If
                If BoolTest = False And Box.Checked = True Then
                    PostionValue += 128
                    WriteData(MainForm.Open.FileName, offset, PostionValue)
                End If
            Else
                Dim Postion As Byte
                Postion = CByte(ReadDataByte(MainForm.Open.FileName, offset))
                If Postion \ 128 = 1 Then
                    Box.Checked = True : Return True
                Else
                    Box.Checked = False : Return False
                End If
            End If
        End Function
        ''' <summary>
        ''' Stores index * 4, so the low two bits are zeroed on write and ignored on read; stored 13
        ''' reads as index 3. A read gives the ComboBox and the ListBox the same index, keeping the
        ''' two in step. The ListBox plays no part in a write.
        ''' </summary>
        Public Shared Function Boot(ByVal offset As String, ByVal box As ComboBox, ByVal box2 As ListBox, Optional ByVal Write As Boolean = False)
            If Write = True Then
                Dim BootValue As Byte
                BootValue = CByte(box.SelectedIndex * 4)
                WriteData(MainForm.Open.FileName, offset, BootValue)
            Else
                Dim Code As Byte
                Code = CByte(ReadDataByte(MainForm.Open.FileName, offset))
                box.SelectedIndex = Code \ 4
                box2.SelectedIndex = Code \ 4
            End If
        End Function
        ''' <summary>
        ''' The byte is the box index itself. A stored byte past the last item raises when it is
        ''' assigned to SelectedIndex.
        ''' </summary>
        Public Shared Function Growth(ByVal offset As String, ByVal box As ComboBox, Optional ByVal Write As Boolean = False)
            If Write = True Then
                Dim GrowthValue As Byte
                GrowthValue = CByte(box.SelectedIndex)
                WriteData(MainForm.Open.FileName, offset, GrowthValue)
            Else
                Dim Code As Byte
                Code = CByte(ReadDataByte(MainForm.Open.FileName, offset))
                box.SelectedIndex = Code
            End If
        End Function
        ''' <summary>
        ''' Stored as value - 1, so control value 3 writes 2, and a stored 0 reads as 1.
        ''' </summary>
        Public Shared Function Spacing(ByVal offset As String, ByVal control As NumericUpDown, Optional ByVal Write As Boolean = False)
            If Write = True Then
                Dim Code As Byte
                Code = CByte(control.Value - 1)
                WriteData(MainForm.Open.FileName, offset, Code)
            Else
                Dim Code As Byte
                Code = CByte(ReadDataByte(MainForm.Open.FileName, offset))
                control.Value = CInt((Code + 1))
            End If
        End Function


        ''' <summary>
        ''' The skill boxes are spread over twelve bytes after offset. Bytes +100, +112, +107, +105
        ''' and +106 are rebuilt whole from their boxes, so their other bits become 0. Bytes +89,
        ''' +91, +93, +84 and +103 only have bit 128 switched. Bytes +101 and +102 hold a flag in
        ''' bit 128 plus a goal-celebration number below it. A read only ever sets boxes to True, so
        ''' a box already ticked stays ticked when its bit is clear; boxes must be cleared before
        ''' reading.
        ''' </summary>
        Public Shared Function SpecialSkills(ByVal offset As String, ByVal GoalCelebrate1 As ComboBox, ByVal GoalCelebrate2 As ComboBox, _
                                             ByVal S01 As CheckBox, ByVal P01 As CheckBox, ByVal S02 As CheckBox, ByVal S03 As CheckBox, ByVal S04 As CheckBox, _
                                             ByVal S05 As CheckBox, ByVal S06 As CheckBox, ByVal S07 As CheckBox, ByVal S08 As CheckBox, ByVal S09 As CheckBox, _
                                             ByVal S10 As CheckBox, ByVal S11 As CheckBox, ByVal S12 As CheckBox, ByVal S13 As CheckBox, ByVal S14 As CheckBox, _
                                             ByVal S15 As CheckBox, ByVal S16 As CheckBox, ByVal S17 As CheckBox, ByVal S18 As CheckBox, _
                                             ByVal S19 As CheckBox, ByVal S20 As CheckBox, ByVal S21 As CheckBox, ByVal S22 As CheckBox, ByVal S23 As CheckBox, Optional ByVal Write As Boolean = False)
            If Write = True Then
                Dim SkillsValue As Byte
                ' Skills starts at 0 as a new local, and each ticked box adds its bit. For
                ' example, S12 and S05 ticked give 128 + 1 = 129 for +100.
                Dim Skills As Byte
                ''''''''''''''''''  1  ''''''''''''''
                If S12.Checked = True Then
                    Skills += 128
                End If
                If S11.Checked = True Then
                    Skills += 64
                End If
                If S10.Checked = True Then
                    Skills += 32
                End If
                If S09.Checked = True Then
                    Skills += 16
                End If
                If S08.Checked = True Then
                    Skills += 8
                End If
                If S07.Checked = True Then
                    Skills += 4
                End If
                If S06.Checked = True Then
                    Skills += 2
                End If
                If S05.Checked = True Then
                    Skills += 1
                End If
                WriteData(MainForm.Open.FileName, offset + 100, Skills)
                ''''''''''''''''''  2  ''''''''''''''
                Skills = 0
                ' Only bits 16 and 1 of +112 come from boxes; every other bit of that byte is
                ' written as 0.
                If S22.Checked = True Then
                    Skills += 16
                End If
                If S14.Checked = True Then
                    Skills += 1
                End If

                WriteData(MainForm.Open.FileName, offset + 112, Skills)
                ''''''''''''''''''  3  ''''''''''''''
                Skills = 0
                ' Byte +107 holds P01 in bit 128, S21 in bit 16 and S15 in bit 8.
                If P01.Checked = True Then
                    Skills += 128
                End If
                If S21.Checked = True Then
                    Skills += 16
                End If
                If S15.Checked = True Then
                    Skills += 8
                End If
                WriteData(MainForm.Open.FileName, offset + 107, Skills)
                ''''''''''''''''''  4  ''''''''''''''
                Skills = 0
                ' Byte +105 takes S18 in bit 128 and S16 in bit 4; byte +106 below takes S20 in
                ' bit 2 and S19 in bit 1.
                If S18.Checked = True Then
                    Skills += 128
                End If
                If S16.Checked = True Then
                    Skills += 4
                End If
                WriteData(MainForm.Open.FileName, offset + 105, Skills)
                Skills = 0
                If S20.Checked = True Then
                    Skills += 2
                End If
                If S19.Checked = True Then
                    Skills += 1
                End If
                WriteData(MainForm.Open.FileName, offset + 106, Skills)

                ' Bit 128 is added when S01 is checked and the bit is clear, and removed when S01 is
                ' unchecked and the bit is set. The other seven bits are written back as read. The
                ' same pattern applies to +91, +93, +84 and +103.
                SkillsValue = CByte(ReadDataByte(MainForm.Open.FileName, offset + 89))
                If S01.Checked = True Then
                    If (SkillsValue \ 128 <> 1) Then
                        WriteData(MainForm.Open.FileName, offset + 89, SkillsValue + 128)
                    End If
                ElseIf SkillsValue \ 128 = 1 Then
                    WriteData(MainForm.Open.FileName, offset + 89, SkillsValue - 128)
                End If
                SkillsValue = CByte(ReadDataByte(MainForm.Open.FileName, offset + 91))
                If S02.Checked = True Then
                    If (SkillsValue \ 128 <> 1) Then
                        WriteData(MainForm.Open.FileName, offset + 91, SkillsValue + 128)
                    End If
                ElseIf SkillsValue \ 128 = 1 Then
                    WriteData(MainForm.Open.FileName, offset + 91, SkillsValue - 128)
                End If
                SkillsValue = CByte(ReadDataByte(MainForm.Open.FileName, offset + 93))
                If S03.Checked = True Then
                    If (SkillsValue \ 128 <> 1) Then
                        WriteData(MainForm.Open.FileName, offset + 93, SkillsValue + 128)
                    End If
                ElseIf SkillsValue \ 128 = 1 Then
                    WriteData(MainForm.Open.FileName, offset + 93, SkillsValue - 128)
                End If
                SkillsValue = CByte(ReadDataByte(MainForm.Open.FileName, offset + 84))
                If S04.Checked = True Then
                    If (SkillsValue \ 128 <> 1) Then
                        WriteData(MainForm.Open.FileName, offset + 84, SkillsValue + 128)
                    End If
                ElseIf SkillsValue \ 128 = 1 Then
                    WriteData(MainForm.Open.FileName, offset + 84, SkillsValue - 128)
                End If

                Skills = 0
                If S13.Checked = True Then
                    Skills = 128
                End If
                ' The number added is the selected item's text, not its index, while the read side
                ' puts the stored number back as SelectedIndex. The two agree only while each
                ' item's text equals its position. For example, S13 ticked with item "5" selected
                ' gives 133.
                Skills += Convert.ToDecimal(GoalCelebrate2.SelectedItem.ToString)
                WriteData(MainForm.Open.FileName, offset + 102, Skills)


                SkillsValue = CByte(ReadDataByte(MainForm.Open.FileName, offset + 103))
                If S17.Checked = True Then
                    If (SkillsValue \ 128 <> 1) Then
                        WriteData(MainForm.Open.FileName, offset + 103, SkillsValue + 128)
                    End If


                ElseIf SkillsValue \ 128 = 1 Then
                    WriteData(MainForm.Open.FileName, offset + 103, SkillsValue - 128)
                End If
                Skills = 0
                If S23.Checked = True Then
                    Skills = 128
                End If
                ' Byte +101 has the same layout: S23 in bit 128 and GoalCelebrate1's item number
                ' below it.
                Skills += Convert.ToDecimal(GoalCelebrate1.SelectedItem.ToString)
                WriteData(MainForm.Open.FileName, offset + 101, Skills)
            Else
                Dim Skills As Byte
                ''''''''''''''''''  1  ''''''''''''''
                Skills = CByte(ReadDataByte(MainForm.Open.FileName, offset + 100))
                ' Each step tests one bit from the top and keeps the remainder, so the eight boxes
                ' for +100 follow the byte's bits; 129 ticks S12 and S05.
                If Skills \ 128 = 1 Then
                    S12.Checked = True
                End If
                Skills = Skills Mod 128
                If Skills \ 64 = 1 Then
                    S11.Checked = True
                End If
                Skills = Skills Mod 64
                If Skills \ 32 = 1 Then
                    S10.Checked = True
                End If
                Skills = Skills Mod 32
                If Skills \ 16 = 1 Then
                    S09.Checked = True
                End If
                Skills = Skills Mod 16
                If Skills \ 8 = 1 Then
                    S08.Checked = True
                End If
                Skills = Skills Mod 8
                If Skills \ 4 = 1 Then
                    S07.Checked = True
                End If
                Skills = Skills Mod 4
                If Skills \ 2 = 1 Then
                    S06.Checked = True
                End If
                Skills = Skills Mod 2
                If Skills \ 1 = 1 Then
                    S05.Checked = True
                End If

                ''''''''''''''''''  2  ''''''''''''''
                Skills = CByte(ReadDataByte(MainForm.Open.FileName, offset + 112))
                ' Skills \ 16 = 1 holds only for 16 to 31, so S22 is found only when no higher bit
                ' is set, and the write side leaves those bits clear. After Mod 16 the remainder
                ' must be exactly 1 for S14, which holds for the values the write side produces
                ' (0, 1, 16 or 17).
                If Skills \ 16 = 1 Then
                    S22.Checked = True
                End If
                Skills = Skills Mod 16
                If Skills \ 1 = 1 Then
                    S14.Checked = True
                End If

                ''''''''''''''''''  3  ''''''''''''''
                Skills = CByte(ReadDataByte(MainForm.Open.FileName, offset + 107))
                If Skills \ 128 = 1 Then
                    P01.Checked = True
                End If
                Skills = Skills Mod 128
                ' After Mod 128, the 16 test needs bits 32 and 64 clear for S21, as the write side
                ' leaves them. The 8 test after Mod 16 holds for any value from 8 to 15.
                If Skills \ 16 = 1 Then
                    S21.Checked = True
                End If
                Skills = Skills Mod 16
                If Skills \ 8 = 1 Then
                    S15.Checked = True
                End If

                ''''''''''''''''''  4  ''''''''''''''
                Skills = CByte(ReadDataByte(MainForm.Open.FileName, offset + 105))
                If Skills \ 128 = 1 Then
                    S18.Checked = True
                End If
                Skills = Skills Mod 128
                ' After Mod 128 the 4 test holds only for 4 to 7, so S16 needs bits 8 to 64 clear.
                If Skills \ 4 = 1 Then
                    S16.Checked = True
                End If

                Skills = CByte(ReadDataByte(MainForm.Open.FileName, offset + 106))
                ' The 2 test holds only for 2 and 3, so S20 needs the higher bits clear; after Mod
                ' 2, an odd byte ticks S19.
                If Skills \ 2 = 1 Then
                    S20.Checked = True
                End If
                Skills = Skills Mod 2
                If Skills \ 1 = 1 Then
                    S19.Checked = True
                End If
                ' Only bit 128 is read from these bytes, matching the write side, which only
                ' switches that bit.
                Skills = CByte(ReadDataByte(MainForm.Open.FileName, offset + 89))
                If Skills \ 128 = 1 Then
                    S01.Checked = True
                End If

                Skills = CByte(ReadDataByte(MainForm.Open.FileName, offset + 91))
                If Skills \ 128 = 1 Then
                    S02.Checked = True
                End If
                Skills = CByte(ReadDataByte(MainForm.Open.FileName, offset + 93))
                If Skills \ 128 = 1 Then
                    S03.Checked = True
                End If
                Skills = CByte(ReadDataByte(MainForm.Open.FileName, offset + 84))
                If Skills \ 128 = 1 Then
                    S04.Checked = True
                End If
                Skills = CByte(ReadDataByte(MainForm.Open.FileName, offset + 102))
                If Skills \ 128 = 1 Then
                    S13.Checked = True
                    ' The flag is removed so the number left becomes GoalCelebrate2's index; for
                    ' example, 133 ticks S13 and selects index 5.
                    Skills -= 128
                End If
                GoalCelebrate2.SelectedIndex = Skills

                Skills = CByte(ReadDataByte(MainForm.Open.FileName, offset + 103))
                If Skills \ 128 = 1 Then
                    S17.Checked = True
                End If

                Skills = CByte(ReadDataByte(MainForm.Open.FileName, offset + 101))
                If Skills \ 128 = 1 Then
                    S23.Checked = True
                    Skills -= 128

                End If
                GoalCelebrate1.SelectedIndex = Skills
            End If
        End Function

        ''' <summary>
        ''' Eighteen playing-style boxes live in three bytes. Byte +108 holds P02 to P09 as bits 1
        ''' to 128, +109 holds P10 to P17 the same way, and +111 holds P18 in bit 1 and P19 in bit
        ''' 2. A write replaces all three bytes whole, so the other bits of +111 become 0. As in
        ''' SpecialSkills, a read only sets boxes to True.
        ''' </summary>
        Public Shared Function PlayingStyles(ByVal offset As String, ByVal P02 As CheckBox, ByVal P03 As CheckBox, ByVal P04 As CheckBox, ByVal P05 As CheckBox, _
                                             ByVal P06 As CheckBox, ByVal P07 As CheckBox, ByVal P08 As CheckBox, ByVal P09 As CheckBox, ByVal P10 As CheckBox, _
                                             ByVal P11 As CheckBox, ByVal P12 As CheckBox, ByVal P13 As CheckBox, ByVal P14 As CheckBox, ByVal P15 As CheckBox, _
                                             ByVal P16 As CheckBox, ByVal P17 As CheckBox, ByVal P18 As CheckBox, ByVal P19 As CheckBox, Optional ByVal Write As Boolean = False)
            If Write = True Then
                Dim PlayingStyle As Byte
                '''''''''''''''''  1  '''''''''''''''
                PlayingStyle = 0
                If P09.Checked = True Then
                    PlayingStyle += 128
                End If
                If P08.Checked = True Then
                    PlayingStyle += 64
                End If
                If P07.Checked = True Then
                    PlayingStyle += 32
                End If
                If P06.Checked = True Then
                    PlayingStyle += 16
                End If
                If P05.Checked = True Then
                    PlayingStyle += 8
                End If
                If P04.Checked = True Then
                    PlayingStyle += 4
                End If
                If P03.Checked = True Then
                    PlayingStyle += 2
                End If
                If P02.Checked = True Then
                    PlayingStyle += 1
                End If
                ' For example, P09 and P02 ticked give 128 + 1 = 129 at +108.
                WriteData(MainForm.Open.FileName, offset + 108, PlayingStyle)
                ''''''''''''''''''  2  ''''''''''''''
                PlayingStyle = 0
                If P17.Checked = True Then
                    PlayingStyle += 128
                End If
                If P16.Checked = True Then
                    PlayingStyle += 64
                End If
                If P15.Checked = True Then
                    PlayingStyle += 32
                End If
                If P14.Checked = True Then
                    PlayingStyle += 16
                End If
                If P13.Checked = True Then
                    PlayingStyle += 8
                End If
                If P12.Checked = True Then
                    PlayingStyle += 4
                End If
                If P11.Checked = True Then
                    PlayingStyle += 2
                End If
                If P10.Checked = True Then
                    PlayingStyle += 1
                End If
                WriteData(MainForm.Open.FileName, offset + 109, PlayingStyle)
                ''''''''''''''''''  3  '''''''''''''
                PlayingStyle = 0
                If P19.Checked = True Then
                    PlayingStyle += 2
                End If
                If P18.Checked = True Then
                    PlayingStyle += 1
                End If
                WriteData(MainForm.Open.FileName, offset + 111, PlayingStyle)


            Else
                Dim PlayingStyle As Byte

                ''''''''''''''''''  1  ''''''''''''''

                PlayingStyle = CByte(ReadDataByte(MainForm.Open.FileName, offset + 108))
                ' One bit per step from the top, keeping the remainder, so 129 ticks P09 and P02.
                If PlayingStyle \ 128 = 1 Then
                    P09.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 128
                If PlayingStyle \ 64 = 1 Then
                    P08.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 64
                If PlayingStyle \ 32 = 1 Then
                    P07.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 32
                If PlayingStyle \ 16 = 1 Then
                    P06.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 16
                If PlayingStyle \ 8 = 1 Then
                    P05.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 8
                If PlayingStyle \ 4 = 1 Then
                    P04.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 4
                If PlayingStyle \ 2 = 1 Then
                    P03.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 2
                If PlayingStyle \ 1 = 1 Then
                    P02.Checked = True
                End If
                ''''''''''''''''''  2  ''''''''''''''
                PlayingStyle = CByte(ReadDataByte(MainForm.Open.FileName, offset + 109))
                If PlayingStyle \ 128 = 1 Then
                    P17.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 128
                If PlayingStyle \ 64 = 1 Then
                    P16.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 64
                If PlayingStyle \ 32 = 1 Then
                    P15.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 32
                If PlayingStyle \ 16 = 1 Then
                    P14.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 16
                If PlayingStyle \ 8 = 1 Then
                    P13.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 8
                If PlayingStyle \ 4 = 1 Then
                    P12.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 4
                If PlayingStyle \ 2 = 1 Then
                    P11.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 2
                If PlayingStyle \ 1 = 1 Then
                    P10.Checked = True
                End If
                ''''''''''''''''''  3  ''''''''''''''
                PlayingStyle = CByte(ReadDataByte(MainForm.Open.FileName, offset + 111))
                ' The 2 test holds only for 2 and 3, so P19 is found only while the higher bits
                ' are clear, as the write side leaves them.
                If PlayingStyle \ 2 = 1 Then
                    P19.Checked = True
                End If
                PlayingStyle = PlayingStyle Mod 2
                If PlayingStyle \ 1 = 1 Then
                    P18.Checked = True
                End If
            End If

        End Function
        ''' <summary>
        ''' NationId holds the 16-bit IDs and NationNameBox the names in the same order, plus one
        ''' extra last name for an ID not in the list. A write stores the ID at NationId's selected
        ''' row, so that selection must be kept matched to the combo box by the caller; with the
        ''' last name chosen, nothing is written. A read compares the stored number as text with
        ''' each ID and selects the matching row, and the last match wins.
        ''' </summary>
        Public Shared Function Nationality(ByVal Offset As String, ByVal NationId As ListBox, ByVal NationNameBox As ComboBox, Optional ByVal Write As Boolean = False)
            If Write = True Then
                If NationNameBox.SelectedIndex <> NationNameBox.Items.Count - 1 Then
                    Dim NID As String = NationId.SelectedItem.ToString
                    Dim a As UInt16 = CUShort(NID)
                    WriteDataU16(MainForm.Open.FileName, Offset, a)
                End If
            Else
                ' The 16-bit value becomes text such as "44" so it can be compared with the
                ' ListBox items' text.
                Dim NationName As String = ReadDataUInt16(MainForm.Open.FileName, Offset)
                Dim FL As String = NationId.Items.Count
                Dim BoolTest As Boolean = False

                For i = 0 To FL - 1
                    If NationName = NationId.Items(i).ToString Then
                        NationNameBox.SelectedIndex = i
                        BoolTest = True
                    End If
                Next

                ' With no match the extra last entry is shown. A later write with that entry still
                ' selected leaves the stored ID untouched.
                If BoolTest = False Then
                    NationNameBox.SelectedIndex = NationNameBox.Items.Count - 1
                End If
            End If
        End Function

        ''' <summary>
        ''' Uses the same scheme as Nationality for a second ID: CommentryId holds the IDs, and
        ''' CommentryNameBox holds the names plus a last entry for unknown IDs. Here the matching
        ''' index is kept in a variable and applied after the loop, so again the last match wins.
        ''' </summary>
        Public Shared Function Commentry(ByVal Offset As String, ByVal CommentryId As ListBox, ByVal CommentryNameBox As ComboBox, Optional ByVal Write As Boolean = False)
            If Write = True Then
                If CommentryNameBox.SelectedIndex <> CommentryNameBox.Items.Count - 1 Then
                    ' SelectedItem goes straight into a String, which is then converted to 16
                    ' bits. Nothing is written when the last entry is chosen.
                    Dim NID As String = CommentryId.SelectedItem
                    Dim a As UInt16 = CUShort(NID)
                    WriteDataU16(MainForm.Open.FileName, Offset, a)
                End If
            Else
                Dim NationName As String = ReadDataUInt16(MainForm.Open.FileName, Offset)
                Dim FL As String = CommentryId.Items.Count
                Dim BoolTest As Boolean = False
                Dim index As Integer = 0

                For i = 0 To FL - 1
                    If NationName = CommentryId.Items(i).ToString Then
                        index = i
                        BoolTest = True
                    End If
                Next

                If BoolTest = False Then
                    CommentryNameBox.SelectedIndex = CommentryNameBox.Items.Count - 1
                Else
                    CommentryNameBox.SelectedIndex = index
                End If
            End If
        End Function

        ''' <summary>
        ''' One byte holds (weak foot - 1) * 8 + (form - 1), with form in the low three bits. For
        ''' example, weak foot 4 and form 6 give 24 + 5 = 29, which reads back as 29 \ 8 + 1 = 4 and
        ''' 29 Mod 8 + 1 = 6.
        ''' </summary>
        Public Shared Function WeakFootAcc_Form(ByVal offset As String, ByVal WeakFootAccControl As NumericUpDown, ByVal FormControl As NumericUpDown, Optional ByVal Write As Boolean = False)
            If Write = True Then
                Dim Value As Byte = 0
                Value += (WeakFootAccControl.Value - 1) * 8
                ' Form values from 1 to 8 fit in the three bits; a larger form carries into the
                ' weak-foot part.
                Value += FormControl.Value - 1
                WriteData(MainForm.Open.FileName, offset, Value)
            Else
                Dim Value As Byte
                Value = CByte(ReadDataByte(MainForm.Open.FileName, offset))
                ' A zero byte shows 1 and 1.
                WeakFootAccControl.Value = Value \ 8 + 1
                FormControl.Value = Value Mod 8 + 1
            End If
        End Function
        ''' <summary>
        ''' A signed byte holds head width * 16 + eye index, with the eye in the low four bits, so
        ''' negative widths give negative bytes; width -1 with eye 13 gives -3. The write adds both
        ''' parts in an SByte, so a sum outside -128 to 127 raises.
        ''' </summary>
        Public Shared Function EyeColor_HeadWidth(ByVal offset As String, ByVal EyeBox As ComboBox, ByVal HeadWidthBox As NumericUpDown, ByVal Write As Boolean)
            If Write = True Then
                Dim Value As SByte = 0
                Value += CSByte(EyeBox.SelectedIndex)
                Value += HeadWidthBox.Value * 16
                WriteSData(MainForm.Open.FileName, offset, Value)
            Else
                Dim Value As SByte = ReadDataSByte(MainForm.Open.FileName, offset)
                ' A leading "-" in the number's text is the same test as Value < 0.
                If Mid(CStr(CInt(Value)), 1, 1) = "-" Then
                    ' The +1 and -1 make VB's truncating \ round down for negatives. For -3, (-2)
                    ' \ 16 - 1 gives width -1 and the eye is -3 - (-16) = 13. For -17, (-16) \ 16
                    ' - 1 gives width -2 and the eye is -17 + 32 = 15.
                    HeadWidthBox.Value = (CInt(Value) + 1) \ 16 - 1
                    EyeBox.SelectedIndex = CInt(Value) - ((CInt(Value) + 1) \ 16 - 1) * 16
                Else
                    ' Non-negative bytes split directly, so 37 gives width 2 and eye 5.
                    HeadWidthBox.Value = Value \ 16
                    EyeBox.SelectedIndex = CInt(Value) - (Value \ 16) * 16
                End If
            End If
        End Function
        ''' <summary>
        ''' Bit 32 of the 16-bit value picks the box index. Values below 32789 are raised by 32789
        ''' for the test only, which shifts their low six bits, and are written back without it.
        ''' Stored 16 becomes 32805, whose remainder by 64 is 37 (index 0). Stored 48 gives a
        ''' remainder of 5 (index 1). Values above 32789 are tested as they are: remainder 24 is
        ''' index 0 and remainder 56 is index 1.
        ''' </summary>
        Public Shared Function ScerlaColor(ByVal offset As String, ByVal ScerlaBox As ComboBox, ByVal Write As Boolean)
            Dim Value As UInt16 = ReadDataUInt16(MainForm.Open.FileName, offset)

            If Write = True Then
                ' A value of exactly 32789 fits neither branch. Any remainder other than the two
                ' tested in a branch also changes nothing, both on write and on read.
                If Value < 32789 Then
                    Value += 32789
                    ' The 32789 added for the test is removed before writing, so only the 32
                    ' changes in the file. For example, stored 16 with index 1 becomes 48, and
                    ' stored 48 with index 0 goes from 32837 (remainder 5) down to 16.
                    If Value Mod 64 = 37 And ScerlaBox.SelectedIndex = 1 Then
                        Value += 32
                        WriteDataU16(MainForm.Open.FileName, offset, Value - 32789)
                    ElseIf Value Mod 64 = 5 And ScerlaBox.SelectedIndex = 0 Then
                        Value -= 32
                        WriteDataU16(MainForm.Open.FileName, offset, Value - 32789)
                    End If
                ElseIf Value > 32789 Then
                    ' Values above 32789 are written as tested, so remainder 24 with index 1 gains
                    ' 32 and becomes remainder 56.
                    If Value Mod 64 = 24 And ScerlaBox.SelectedIndex = 1 Then
                        Value += 32
                        WriteDataU16(MainForm.Open.FileName, offset, Value)
                    ElseIf Value Mod 64 = 56 And ScerlaBox.SelectedIndex = 0 Then
                        Value -= 32
                        WriteDataU16(MainForm.Open.FileName, offset, Value)
                    End If
                End If
            Else
                If Value < 32789 Then
                    Value += 32789
                    If Value Mod 64 = 37 Then
                        ScerlaBox.SelectedIndex = 0
                    ElseIf Value Mod 64 = 5 Then
                        ScerlaBox.SelectedIndex = 1
                    End If
                ElseIf Value > 32789 Then
                    If Value Mod 64 = 24 Then
                        ScerlaBox.SelectedIndex = 0
                    ElseIf Value Mod 64 = 56 Then
                        ScerlaBox.SelectedIndex = 1
                    End If
                End If
            End If
        End Function

    End Class
    ''' <summary>
    ''' Accessors for team fields at offsets the callers pass. The nested KitInfo covers kit bytes,
    ''' and GetTeamKitOffset turns a kit index into an offset through MainForm.OffsetKit.
    ''' </summary>
    Public Class TeamInfo

        ''' <summary>
        ''' Handles a 23-byte NUL-padded UTF-8 team name. A read returns the text before the first
        ''' NUL; Text is ByVal, so assigning to it changes only the local copy, and the value
        ''' reaches the caller as the return value. A write clears all 23 bytes, each with its own
        ''' open, and then writes the UTF-8 bytes of Text from the start.
        ''' </summary>
        Public Shared Function Name(ByVal offset As String, ByVal Text As String, ByVal Write As Boolean)

            If Write = True Then
                Dim fileBytes() As Byte = IO.File.ReadAllBytes(MainForm.Open.FileName)
                Dim str As String = New UTF8Encoding().GetString(fileBytes, offset, 23)
                Dim delim As Char() = {ChrW(0)}
                Dim n As String = str.Split(delim)(0)
                ' Clearing every byte first means a shorter new name leaves no tail of the old
                ' one.
                For i = 0 To 22

                    Dim Data As Byte = 0
                    Dim fout As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                    Dim BW As New System.IO.BinaryWriter(fout)
                    fout.Seek(offset + (i * 1), IO.SeekOrigin.Begin) : BW.Write(Data)
                    fout.Close()

                Next
                Dim Data2() As Byte = New UTF8Encoding().GetBytes(Text)
                Dim fout2 As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                Dim BW2 As New System.IO.BinaryWriter(fout2)
                fout2.Seek(offset, IO.SeekOrigin.Begin) : BW2.Write(Data2)
                fout2.Close()
                BW2.Close()
            Else

                Dim fileBytes() As Byte = IO.File.ReadAllBytes(MainForm.Open.FileName)
                Dim str As String = New UTF8Encoding().GetString(fileBytes, offset, 23)
                Dim delim As Char() = {ChrW(0)}
                Text = str.Split(delim)(0)
                Name = Text

            End If
        End Function

        ''' <summary>
        ''' Handles a three-byte short name. A write first overwrites only as many bytes as the old
        ''' text had characters, with spaces rather than NULs, and then writes the new text over
        ''' them. For example, old "ABC" with new "XY" leaves "XY " in the file, which reads back
        ''' with the trailing space. A read decodes the three bytes up to the first NUL.
        ''' </summary>
        Public Shared Function ShortName(ByVal Offset As String, ByVal Text As TextBox, ByVal Write As Boolean)
            If Write = True Then
                Dim fileBytes() As Byte = IO.File.ReadAllBytes(MainForm.Open.FileName)
                Dim str As String = New UTF8Encoding().GetString(fileBytes, Offset, 3)
                Dim delim As Char() = {ChrW(0)}
                Dim n As String = str.Split(delim)(0)
                ' n.Length counts characters; for ASCII text that is also the number of bytes.
                Dim Sp As String = Space(n.Length)
                Dim Bytes() As Byte = New UTF8Encoding().GetBytes(Sp)
                Dim fout2 As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                Dim BW2 As New System.IO.BinaryWriter(fout2)
                fout2.Seek(Offset, IO.SeekOrigin.Begin) : BW2.Write(Bytes)
                fout2.Close()

                Dim Data2 As String = Text.Text
                Dim Data3() As Byte = New UTF8Encoding().GetBytes(Data2)
                Dim fout As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                Dim BW As New System.IO.BinaryWriter(fout)
                fout.Seek(Offset, IO.SeekOrigin.Begin) : BW.Write(Data3)
                fout.Close()
                BW.Close()
            Else

                Dim fileBytes() As Byte = IO.File.ReadAllBytes(MainForm.Open.FileName)
                Dim str As String = New UTF8Encoding().GetString(fileBytes, Offset, 3)
                Dim delim As Char() = {ChrW(0)}
                Text.Text = str.Split(delim)(0)
            End If
        End Function

        ''' <summary>
        ''' Both ways take 16 bits. Index 0 is written as &HFFFF (-1), and index n as n - 1: -1 maps to index
        ''' 0, and any other value maps to the value plus 1. Errors, including an index out of the
        ''' box's range, are ignored.
        ''' </summary>
        Public Shared Function Kit_ID(ByVal offset As String, ByVal Chk As ComboBox, ByVal Write As Boolean)
            On Error Resume Next
            If Write = True Then
                If Chk.SelectedIndex = 0 Then
                    ' &HFFFF is 65535 as an unsigned value, the same two bytes that the signed
                    ' read below sees as -1.
                    WriteDataU16(MainForm.Open.FileName, offset, &HFFFF)
                Else
                    WriteDataU16(MainForm.Open.FileName, offset, Chk.SelectedIndex - 1)
                End If

            Else
                ' The signed read turns FF FF into -1. The String holding it is compared with -1
                ' and incremented as a number, so a stored 4 selects index 5.
                Dim index As String = ReadDataInt16(MainForm.Open.FileName, offset)
                If index = -1 Then
                    Chk.SelectedIndex = 0
                Else
                    Chk.SelectedIndex = CDec(index + 1)
                End If
            End If
        End Function

        ''' <summary>
        ''' Selects row index in MainForm.OffsetKit and returns that row's text as the offset. The
        ''' control's selection changes as a side effect, and an index past its end raises.
        ''' </summary>
        Public Shared Function GetTeamKitOffset(ByVal index As Integer)
            MainForm.OffsetKit.SelectedIndex = index
            Dim offset As String = MainForm.OffsetKit.SelectedItem
            Return offset
        End Function


        ''' <summary>
        ''' Kit properties stored as single bytes at offsets the caller supplies. Values are copied
        ''' as the control value or the box index, with no other encoding.
        ''' </summary>
        Public Class KitInfo

            Public Shared Function KitStyle(ByVal offset As String, ByVal Box As ComboBox, ByVal Write As Boolean)
                ' A read uses the byte fetched here as the box index; a write replaces it with the
                ' current index.
                Dim Value As Byte = ReadDataByte(MainForm.Open.FileName, offset)
                If Write = True Then
                    WriteData(MainForm.Open.FileName, offset, CByte(Box.SelectedIndex))
                Else : Box.SelectedIndex = Value
                End If
            End Function
            Public Shared Function Model(ByVal offset As String, ByVal Control As NumericUpDown, ByVal Write As Boolean)
                Dim Value As Byte = ReadDataByte(MainForm.Open.FileName, offset)
                If Write = True Then
                    ' Convert.ToByte rounds the Decimal control value and raises outside 0 to 255.
                    WriteData(MainForm.Open.FileName, offset, Convert.ToByte(Control.Value))

                Else
                    Control.Value = Value
                End If
            End Function
            ''' <summary>
            ''' Handles four separate bytes: an on/off byte written as 1 or 0, and three numbers
            ''' copied from the controls. On read, an on/off byte other than 0 or 1 leaves the
            ''' checkbox as it was.
            ''' </summary>
            Public Shared Function Name(ByVal OnOFF_Offset As String, ByVal y_offset As String, ByVal s_offset As String, ByVal c_offset As String, ByVal OnOff_Box As CheckBox, _
                                        ByVal y_control As NumericUpDown, ByVal s_control As NumericUpDown, ByVal c_Control As NumericUpDown, ByVal Write As Boolean)
                Dim On_Off As Byte = 0
                If Write = True Then
                    If OnOff_Box.Checked = True Then
                        On_Off = 1
                        WriteData(MainForm.Open.FileName, OnOFF_Offset, On_Off)
                    ElseIf OnOff_Box.Checked = False Then
                        WriteData(MainForm.Open.FileName, OnOFF_Offset, On_Off)
                    End If
                    WriteData(MainForm.Open.FileName, y_offset, Convert.ToByte(y_control.Value))
                    WriteData(MainForm.Open.FileName, s_offset, Convert.ToByte(s_control.Value))
                    WriteData(MainForm.Open.FileName, c_offset, Convert.ToByte(c_Control.Value))

                Else
                    ' The byte is read again for the second test, one file open per test.
                    If ReadDataByte(MainForm.Open.FileName, OnOFF_Offset) = 1 Then
                        OnOff_Box.Checked = True
                    ElseIf ReadDataByte(MainForm.Open.FileName, OnOFF_Offset) = 0 Then
                        OnOff_Box.Checked = False
                    End If
                    y_control.Value = CDec(ReadDataByte(MainForm.Open.FileName, y_offset))
                    s_control.Value = CDec(ReadDataByte(MainForm.Open.FileName, s_offset))
                    c_Control.Value = CDec(ReadDataByte(MainForm.Open.FileName, c_offset))

                End If
            End Function
            ''' <summary>
            ''' Two plain bytes, copied from the controls on write and back into them on read.
            ''' </summary>
            Public Shared Function NumberBack(ByVal y_offset As String, ByVal s_offset As String, ByVal y_control As NumericUpDown, ByVal s_control As NumericUpDown, ByVal write As Boolean)
                If write = True Then
                    WriteData(MainForm.Open.FileName, y_offset, Convert.ToByte(y_control.Value))
                    WriteData(MainForm.Open.FileName, s_offset, Convert.ToByte(s_control.Value))
                Else
                    y_control.Value = CDec(ReadDataByte(MainForm.Open.FileName, y_offset))
                    s_control.Value = CDec(ReadDataByte(MainForm.Open.FileName, s_offset))
                End If
            End Function
            ''' <summary>
            ''' Same layout as Name: an on/off byte of 1 or 0 plus three plain bytes, here the x, y
            ''' and s values.
            ''' </summary>
            Public Shared Function NumberFront(ByVal OnOFF_Offset As String, ByVal x_offset As String, ByVal y_offset As String, ByVal s_offset As String, ByVal OnOff_Box As CheckBox, _
                                          ByVal x_control As NumericUpDown, ByVal y_control As NumericUpDown, ByVal s_Control As NumericUpDown, ByVal Write As Boolean)
                Dim On_Off As Byte = 0
                If Write = True Then
                    If OnOff_Box.Checked = True Then
                        On_Off = 1
                        WriteData(MainForm.Open.FileName, OnOFF_Offset, On_Off)
                    ElseIf OnOff_Box.Checked = False Then
                        WriteData(MainForm.Open.FileName, OnOFF_Offset, On_Off)
                    End If
                    WriteData(MainForm.Open.FileName, x_offset, Convert.ToByte(x_control.Value))
                    WriteData(MainForm.Open.FileName, y_offset, Convert.ToByte(y_control.Value))
                    WriteData(MainForm.Open.FileName, s_offset, Convert.ToByte(s_Control.Value))

                Else
                    If ReadDataByte(MainForm.Open.FileName, OnOFF_Offset) = 1 Then
                        OnOff_Box.Checked = True
                    ElseIf ReadDataByte(MainForm.Open.FileName, OnOFF_Offset) = 0 Then
                        OnOff_Box.Checked = False
                    End If
                    x_control.Value = CDec(ReadDataByte(MainForm.Open.FileName, x_offset))
                    y_control.Value = CDec(ReadDataByte(MainForm.Open.FileName, y_offset))
                    s_Control.Value = CDec(ReadDataByte(MainForm.Open.FileName, s_offset))
                End If
            End Function
            ''' <summary>
            ''' A position byte holding the box index, plus three plain bytes. On read the position
            ''' byte goes straight into SelectedIndex, so it must be within the box's items.
            ''' </summary>
            Public Shared Function ShortNum(ByVal Pos_Offset As String, ByVal x_offset As String, ByVal y_offset As String, ByVal s_offset As String, ByVal Pos_Box As ComboBox, _
                                          ByVal x_control As NumericUpDown, ByVal y_control As NumericUpDown, ByVal s_Control As NumericUpDown, ByVal Write As Boolean)
                If Write = True Then
                    WriteData(MainForm.Open.FileName, Pos_Offset, CByte(Pos_Box.SelectedIndex))
                    WriteData(MainForm.Open.FileName, x_offset, Convert.ToByte(x_control.Value))
                    WriteData(MainForm.Open.FileName, y_offset, Convert.ToByte(y_control.Value))
                    WriteData(MainForm.Open.FileName, s_offset, Convert.ToByte(s_Control.Value))
                Else
                    Pos_Box.SelectedIndex = ReadDataByte(MainForm.Open.FileName, Pos_Offset)
                    x_control.Value = CDec(ReadDataByte(MainForm.Open.FileName, x_offset))
                    y_control.Value = CDec(ReadDataByte(MainForm.Open.FileName, y_offset))
                    s_Control.Value = CDec(ReadDataByte(MainForm.Open.FileName, s_offset))
                End If
            End Function
        End Class
    End Class

    ''' <summary>
    ''' Squad and tactics data for a team. GetTransferId turns a team index into the record offset
    ''' used by Load_TeamPlayers, Transfer and Save_LineUp, which read and write player IDs from +4
    ''' and shirt numbers from +132 of that offset.
    ''' </summary>
    Public Class Team
        ''' <summary>
        ''' Selects row Index of MainForm.OffsetTransfer and returns its text as the team's offset,
        ''' moving that control's selection as a side effect.
        ''' </summary>
        Public Shared Function GetTransferId(ByVal Index As Integer)
            MainForm.OffsetTransfer.SelectedIndex = Index
            Dim offset As String = MainForm.OffsetTransfer.SelectedItem.ToString
            Return offset
        End Function
        ''' <summary>
        ''' Rebuilds the squad lists for team Index. For each slot i from 0 to 32 it reads a 32-bit
        ''' player ID at +4 + 4i and a shirt number near +132 + i, then looks the ID up in IDList.
        ''' On a match it adds the name from PlayerTemp's same row to TeamList and the ID to
        ''' TeamIdList. IDList and PlayerTemp must be parallel lists, and both have their selections
        ''' moved.
        ''' </summary>
        Public Shared Function Load_TeamPlayers(ByVal Index As Integer, ByVal IDList As ListBox, ByVal PlayerTemp As ListBox, _
                                                ByVal TeamList As ListBox, ByVal PlayerNumber As ListBox, ByVal TeamIdList As ListBox, ByVal TeamPos As Boolean)
            Dim TeamOffset As String = GetTransferId(Index)
            TeamList.Items.Clear()
            TeamIdList.Items.Clear()
            PlayerNumber.Items.Clear()
            Dim offset As String
            Dim BR As System.IO.BinaryReader
            Dim i As Integer
            Dim PlayerId As String
            Dim PlayerNumberOffset As Integer
            Dim Offset2 As String
            Dim iii As Integer
            Dim Teamcount As Integer
            ' The position list is cleared only when positions are wanted, since TeamPos appends
            ' one label per matched player.
            If TeamPos = True Then
                MainForm.TeamLineUpPos.Items.Clear()
            End If

            For i = 0 To 32
                ' The file is opened once per slot, 33 times in all for one team.
                BR = New System.IO.BinaryReader(System.IO.File.Open(MainForm.Open.FileName, System.IO.FileMode.Open))

                Offset2 = TeamOffset + (4 * i)
                ' Slot i is four bytes at +4 + 4i, so slot 0 is +4 to +7 and slot 2 is +12 to +15.
                BR.BaseStream.Seek(TeamOffset + 4 + (4 * i), System.IO.SeekOrigin.Begin)

                ' The unsigned ID is held as text so it can be compared with IDList's item text.
                PlayerId = BR.ReadUInt32
                offset = TeamOffset + (132 + i)
                BR.BaseStream.Seek((TeamOffset + (132 + i)) - 1, System.IO.SeekOrigin.Begin)
                ' The byte at +131 + i is tested, and each ReadByte advances by one. When that
                ' byte is 99 or less, the number added comes from the next byte, +132 + i, where
                ' Transfer writes numbers.
                If BR.ReadByte <= 99 Then
                    PlayerNumber.Items.Add(BR.ReadByte)
                End If

                BR.Close()

                Teamcount = IDList.Items.Count
                PlayerNumberOffset = 0
                ' Every IDList row is compared, so an ID listed twice adds the player twice.
                For iii = 0 To Teamcount - 1
                    If IDList.Items(iii).ToString = PlayerId Then
                        IDList.SelectedIndex = iii
                        PlayerTemp.SelectedIndex = iii
                        TeamList.Items.Add(PlayerTemp.SelectedItem.ToString)
                        TeamIdList.Items.Add(PlayerId)
                        If TeamPos = True Then
                            ' The position label for the matched row goes into
                            ' MainForm.TeamLineUpPos, keeping that list in step with TeamList.
                            Team.TeamPos(iii, MainForm.TeamLineUpPos)
                        End If
                    End If

                Next


                BR.Close()
                BR.Close()

            Next 'i
            ' Drops the last number the loop collected.
            PlayerNumber.Items.RemoveAt(PlayerNumber.Items.Count - 1)

        End Function
        ''' <summary>
        ''' Appends one position label for the player at row Index. The byte 71 past the offset
        ''' Find_PlayerOffset returns is decoded with the same multiples-of-16 cascade as
        ''' RegisterPosition_Driblling_DropKick. Codes are 0 GK, 1 CWP, 2 CB, 3 LB, 4 RB, 5 DMF, 6
        ''' CMF, 7 LMF, 8 RMF, 9 AMF, 10 LWF, 11 RWF, 12 SS and 13 CF. For bytes up to 223 exactly
        ''' one label is added; for example, 57 gives LB.
        ''' </summary>
        Public Shared Function TeamPos(ByVal Index As Integer, ByVal list As ListBox)

            Dim OffsetPlayer As String = ""
            OffsetPlayer = SearchManager.Find_PlayerOffset(Index)
            OffsetPlayer = OffsetPlayer + 71
            Dim BoolTest As Boolean = False
            Dim PlayerPosition As Byte = ReadDataByte(MainForm.Open.FileName, OffsetPlayer)

            If PlayerPosition \ 208 = 1 Then
                list.Items.Add("CF")
                BoolTest = True
            End If
            PlayerPosition = PlayerPosition Mod 208
            If PlayerPosition \ 192 = 1 Then
                list.Items.Add("SS")
                BoolTest = True
            End If
            PlayerPosition = PlayerPosition Mod 192
            If PlayerPosition \ 176 = 1 Then
                list.Items.Add("RWF")
                BoolTest = True
            End If
            PlayerPosition = PlayerPosition Mod 176
            If PlayerPosition \ 160 = 1 Then
                list.Items.Add("LWF")
                BoolTest = True
            End If
            PlayerPosition = PlayerPosition Mod 160
            If PlayerPosition \ 144 = 1 Then
                list.Items.Add("AMF")
                BoolTest = True
            End If
            PlayerPosition = PlayerPosition Mod 144
            If PlayerPosition \ 128 = 1 Then
                list.Items.Add("RMF")
                BoolTest = True
            End If
            PlayerPosition = PlayerPosition Mod 128
            If PlayerPosition \ 112 = 1 Then
                list.Items.Add("LMF")
                BoolTest = True
            End If
            PlayerPosition = PlayerPosition Mod 112
            If PlayerPosition \ 96 = 1 Then
                list.Items.Add("CMF")
                BoolTest = True
            End If
            PlayerPosition = PlayerPosition Mod 96
            If PlayerPosition \ 80 = 1 Then
                list.Items.Add("DMF")
                BoolTest = True
            End If
            PlayerPosition = PlayerPosition Mod 80
            If PlayerPosition \ 64 = 1 Then
                list.Items.Add("RB")
                BoolTest = True
            End If
            PlayerPosition = PlayerPosition Mod 64
            If PlayerPosition \ 48 = 1 Then
                list.Items.Add("LB")
                BoolTest = True
            End If
            PlayerPosition = PlayerPosition Mod 48
            If PlayerPosition \ 32 = 1 Then
                list.Items.Add("CB")
                BoolTest = True
            End If
            PlayerPosition = PlayerPosition Mod 32
            If PlayerPosition \ 16 = 1 Then
                list.Items.Add("CWP")
                BoolTest = True
            End If
            If BoolTest = False Then
                list.Items.Add("GK")
            End If
            BoolTest = False
        End Function
        ''' <summary>
        ''' Writes team TeamIndex's squad back to the file. TeamListId's IDs go out as 32-bit values
        ''' from +4, followed by zeros up to slot 32 when fewer than 32 are listed. TeamListNumber's
        ''' numbers go out as bytes from +132, followed by 255 in the remaining slots. Each value
        ''' has its own file open, and errors are skipped by On Error Resume Next.
        ''' </summary>
        Public Shared Function Transfer(ByVal TeamIndex As Integer, ByVal TeamListId As ListBox, ByVal TeamListNumber As ListBox)
            On Error Resume Next
            Dim m As Integer = TeamListId.Items.Count
            Dim Offset2 As String
            Dim i As Integer, i2 As Integer, i3 As Integer, i5 As Integer
            Dim i4 As Integer
            Dim TeamTransId As Integer
            Dim TeamNumber As Byte
            Dim fout As System.IO.FileStream
            Dim BW As System.IO.BinaryWriter
            ' The rows picked in the two lists are selected again at the end, since the callers
            ' read them as the row the user picked.
            Dim PickedId As Integer = TeamListId.SelectedIndex
            Dim PickedNumber As Integer = TeamListNumber.SelectedIndex
            ' The loop runs to m inclusive. At i = m, setting SelectedIndex past the end raises
            ' and is skipped, so SelectedItem is still the last row and its ID is written once
            ' more at slot m; i4 ends as m.
            For i = 0 To m

                TeamListId.SelectedIndex = i
                fout = New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                BW = New System.IO.BinaryWriter(fout)
                Offset2 = GetTransferId(TeamIndex) + (4 * i) + 4

                BW.Seek(GetTransferId(TeamIndex) + (4 * i) + 4, IO.SeekOrigin.Begin)

                ' The item is converted to a 32-bit Integer and written as four little-endian
                ' bytes.
                TeamTransId = TeamListId.SelectedItem : BW.Write(TeamTransId)
                BW.Close() : fout.Close()
                i4 = i

            Next
            ' The zero fill covers slots i4 to 32. With 20 IDs, slots 20 to 32 become 0, which
            ' also overwrites the ID repeated at slot 20.
            If 32 - m > 0 Then
                For i2 = 0 To 32 - m
                    Dim fout2 As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                    Dim BW2 As New System.IO.BinaryWriter(fout2)
                    BW2.Seek(GetTransferId(TeamIndex) + 4 + (i4 * 4) + (4 * i2), IO.SeekOrigin.Begin)
                    Dim Data As Integer = 0 : BW2.Write(Data)
                    BW2.Close() : fout2.Close()
                Next
            End If

            m = TeamListNumber.Items.Count
            ' The numbers use the same inclusive loop, written at +132 + i3, so the past-end pass
            ' repeats the last number at +132 + m.
            For i3 = 0 To m
                TeamListNumber.SelectedIndex = i3
                Dim fout2 As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                Dim BW2 As New System.IO.BinaryWriter(fout2)
                BW2.Seek(GetTransferId(TeamIndex) + (132 + i3), IO.SeekOrigin.Begin)
                TeamNumber = TeamListNumber.SelectedItem : BW2.Write(TeamNumber)
                BW2.Close() : fout2.Close()
                i4 = i3
            Next
            If Not (32 - m < 0) Then
                ' Writes 255 into 32 - m bytes starting at +132 + m, overwriting the repeated
                ' number; with 20 numbers that is +152 to +163. Load_TeamPlayers' test of 99 or
                ' less rejects 255.
                For i5 = 0 To 32 - m - 1
                    Dim fout2 As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                    Dim BW2 As New System.IO.BinaryWriter(fout2)
                    BW2.Seek(GetTransferId(TeamIndex) + i4 + (132 + (i5)), IO.SeekOrigin.Begin)
                    Dim Data As Byte = 255 : BW2.Write(Data) : BW2.Close() : fout2.Close()
                Next
            End If
            TeamListId.SelectedIndex = PickedId
            TeamListNumber.SelectedIndex = PickedNumber
        End Function
        ''' <summary>
        ''' Writes TeamIdList's IDs as 32-bit values from +4 of the GetTransferId offset, the slots
        ''' Load_TeamPlayers reads, in 4-byte steps. Failures are ignored by On Error Resume Next.
        ''' </summary>
        Public Shared Function Save_LineUp(ByVal Index As Integer, ByVal TeamIdList As ListBox)
            On Error Resume Next
            Dim LineUpOffset2 As String
            Dim r As Integer
            Dim PlayerId As UInt32
            For r = 0 To (TeamIdList.Items.Count) - 1

                ' Selecting row r makes SelectedItem that row's ID. Slots past the list's count
                ' keep their old IDs, whereas Transfer zeroes them.
                TeamIdList.SelectedIndex = r
                Dim fout As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                Dim BW As New System.IO.BinaryWriter(fout)

                LineUpOffset2 = GetTransferId(Index) + (4 * r) + 4
                BW.Seek(GetTransferId(Index) + (4 * r) + 4, IO.SeekOrigin.Begin)
                PlayerId = TeamIdList.SelectedItem : BW.Write(PlayerId)

                BW.Close() : fout.Close()

            Next
        End Function

        ''' <summary>
        ''' Team tactics kept at fixed distances from the offset that MainForm.OffsetStrategy gives
        ''' for a team. Strategy uses +1606 to +1610, SetPeice uses +1611 to +1613 and +1618 to
        ''' +1624, and line-up blocks start at +1630.
        ''' </summary>
        Public Class Formation_LineUP
            ''' <summary>
            ''' Uses the same row-selection lookup as GetTransferId, on MainForm.OffsetStrategy, and
            ''' moves that control's selection.
            ''' </summary>
            Public Shared Function GetOffset(ByVal index As Integer)
                MainForm.OffsetStrategy.SelectedIndex = index
                Dim offset As String = MainForm.OffsetStrategy.SelectedItem.ToString
                Return offset
            End Function

            ''' <summary>
            ''' Five bytes, each a box index: B at +1606, A at +1607, Y at +1608, X at +1609 and
            ''' CBOverLap at +1610. Only CBOverLap is skipped when nothing is selected; the other
            ''' four are always written as their index. A read assigns each byte to SelectedIndex,
            ''' so stored values must be within each box's items.
            ''' </summary>
            Public Shared Function Strategy(ByVal Index As Integer, ByVal Y As ComboBox, ByVal X As ComboBox, ByVal B As ComboBox, _
                                            ByVal A As ComboBox, ByVal CBOverLap As ComboBox, ByVal Write As Boolean)
                Dim offset As String
                If Write = True Then

                    offset = GetOffset(Index)
                    If CBOverLap.SelectedIndex > -1 Then
                        WriteData(MainForm.Open.FileName, offset + 1610, CByte(CBOverLap.SelectedIndex))
                    End If

                    WriteData(MainForm.Open.FileName, offset + 1608, CByte(Y.SelectedIndex))
                    WriteData(MainForm.Open.FileName, offset + 1609, CByte(X.SelectedIndex))
                    WriteData(MainForm.Open.FileName, offset + 1606, CByte(B.SelectedIndex))
                    WriteData(MainForm.Open.FileName, offset + 1607, CByte(A.SelectedIndex))
                Else
                    Dim off As String = GetOffset(Index)
                    Y.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1608))
                    X.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1609))
                    B.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1606))
                    A.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1607))
                    CBOverLap.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1610))
                End If
            End Function
            ''' <summary>
            ''' Ten one-byte box indices: Join1 to Join3 at +1611 to +1613, then LongFK, ShortFK,
            ''' FK2, LeftCK, RightCK, PKTaker and Capitan at +1618 to +1624. Each is written only
            ''' when its box has a selection, so an empty box leaves the stored byte as it was.
            ''' </summary>
            Public Shared Function SetPeice(ByVal index As Integer, ByVal LongFK As ComboBox, ByVal ShortFK As ComboBox, ByVal FK2 As ComboBox, ByVal LeftCK As ComboBox, ByVal RightCK As ComboBox, ByVal PKTaker As ComboBox, ByVal Capitan As ComboBox, ByVal Join1 As ComboBox, ByVal Join2 As ComboBox, ByVal Join3 As ComboBox, ByVal Write As Boolean)
                Dim offset As String
                If Write = True Then

                    offset = GetOffset(index)
                    If LongFK.SelectedIndex > -1 Then
                        WriteData(MainForm.Open.FileName, offset + 1618, CByte(LongFK.SelectedIndex))
                    End If
                    If ShortFK.SelectedIndex > -1 Then
                        WriteData(MainForm.Open.FileName, offset + 1619, CByte(ShortFK.SelectedIndex))
                    End If
                    If FK2.SelectedIndex > -1 Then
                        WriteData(MainForm.Open.FileName, offset + 1620, CByte(FK2.SelectedIndex))
                    End If
                    If LeftCK.SelectedIndex > -1 Then
                        WriteData(MainForm.Open.FileName, offset + 1621, CByte(LeftCK.SelectedIndex))
                    End If
                    If RightCK.SelectedIndex > -1 Then
                        WriteData(MainForm.Open.FileName, offset + 1622, CByte(RightCK.SelectedIndex))
                    End If
                    If PKTaker.SelectedIndex > -1 Then
                        WriteData(MainForm.Open.FileName, offset + 1623, CByte(PKTaker.SelectedIndex))
                    End If
                    If Capitan.SelectedIndex > -1 Then
                        WriteData(MainForm.Open.FileName, offset + 1624, CByte(Capitan.SelectedIndex))
                    End If

                    If Join1.SelectedIndex > -1 Then
                        WriteData(MainForm.Open.FileName, offset + 1611, CByte(Join1.SelectedIndex))
                    End If
                    If Join2.SelectedIndex > -1 Then
                        WriteData(MainForm.Open.FileName, offset + 1612, CByte(Join2.SelectedIndex))
                    End If
                    If Join3.SelectedIndex > -1 Then
                        WriteData(MainForm.Open.FileName, offset + 1613, CByte(Join3.SelectedIndex))
                    End If


                Else
                    Dim off As String = GetOffset(index)
                    LongFK.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1618))
                    ShortFK.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1619))
                    FK2.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1620))
                    LeftCK.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1621))
                    RightCK.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1622))
                    PKTaker.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1623))
                    Capitan.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1624))
                    Join1.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1611))
                    Join2.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1612))
                    Join3.SelectedIndex = CInt(ReadDataByte(MainForm.Open.FileName, off + 1613))

                End If
            End Function
            Public Shared Function LoadLineUP(ByVal TeamIndex As Integer, ByVal LineUPIndex As Integer, ByVal pl1 As PictureBox, ByVal pl2 As PictureBox, _
                                              ByVal pl3 As PictureBox, ByVal pl4 As PictureBox, ByVal pl5 As PictureBox, ByVal pl6 As PictureBox, ByVal pl7 As PictureBox, ByVal pl8 As PictureBox, ByVal pl9 As PictureBox, ByVal pl10 As PictureBox, ByVal pl11 As PictureBox)
                Dim offset As String
                Dim offset2 As String
                offset = GetOffset(TeamIndex)
                ' Line-up blocks sit 196 bytes apart from +1630, so block 2 starts at +1630 + 392
                ' = +2022.
                offset2 = offset + 1630 + (LineUPIndex * 196)

                For i = 0 To 9

                Next
            End Function
        End Class
    End Class
    Public Class Stadium

        ''' <summary>
        ''' Handles a 32-byte NUL-padded UTF-8 stadium name, and both branches return the text
        ''' before the first NUL. On write, that text is the old name, taken before the field is
        ''' cleared and Item is written over it.
        ''' </summary>
        Public Shared Function Name(ByVal offset As String, ByVal Item As String, ByVal Write As Boolean)
            If Write = True Then
                Dim fileBytes() As Byte = IO.File.ReadAllBytes(MainForm.Open.FileName)
                Dim str As String = New UTF8Encoding().GetString(fileBytes, offset, 32)
                Dim delim As Char() = {ChrW(0)}
                Name = str.Split(delim)(0)
                ' All 32 bytes are cleared first, one open each, so a shorter Item leaves no tail
                ' of the old name.
                For i = 0 To 31
                    Dim Data As Byte = 0
                    Dim fout As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                    Dim BW As New System.IO.BinaryWriter(fout)
                    fout.Seek(offset + (i * 1), IO.SeekOrigin.Begin) : BW.Write(Data)
                    fout.Close()

                Next
                Dim Data2() As Byte = New UTF8Encoding().GetBytes(Item)
                Dim fout2 As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                Dim BW2 As New System.IO.BinaryWriter(fout2)
                fout2.Seek(offset, IO.SeekOrigin.Begin) : BW2.Write(Data2)
                fout2.Close()
                BW2.Close()
            Else
                Dim fileBytes() As Byte = IO.File.ReadAllBytes(MainForm.Open.FileName)
                Dim str As String = New UTF8Encoding().GetString(fileBytes, offset, 32)
                Dim delim As Char() = {ChrW(0)}
                Name = str.Split(delim)(0)
            End If
        End Function
    End Class
    Public Class League
        ''' <summary>
        ''' Same steps as Stadium.Name on a 25-byte field, including returning the old name when
        ''' writing.
        ''' </summary>
        Public Shared Function Name(ByVal offset As String, ByVal Item As String, ByVal Write As Boolean)
            If Write = True Then
                Dim fileBytes() As Byte = IO.File.ReadAllBytes(MainForm.Open.FileName)
                Dim str As String = New UTF8Encoding().GetString(fileBytes, offset, 25)
                Dim delim As Char() = {ChrW(0)}
                Name = str.Split(delim)(0)
                For i = 0 To 24
                    Dim Data As Byte = 0
                    Dim fout As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                    Dim BW As New System.IO.BinaryWriter(fout)
                    fout.Seek(offset + (i * 1), IO.SeekOrigin.Begin) : BW.Write(Data)
                    fout.Close()

                Next
                Dim Data2() As Byte = New UTF8Encoding().GetBytes(Item)
                Dim fout2 As New System.IO.FileStream(MainForm.Open.FileName, System.IO.FileMode.Open)
                Dim BW2 As New System.IO.BinaryWriter(fout2)
                fout2.Seek(offset, IO.SeekOrigin.Begin) : BW2.Write(Data2)
                fout2.Close()
                BW2.Close()

            Else
                Dim fileBytes() As Byte = IO.File.ReadAllBytes(MainForm.Open.FileName)
                Dim str As String = New UTF8Encoding().GetString(fileBytes, offset, 25)
                Dim delim As Char() = {ChrW(0)}
                Name = str.Split(delim)(0)
            End If
        End Function
    End Class

    ''' <summary>
    ''' Helpers for a random number and for mapping player names to IDs through parallel ListBoxes.
    ''' </summary>
    Public Class Programical
        ''' <summary>
        ''' Randomize reseeds from the system timer on every call. Rnd returns a Single from 0 up to
        ''' but not including 1, so the result runs from 0 to just under max and is not rounded. A
        ''' caller that stores it in an Integer gets VB's rounding; for example, 0.96 * 10 = 9.6
        ''' becomes 10, which equals max.
        ''' </summary>
        Public Shared Function RandomNum(ByVal max As Integer)
            Randomize()
            Return (Rnd() * max)
        End Function
        ''' <summary>
        ''' For each name in TeamList, every row of Player with an equal item adds IDList's item
        ''' from the same row to IndexList. Player and IDList must therefore be parallel, and a name
        ''' present twice in Player adds two IDs. IDList's selection moves as a side effect.
        ''' </summary>
        Public Shared Function GenrateIndex(ByVal IndexList As ListBox, ByVal TeamList As ListBox, ByVal Player As ListBox, ByVal IDList As ListBox)
            IndexList.Items.Clear()
            Dim i As Integer
            Dim i2 As Integer
            For i = 0 To TeamList.Items.Count - 1
                For i2 = 0 To Player.Items.Count - 1
                    If Player.Items(i2) = TeamList.Items(i) Then
                        IDList.SelectedIndex = i2
                        IndexList.Items.Add(IDList.SelectedItem)
                    End If
                Next
            Next
        End Function
        ''' <summary>
        ''' Finds the first row of MainForm.lstPlayer_Temp equal to playername and returns the item
        ''' in the same row of MainForm.lst_PlayerID, read through its selection, which moves. With
        ''' no match the loop ends and the function returns Nothing.
        ''' </summary>
        Public Shared Function GetPlayerId(ByVal playername As String)
            Dim i3 As Integer
            For i3 = 0 To MainForm.lstPlayer_Temp.Items.Count - 1
                If playername = MainForm.lstPlayer_Temp.Items(i3).ToString Then
                    MainForm.lst_PlayerID.SelectedIndex = i3
                    Return MainForm.lst_PlayerID.SelectedItem
                End If
            Next
        End Function


    End Class

End Module
