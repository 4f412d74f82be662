''' <summary>
''' Edits the file chosen in MainForm.Open in place, working on fixed-size records at hard-coded
''' offsets. TeamNameOption and PlayerNameOption read the whole file once, take each record's name
''' up to its first zero byte, change its letter case by ChangeKind, and write the re-encoded text
''' back at the same position, reopening the file for every record. The S&amp;P functions move flags
''' between single bits of a player record and form checkboxes. With Write set, they build or patch
''' bytes from the boxes through DataManager.WriteData; otherwise they read bytes through
''' DataManager.ReadDataByte and tick the matching boxes. AddSP_Player chooses which of the two bit
''' groups to write, and the groups use disjoint bytes, so their order does not matter.
''' </summary>
Module UsefullOption

#Region "Team Name"

    ''' <summary>
    ''' Rewrites the letter case of every team name in one language slot. ChangeKind 0 capitalises
    ''' the first two words, 1 capitalises only the first letter, 2 uses upper case and 3 uses lower
    ''' case. Any other value writes the name back unchanged.
    ''' </summary>
    Function TeamNameOption(ByVal Languageindex As Integer, ByVal ChangeKind As Integer)
        Dim name As String
        ' Each record is 1460 bytes long, and the language index moves the name 72 bytes into it.
        ' For example, Languageindex 2 with record 3 gives 4388288 + 144 + 4380 = 4392812.
        Dim offset As Long = 4388288 + (72 * Languageindex)
        ' Names are decoded from this one snapshot while the file is rewritten record by record.
        ' Records are 1460 bytes apart and names are only 23 bytes long, so no write changes bytes
        ' that a later record still reads.
        Dim b() As Byte = IO.File.ReadAllBytes(MainForm.Open.FileName)
        Dim co() As Byte
        Dim i As Integer = 0
        ' Runs for i from 0 to 315, so it covers 316 records.
        Do
            ' Reads a 23-byte window and keeps the text before the first zero byte. A name that
            ' fills the window with no zero byte is kept whole.
            name = System.Text.Encoding.UTF8.GetString(b, offset + (i * 1460), 23).Split(vbNullChar)(0)
            If ChangeKind = 0 Then
                'FirstLetter None Double
                Dim part As Long = 1
                ' For "JOHN SMITH", j = 1 to 3 only re-case the whole name to "John smith". At j =
                ' 4, character 5 is a space, so TmpA = "John" and TmpB = "smith", which gives
                ' "John Smith". An empty name skips the loop and stays empty.
                For j As Integer = 1 To Len(name)
                    Dim myspace As String = Mid(name, j + 1, 1)
                    If myspace = " " Then
                        part = j
                        Dim TmpA As String = Mid(name, 1, part)
                        TmpA = UCase(Mid(TmpA, 1, 1)) + LCase(Mid(TmpA, 2))
                        ' TmpB begins after the first space and runs to the end, so words after
                        ' the second keep the lower case set by earlier passes. For example, "AC
                        ' MILAN FC" becomes "Ac Milan fc".
                        Dim TmpB As String = Mid(name, InStr(name, " ") + 1, Len(name) - part)
                        TmpB = UCase(Mid(TmpB, 1, 1)) + LCase(Mid(TmpB, 2))
                        name = TmpA & " " & TmpB
                        Exit For
                    End If
                    ' Runs on each pass that has not yet found a space, so a one-word name ends as
                    ' first-letter capitalised.
                    name = UCase(Mid(name, 1, 1)) + LCase(Mid(name, 2))
                Next
            ElseIf ChangeKind = 1 Then
                'FirstLetter Double
                name = UCase(Mid(name, 1, 1)) + LCase(Mid(name, 2))
            ElseIf ChangeKind = 2 Then
                'UperCase Double
                name = UCase(name)
            ElseIf ChangeKind = 3 Then
                'LowerCase Double
                name = LCase(name)
            End If
            ' FileMode.Open requires the file to exist. Closing the stream at the end of each pass
            ' flushes the bytes to disk before the next record reopens the file.
            Dim fs As New IO.FileStream(MainForm.Open.FileName, IO.FileMode.Open)
            Dim writer As New IO.BinaryWriter(fs)
            ' Only the encoded bytes are written, and no zero byte is added after them. Bytes in
            ' the record beyond the new text keep their old values.
            co = New System.Text.UTF8Encoding().GetBytes(name)
            fs.Seek(offset + (i * 1460), IO.SeekOrigin.Begin)
            writer.Write(co)
            fs.Close()
            writer.Close()
            i = i + 1
        Loop While i <= 315
    End Function

#End Region

#Region "Player Name"

    ''' <summary>
    ''' Applies the same four case rules as TeamNameOption to player names. The player records start
    ''' at byte 1086 and are 228 bytes apart, and each name window is 70 bytes long.
    ''' </summary>
    Function PlayerNameOption(ByVal ChangeKind As Integer)
        Dim name As String
        Dim offset As Long = 1086
        Dim b() As Byte = IO.File.ReadAllBytes(MainForm.Open.FileName)
        Dim co() As Byte
        Dim i As Integer = 0
        ' Runs for i from 0 to 8010, so it covers 8011 records. For example, record 10 starts at
        ' 1086 + 2280 = 3366.
        Do
            ' The snapshot in b is read before any write. The 70-byte window is shorter than the
            ' 228-byte stride, so records never overlap.
            name = System.Text.Encoding.UTF8.GetString(b, offset + (i * 228), 70).Split(vbNullChar)(0)
            If ChangeKind = 0 Then
                'FirstLetter None Double
                Dim part As Long = 1
                For j As Integer = 1 To Len(name)
                    Dim myspace As String = Mid(name, j + 1, 1)
                    If myspace = " " Then
                        part = j
                        Dim TmpA As String = Mid(name, 1, part)
                        TmpA = UCase(Mid(TmpA, 1, 1)) + LCase(Mid(TmpA, 2))
                        Dim TmpB As String = Mid(name, InStr(name, " ") + 1, Len(name) - part)
                        TmpB = UCase(Mid(TmpB, 1, 1)) + LCase(Mid(TmpB, 2))
                        name = TmpA & " " & TmpB
                        Exit For
                    End If
                    name = UCase(Mid(name, 1, 1)) + LCase(Mid(name, 2))
                Next
            ElseIf ChangeKind = 1 Then
                'FirstLetter Double
                name = UCase(Mid(name, 1, 1)) + LCase(Mid(name, 2))
            ElseIf ChangeKind = 2 Then
                'UperCase Double
                name = UCase(name)
            ElseIf ChangeKind = 3 Then
                'LowerCase Double
                name = LCase(name)
            End If
            Dim fs As New IO.FileStream(MainForm.Open.FileName, IO.FileMode.Open)
            Dim writer As New IO.BinaryWriter(fs)
            co = New System.Text.UTF8Encoding().GetBytes(name)
            fs.Seek(offset + (i * 228), IO.SeekOrigin.Begin)
            writer.Write(co)
            fs.Close()
            writer.Close()
            i = i + 1
        Loop While i <= 8010
    End Function

#End Region

#Region "S&P"

    ''' <summary>
    ''' Writes the special-skill bits, the playing-style bits or both, depending on S and P. It
    ''' always calls the helpers in write mode. When S and P are both False, nothing is written.
    ''' </summary>
    Function AddSP_Player(ByVal offset As String, ByVal S As Boolean, ByVal P As Boolean, ByVal P01 As CheckBox, ByVal P02 As CheckBox, ByVal P03 As CheckBox, ByVal P04 As CheckBox, ByVal P05 As CheckBox, ByVal P06 As CheckBox, ByVal P07 As CheckBox, ByVal P08 As CheckBox, ByVal P09 As CheckBox, ByVal P10 As CheckBox, ByVal P11 As CheckBox, ByVal P12 As CheckBox, ByVal P13 As CheckBox, ByVal P14 As CheckBox, ByVal P15 As CheckBox, ByVal P16 As CheckBox, ByVal P17 As CheckBox, ByVal P18 As CheckBox, ByVal P19 As CheckBox, ByVal S01 As CheckBox, ByVal S02 As CheckBox, ByVal S03 As CheckBox, ByVal S04 As CheckBox, ByVal S05 As CheckBox, ByVal S06 As CheckBox, ByVal S07 As CheckBox, ByVal S08 As CheckBox, ByVal S09 As CheckBox, ByVal S10 As CheckBox, ByVal S11 As CheckBox, ByVal S12 As CheckBox, ByVal S13 As CheckBox, ByVal S14 As CheckBox, ByVal S15 As CheckBox, ByVal S16 As CheckBox, ByVal S17 As CheckBox, ByVal S18 As CheckBox, ByVal S19 As CheckBox, ByVal S20 As CheckBox, ByVal S21 As CheckBox, ByVal S22 As CheckBox, ByVal S23 As CheckBox, ByVal Write As Boolean)
        If P = True And S = True Then
            ' P01 goes to SpecialSkills and not to PlayingStyles, because its bit is stored in
            ' byte +107 with the skill flags.
            SpecialSkills(offset, S01, P01, S02, S03, S04, S05, S06, S07, S08, S09, S10, S11, S12, S13, S14, S15, S16, S17, S18, S19, S20, S21, S22, S23, True)
            PlayingStyles(offset, P02, P03, P04, P05, P06, P07, P08, P09, P10, P11, P12, P13, P14, P15, P16, P17, P18, P19, True)
        ElseIf P = True Then
            PlayingStyles(offset, P02, P03, P04, P05, P06, P07, P08, P09, P10, P11, P12, P13, P14, P15, P16, P17, P18, P19, True)
        ElseIf S = True Then
            SpecialSkills(offset, S01, P01, S02, S03, S04, S05, S06, S07, S08, S09, S10, S11, S12, S13, S14, S15, S16, S17, S18, S19, S20, S21, S22, S23, True)
        End If
    End Function

    ''' <summary>
    ''' Maps 24 boxes to bits spread over twelve bytes of one player record. The offset arrives as
    ''' text, and + with a number converts it and adds numerically; for example, "5000" + 100 gives
    ''' 5100.
    ''' </summary>
    Function SpecialSkills(ByVal offset As String, ByVal S01 As CheckBox, ByVal P01 As CheckBox, ByVal S02 As CheckBox, ByVal S03 As CheckBox, ByVal S04 As CheckBox, ByVal S05 As CheckBox, ByVal S06 As CheckBox, ByVal S07 As CheckBox, ByVal S08 As CheckBox, ByVal S09 As CheckBox, ByVal S10 As CheckBox, ByVal S11 As CheckBox, ByVal S12 As CheckBox, ByVal S13 As CheckBox, ByVal S14 As CheckBox, ByVal S15 As CheckBox, ByVal S16 As CheckBox, ByVal S17 As CheckBox, ByVal S18 As CheckBox, ByVal S19 As CheckBox, ByVal S20 As CheckBox, ByVal S21 As CheckBox, ByVal S22 As CheckBox, ByVal S23 As CheckBox, ByVal Write As Boolean)
        If Write = True Then
            Dim NewVal, OldVal As Byte

            ' Byte +100 carries S05 through S12 as bits 0 to 7. With S12 and S05 checked, the byte
            ' is 128 + 1 = 129. The sum cannot pass 255.
            If S12.Checked = True Then NewVal = NewVal + 128
            If S11.Checked = True Then NewVal = NewVal + 64
            If S10.Checked = True Then NewVal = NewVal + 32
            If S09.Checked = True Then NewVal = NewVal + 16
            If S08.Checked = True Then NewVal = NewVal + 8
            If S07.Checked = True Then NewVal = NewVal + 4
            If S06.Checked = True Then NewVal = NewVal + 2
            If S05.Checked = True Then NewVal = NewVal + 1
            DataManager.WriteData(MainForm.Open.FileName, offset + 100, NewVal)

            NewVal = 0
            ' S22 is bit 4 and S14 is bit 0, so checking both gives 17.
            If S22.Checked = True Then NewVal = NewVal + 16
            If S14.Checked = True Then NewVal = NewVal + 1
            ' Bytes +112, +107, +105 and +106 are overwritten whole, so bits not set here become
            ' 0; +102 and +101 keep their low seven bits.
            DataManager.WriteData(MainForm.Open.FileName, offset + 112, NewVal)

            NewVal = 0
            ' P01 is bit 7, S21 is bit 4 and S15 is bit 3, so checking all three gives 152.
            If P01.Checked = True Then NewVal = NewVal + 128
            If S21.Checked = True Then NewVal = NewVal + 16
            If S15.Checked = True Then NewVal = NewVal + 8
            DataManager.WriteData(MainForm.Open.FileName, offset + 107, NewVal)

            NewVal = 0
            If S18.Checked = True Then NewVal = NewVal + 128
            If S16.Checked = True Then NewVal = NewVal + 4
            DataManager.WriteData(MainForm.Open.FileName, offset + 105, NewVal)

            NewVal = 0
            If S20.Checked = True Then NewVal = NewVal + 2
            If S19.Checked = True Then NewVal = NewVal + 1
            DataManager.WriteData(MainForm.Open.FileName, offset + 106, NewVal)

            ' Bytes +89, +91, +93, +84 and +103 only have their high bit set or cleared, and the
            ' other seven bits are kept. A value below 128 plus 128 still fits in a byte; for
            ' example, 69 becomes 197, and an unchecked box turns 197 back into 69.
            OldVal = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 89))
            If S01.Checked = True Then
                ' For a byte, OldVal \ 128 is 1 exactly when bit 7 is set. The value changes only
                ' when the bit differs from the box, so a byte that already matches is not
                ' rewritten.
                If Not OldVal \ 128 = 1 Then
                    DataManager.WriteData(MainForm.Open.FileName, offset + 89, OldVal + 128)
                End If
            ElseIf OldVal \ 128 = 1 Then
                DataManager.WriteData(MainForm.Open.FileName, offset + 89, OldVal - 128)
            End If

            OldVal = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 91))
            If S02.Checked = True Then
                If Not OldVal \ 128 = 1 Then
                    DataManager.WriteData(MainForm.Open.FileName, offset + 91, OldVal + 128)
                End If
            ElseIf OldVal \ 128 = 1 Then
                DataManager.WriteData(MainForm.Open.FileName, offset + 91, OldVal - 128)
            End If

            OldVal = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 93))
            If S03.Checked = True Then
                If Not OldVal \ 128 = 1 Then
                    DataManager.WriteData(MainForm.Open.FileName, offset + 93, OldVal + 128)
                End If
            ElseIf OldVal \ 128 = 1 Then
                DataManager.WriteData(MainForm.Open.FileName, offset + 93, OldVal - 128)
            End If

            OldVal = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 84))
            If S04.Checked = True Then
                If Not OldVal \ 128 = 1 Then
                    DataManager.WriteData(MainForm.Open.FileName, offset + 84, OldVal + 128)
                End If
            ElseIf OldVal \ 128 = 1 Then
                DataManager.WriteData(MainForm.Open.FileName, offset + 84, OldVal - 128)
            End If

            ' The low seven bits hold the goal celebration number and are kept.
            NewVal = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 102)) Mod 128
            If S13.Checked = True Then NewVal = NewVal + 128
            DataManager.WriteData(MainForm.Open.FileName, offset + 102, NewVal)

            OldVal = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 103))
            If S17.Checked = True Then
                If Not OldVal \ 128 = 1 Then
                    DataManager.WriteData(MainForm.Open.FileName, offset + 103, OldVal + 128)
                End If
            ElseIf OldVal \ 128 = 1 Then
                DataManager.WriteData(MainForm.Open.FileName, offset + 103, OldVal - 128)
            End If

            NewVal = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 101)) Mod 128
            If S23.Checked = True Then NewVal = NewVal + 128
            DataManager.WriteData(MainForm.Open.FileName, offset + 101, NewVal)

        Else
            ' This read branch only ever sets boxes to checked and never clears them. Boxes left
            ' checked before the call stay checked whatever the file holds.
            Dim C_Value As Byte

            ' Bits are taken from high to low by dividing and then keeping the remainder. For 165,
            ' the code sets S12, reduces to 37, sets S10, reduces to 5, sets S07, reduces to 1 and
            ' sets S05.
            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 100))
            If C_Value \ 128 = 1 Then S12.Checked = True
            C_Value = C_Value Mod 128
            If C_Value \ 64 = 1 Then S11.Checked = True
            C_Value = C_Value Mod 64
            If C_Value \ 32 = 1 Then S10.Checked = True
            C_Value = C_Value Mod 32
            If C_Value \ 16 = 1 Then S09.Checked = True
            C_Value = C_Value Mod 16
            If C_Value \ 8 = 1 Then S08.Checked = True
            C_Value = C_Value Mod 8
            If C_Value \ 4 = 1 Then S07.Checked = True
            C_Value = C_Value Mod 4
            If C_Value \ 2 = 1 Then S06.Checked = True
            C_Value = C_Value Mod 2
            If C_Value \ 1 = 1 Then S05.Checked = True

            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 112))
            ' The test is true only for values 16 to 31, so S22 shows only when bits 5 to 7 are
            ' clear. The write branch always leaves those bits clear.
            If C_Value \ 16 = 1 Then S22.Checked = True
            C_Value = C_Value Mod 16
            If C_Value \ 1 = 1 Then S14.Checked = True

            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 107))
            ' After Mod 128, the bit-4 and bit-3 tests again expect the bits above them to be
            ' clear, which is how the write branch builds this byte.
            If C_Value \ 128 = 1 Then P01.Checked = True
            C_Value = C_Value Mod 128
            If C_Value \ 16 = 1 Then S21.Checked = True
            C_Value = C_Value Mod 16
            If C_Value \ 8 = 1 Then S15.Checked = True

            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 105))
            If C_Value \ 128 = 1 Then S18.Checked = True
            C_Value = C_Value Mod 128
            If C_Value \ 4 = 1 Then S16.Checked = True


            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 106))
            If C_Value \ 2 = 1 Then S20.Checked = True
            C_Value = C_Value Mod 2
            If C_Value \ 1 = 1 Then S19.Checked = True

            ' Only bit 7 of each of these bytes is a flag. The other seven bits are ignored here.
            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 89))
            If C_Value \ 128 = 1 Then S01.Checked = True

            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 91))
            If C_Value \ 128 = 1 Then S02.Checked = True

            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 93))
            If C_Value \ 128 = 1 Then S03.Checked = True

            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 84))
            If C_Value \ 128 = 1 Then S04.Checked = True

            ' Bit 7 is S13, and what remains after subtracting 128 is the part the write branch
            ' keeps with Mod 128.
            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 102))
            If C_Value \ 128 = 1 Then
                S13.Checked = True
                C_Value = C_Value - 128
            End If

            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 103))
            If C_Value \ 128 = 1 Then S17.Checked = True

            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 101))
            If C_Value \ 128 = 1 Then
                S23.Checked = True
                C_Value = C_Value - 128
            End If

        End If
    End Function

    ''' <summary>
    ''' Maps P02 to P19 onto three whole bytes at +108, +109 and +111. In write mode each byte is
    ''' rebuilt from zero, so no bit outside these boxes survives a write.
    ''' </summary>
    Function PlayingStyles(ByVal offset As String, ByVal P02 As CheckBox, ByVal P03 As CheckBox, ByVal P04 As CheckBox, ByVal P05 As CheckBox, ByVal P06 As CheckBox, ByVal P07 As CheckBox, ByVal P08 As CheckBox, ByVal P09 As CheckBox, ByVal P10 As CheckBox, ByVal P11 As CheckBox, ByVal P12 As CheckBox, ByVal P13 As CheckBox, ByVal P14 As CheckBox, ByVal P15 As CheckBox, ByVal P16 As CheckBox, ByVal P17 As CheckBox, ByVal P18 As CheckBox, ByVal P19 As CheckBox, ByVal Write As Boolean)
        If Write = True Then
            Dim NewVal As Byte
            NewVal = 0
            ' P02 through P09 are bits 0 to 7 of +108. For example, P09 and P02 together give 129.
            If P09.Checked = True Then NewVal = NewVal + 128
            If P08.Checked = True Then NewVal = NewVal + 64
            If P07.Checked = True Then NewVal = NewVal + 32
            If P06.Checked = True Then NewVal = NewVal + 16
            If P05.Checked = True Then NewVal = NewVal + 8
            If P04.Checked = True Then NewVal = NewVal + 4
            If P03.Checked = True Then NewVal = NewVal + 2
            If P02.Checked = True Then NewVal = NewVal + 1
            DataManager.WriteData(MainForm.Open.FileName, offset + 108, NewVal)

            NewVal = 0
            If P17.Checked = True Then NewVal = NewVal + 128
            If P16.Checked = True Then NewVal = NewVal + 64
            If P15.Checked = True Then NewVal = NewVal + 32
            If P14.Checked = True Then NewVal = NewVal + 16
            If P13.Checked = True Then NewVal = NewVal + 8
            If P12.Checked = True Then NewVal = NewVal + 4
            If P11.Checked = True Then NewVal = NewVal + 2
            If P10.Checked = True Then NewVal = NewVal + 1
            DataManager.WriteData(MainForm.Open.FileName, offset + 109, NewVal)

            NewVal = 0
            ' Only bits 0 and 1 of +111 are used, P18 and P19, so the byte ranges from 0 to 3.
            If P19.Checked = True Then NewVal = NewVal + 2
            If P18.Checked = True Then NewVal = NewVal + 1
            DataManager.WriteData(MainForm.Open.FileName, offset + 111, NewVal)
        Else
            Dim C_Value As Byte
            ' Decoded from high bit to low bit in the same way as in SpecialSkills. Boxes are only
            ' set to checked here, never cleared.
            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 108))
            If C_Value \ 128 = 1 Then P09.Checked = True
            C_Value = C_Value Mod 128
            If C_Value \ 64 = 1 Then P08.Checked = True
            C_Value = C_Value Mod 64
            If C_Value \ 32 = 1 Then P07.Checked = True
            C_Value = C_Value Mod 32
            If C_Value \ 16 = 1 Then P06.Checked = True
            C_Value = C_Value Mod 16
            If C_Value \ 8 = 1 Then P05.Checked = True
            C_Value = C_Value Mod 8
            If C_Value \ 4 = 1 Then P04.Checked = True
            C_Value = C_Value Mod 4
            If C_Value \ 2 = 1 Then P03.Checked = True
            C_Value = C_Value Mod 2
            If C_Value \ 1 = 1 Then P02.Checked = True

            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 109))
            If C_Value \ 128 = 1 Then P17.Checked = True
            C_Value = C_Value Mod 128
            If C_Value \ 64 = 1 Then P16.Checked = True
            C_Value = C_Value Mod 64
            If C_Value \ 32 = 1 Then P15.Checked = True
            C_Value = C_Value Mod 32
            If C_Value \ 16 = 1 Then P14.Checked = True
            C_Value = C_Value Mod 16
            If C_Value \ 8 = 1 Then P13.Checked = True
            C_Value = C_Value Mod 8
            If C_Value \ 4 = 1 Then P12.Checked = True
            C_Value = C_Value Mod 4
            If C_Value \ 2 = 1 Then P11.Checked = True
            C_Value = C_Value Mod 2
            If C_Value \ 1 = 1 Then P10.Checked = True

            C_Value = CByte(DataManager.ReadDataByte(MainForm.Open.FileName, offset + 111))
            If C_Value \ 2 = 1 Then P19.Checked = True
            C_Value = C_Value Mod 2
            If C_Value \ 1 = 1 Then P18.Checked = True

        End If
    End Function

#End Region


End Module
