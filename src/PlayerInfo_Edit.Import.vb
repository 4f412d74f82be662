' Loads one player's data from a tagged text file into the controls of the PlayerInfo_Edit form.
' ImportItem reads the whole file and checks that it opens with a fixed header line. It then finds
' the first occurrence of each bracketed tag and copies the characters after it into one control.
' Each value ends either at a fixed width or at the first carriage return inside a window of set
' size, and it is assigned as a string, so VB implicit conversion turns it into an index, number
' or check state. Fields are filled in the order written here, not the order they appear in the
' file, so an exception partway leaves earlier controls already changed.
Imports System.IO
Partial Public Class PlayerInfo_Edit
    Inherits System.Windows.Forms.Form

    Partial Public Class Import_Export
        ''' <summary>
        ''' This method is Shared, so it is called without an instance, and it reaches the controls
        ''' through the PlayerInfo_Edit class name, which in VB refers to the form's default
        ''' instance. It has no Return, so callers get Nothing; its whole effect is on the controls.
        ''' Exceptions from reading the file or converting values are not caught here and go back to
        ''' the caller.
        ''' </summary>
        Public Shared Function ImportItem(ByVal FileName As String)
            Dim Reader As String
            ' The whole file is read into one string, so every tag search below runs over the full
            ' text. A missing or unreadable file throws here, before any control has been touched.
            Dim ReadData As String = File.ReadAllText(FileName)
            ' Mid is 1-based, so this takes characters 1 through 47, which is exactly the length
            ' of the header string it is compared with. A file shorter than that gives a shorter
            ' string that cannot match.
            Reader = Mid(ReadData, 1, 47)
            ' Only a file whose first 47 characters equal this header is parsed. For anything else
            ' the Else branch runs and no field is read.
            If Reader = "### Data From Of Manager 2012 By JaneSample ###" Then
                'Start Reading File
                Dim firstIndex As Integer
                ' These locals are shared by every scanning block below. Each block resets
                ' LastIndex before its own loop, so one field's length never carries over into the
                ' next.
                Dim LastIndex As Integer
                Dim Findingtext As String
                Dim i As Integer
                ' InStr returns the 1-based position of the first match, or 0 when there is none.
                ' The If treats any non-zero position as True, so a missing tag skips the field
                ' and leaves its control unchanged. A repeated tag is only read at its first
                ' occurrence.
                If InStr(ReadData, "[NAME]") Then
                    ' firstIndex is the position of the first value character, just past the tag.
                    ' If "[NAME]" starts at position 50, then firstIndex is 56.
                    firstIndex = InStr(ReadData, "[NAME]") + Len("[NAME]")
                    ' LastIndex defaults to 1. If no line end turns up inside the window, only the
                    ' first character of the value is copied.
                    LastIndex = 1
                    ' The scan starts one character past the value start. A line end directly after
                    ' the tag is never seen, so a value needs at least one character. The window of
                    ' 25 allows a name of up to 25 characters.
                    For i = 1 To 25
                        ' For "[NAME]Messi" CR LF, firstIndex points at "M" and CR is found at i = 5.
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        ' Only vbCr counts as the end of a value. With LF-only line breaks this
                        ' test never succeeds, and every scanned field falls back to a single
                        ' character.
                        If Findingtext = vbCr Then
                            ' Because the scan starts one character after the value start, i
                            ' equals the number of value characters before the CR, which is the
                            ' length to copy.
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    ' Copying LastIndex characters from the value start stops just before the line
                    ' end. In the example above this gives "Messi", 5 characters.
                    PlayerInfo_Edit.txtMainPLName.Text = Mid(ReadData, InStr(ReadData, "[NAME]") + Len("[NAME]"), LastIndex)
                End If
                ' "[SHIRT NAME]" contains "NAME]" but not "[NAME]", so this search and the name
                ' search never find each other's tags.
                If InStr(ReadData, "[SHIRT NAME]") Then
                    ' The start is worked out the same way as for the name. The Mid below
                    ' recomputes the same position rather than reading firstIndex.
                    firstIndex = InStr(ReadData, "[SHIRT NAME]") + Len("[SHIRT NAME]")
                    LastIndex = 1
                    ' A shirt name may be up to 15 characters before its line ends.
                    For i = 1 To 15
                        ' When the scan runs past the end of the text, Mid returns an empty string
                        ' instead of throwing. A value at the very end of the file with no
                        ' trailing CR therefore just ends the loop without a match.
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    ' For example, "[SHIRT NAME]LEO" followed by CR finds the CR at i = 3 and
                    ' copies "LEO". A shirt name of 16 or more characters has no CR inside the
                    ' window and is cut to its first letter.
                    PlayerInfo_Edit.txtPlShirtName.Text = Mid(ReadData, InStr(ReadData, "[SHIRT NAME]") + Len("[SHIRT NAME]"), LastIndex)
                End If
                ' Nationality uses the same scan with a window of 15, but the result becomes a
                ' list index rather than text.
                If InStr(ReadData, "[NATIONALITY]") Then
                    firstIndex = InStr(ReadData, "[NATIONALITY]") + Len("[NATIONALITY]")
                    LastIndex = 1
                    For i = 1 To 15
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    ' The text is converted implicitly to an Integer index. Text that is not
                    ' numeric throws InvalidCastException. An index outside the list throws
                    ' ArgumentOutOfRangeException. "[NATIONALITY]12" CR LF selects index 12.
                    PlayerInfo_Edit.Nationality.SelectedIndex = Mid(ReadData, InStr(ReadData, "[NATIONALITY]") + Len("[NATIONALITY]"), LastIndex)
                End If
                If InStr(ReadData, "[COMMENTRY]") Then
                    firstIndex = InStr(ReadData, "[COMMENTRY]") + Len("[COMMENTRY]")
                    LastIndex = 1
                    For i = 1 To 15
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    ' The commentary value follows the nationality rules: the scanned text becomes
                    ' SelectedIndex through the same implicit conversion, with the same exceptions
                    ' for text that is not numeric or is out of range.
                    PlayerInfo_Edit.Commentry.SelectedIndex = Mid(ReadData, InStr(ReadData, "[COMMENTRY]") + Len("[COMMENTRY]"), LastIndex)
                End If
                If InStr(ReadData, "[SPACING]") Then
                    ' Spacing is one fixed character with no scan. "[SPACING]3" sets the text to
                    ' "3", and a longer value is cut to its first character.
                    PlayerInfo_Edit.Spacing.Text = Mid(ReadData, InStr(ReadData, "[SPACING]") + Len("[SPACING]"), 1)
                End If
                If InStr(ReadData, "[AGE]") Then
                    ' Exactly two characters are taken with no delimiter scan. A one-digit value
                    ' brings its CR along, which the number ignores as white space.
                    PlayerInfo_Edit.PL_Age.Text = Mid(ReadData, InStr(ReadData, "[AGE]") + Len("[AGE]"), 2)
                End If
                If InStr(ReadData, "[HEIGHT]") Then
                    firstIndex = InStr(ReadData, "[HEIGHT]") + Len("[HEIGHT]")
                    LastIndex = 1
                    ' Height may be up to 10 characters before its line ends.
                    For i = 1 To 10
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    ' For example, "[HEIGHT]185" followed by CR stops the scan at i = 3, so the
                    ' text becomes "185".
                    PlayerInfo_Edit.HeightI.Text = Mid(ReadData, InStr(ReadData, "[HEIGHT]") + Len("[HEIGHT]"), LastIndex)
                End If
                If InStr(ReadData, "[WEIGHT]") Then
                    ' Weight is a fixed three-character read (1 to 129); the CR after a shorter value
                    ' is white space to the number.
                    PlayerInfo_Edit.WeightI.Text = Mid(ReadData, InStr(ReadData, "[WEIGHT]") + Len("[WEIGHT]"), 3)
                End If
                If InStr(ReadData, "[STRONGER FOOT]") Then
                    firstIndex = InStr(ReadData, "[STRONGER FOOT]") + Len("[STRONGER FOOT]")
                    LastIndex = 1
                    ' The window of 5 allows a foot value of up to 5 characters before its CR. A
                    ' longer word finds no CR and is cut to its first character.
                    For i = 1 To 5
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    ' This value is assigned to Text rather than SelectedIndex, so the characters
                    ' before the CR are passed over as they are, with no numeric conversion.
                    PlayerInfo_Edit.StrongerFootCmb.Text = Mid(ReadData, InStr(ReadData, "[STRONGER FOOT]") + Len("[STRONGER FOOT]"), LastIndex)
                End If
                If InStr(ReadData, "[INJURY]") Then
                    ' Injury is a single fixed character, so only a one-character code comes
                    ' through whole.
                    PlayerInfo_Edit.InjuryI.Text = Mid(ReadData, InStr(ReadData, "[INJURY]") + Len("[INJURY]"), 1)
                End If
                ' Face, hair and growth each use the 10-character scan and set SelectedIndex
                ' through implicit string-to-Integer conversion. "[FACE ID]7" followed by CR finds
                ' the CR at i = 1 and selects item 7.
                If InStr(ReadData, "[FACE ID]") Then
                    firstIndex = InStr(ReadData, "[FACE ID]") + Len("[FACE ID]")
                    LastIndex = 1
                    For i = 1 To 10
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    PlayerInfo_Edit.Face_ID_bx.SelectedIndex = Mid(ReadData, InStr(ReadData, "[FACE ID]") + Len("[FACE ID]"), LastIndex)
                End If
                If InStr(ReadData, "[HAIR ID]") Then
                    firstIndex = InStr(ReadData, "[HAIR ID]") + Len("[HAIR ID]")
                    LastIndex = 1
                    For i = 1 To 10
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    ' The hair index follows the face-id rules. Text that is not numeric or lies
                    ' outside the list throws here, after the fields above have already been
                    ' filled.
                    PlayerInfo_Edit.Hair_ID_bx.SelectedIndex = Mid(ReadData, InStr(ReadData, "[HAIR ID]") + Len("[HAIR ID]"), LastIndex)
                End If
                If InStr(ReadData, "[GROWTH]") Then
                    firstIndex = InStr(ReadData, "[GROWTH]") + Len("[GROWTH]")
                    LastIndex = 1
                    For i = 1 To 10
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    ' The growth index is read the same way. "[GROWTH]2" followed by CR selects
                    ' item 2.
                    PlayerInfo_Edit.Growth_bx.SelectedIndex = Mid(ReadData, InStr(ReadData, "[GROWTH]") + Len("[GROWTH]"), LastIndex)
                End If
                If InStr(ReadData, "[REGISTER POSITION]") Then
                    firstIndex = InStr(ReadData, "[REGISTER POSITION]") + Len("[REGISTER POSITION]")
                    LastIndex = 1
                    For i = 1 To 10
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    ' The register position is scanned like the list indexes but assigned to Text,
                    ' so it carries the raw characters before the CR.
                    PlayerInfo_Edit.lst_RegisterPos.Text = Mid(ReadData, InStr(ReadData, "[REGISTER POSITION]") + Len("[REGISTER POSITION]"), LastIndex)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : GK]") Then
                    ' Each position flag is one character converted implicitly to Boolean. A
                    ' numeric character such as "1" gives True and "0" gives False. A non-numeric
                    ' character throws InvalidCastException, and a written "True" would be cut to
                    ' "T" and fail.
                    PlayerInfo_Edit.GK.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : GK]") + Len("[FAVORITE POSITION : GK]"), 1)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : LB]") Then
                    PlayerInfo_Edit.LB.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : LB]") + Len("[FAVORITE POSITION : LB]"), 1)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : RB]") Then
                    PlayerInfo_Edit.RB.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : RB]") + Len("[FAVORITE POSITION : RB]"), 1)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : CWP]") Then
                    PlayerInfo_Edit.CWP.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : CWP]") + Len("[FAVORITE POSITION : CWP]"), 1)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : CB]") Then
                    PlayerInfo_Edit.CB.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : CB]") + Len("[FAVORITE POSITION : CB]"), 1)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : AMF]") Then
                    PlayerInfo_Edit.AMF.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : AMF]") + Len("[FAVORITE POSITION : AMF]"), 1)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : LMF]") Then
                    PlayerInfo_Edit.LMF.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : LMF]") + Len("[FAVORITE POSITION : LMF]"), 1)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : RMF]") Then
                    PlayerInfo_Edit.RMF.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : RMF]") + Len("[FAVORITE POSITION : RMF]"), 1)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : DMF]") Then
                    PlayerInfo_Edit.DMF.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : DMF]") + Len("[FAVORITE POSITION : DMF]"), 1)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : CMF]") Then
                    PlayerInfo_Edit.CMF.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : CMF]") + Len("[FAVORITE POSITION : CMF]"), 1)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : RWF]") Then
                    PlayerInfo_Edit.RWF.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : RWF]") + Len("[FAVORITE POSITION : RWF]"), 1)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : AMF]") Then
                    PlayerInfo_Edit.AMF.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : AMF]") + Len("[FAVORITE POSITION : AMF]"), 1)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : RWF]") Then
                    PlayerInfo_Edit.RWF.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : RWF]") + Len("[FAVORITE POSITION : RWF]"), 1)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : LWF]") Then
                    PlayerInfo_Edit.LWF.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : LWF]") + Len("[FAVORITE POSITION : LWF]"), 1)
                End If
                If InStr(ReadData, "[FAVORITE POSITION : SS]") Then
                    PlayerInfo_Edit.SS.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : SS]") + Len("[FAVORITE POSITION : SS]"), 1)
                End If
                ' CF, like every other position flag, needs the tag text matched exactly,
                ' including the spaces around the colon.
                If InStr(ReadData, "[FAVORITE POSITION : CF]") Then
                    PlayerInfo_Edit.CF.Checked = Mid(ReadData, InStr(ReadData, "[FAVORITE POSITION : CF]") + Len("[FAVORITE POSITION : CF]"), 1)
                End If
                '                                                  ' POSITIONS '
                '                                                  ' ABILITIES '
                If InStr(ReadData, "[ABILITIES : ATTACK]") Then
                    ' For example, "[ABILITIES : ATTACK]85" gives "85". A three-digit value such
                    ' as 100 would be read as "10" under the fixed two-character width.
                    PlayerInfo_Edit.Attack.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : ATTACK]") + Len("[ABILITIES : ATTACK]"), 2)
                End If
                ' Abilities are fixed two-character reads, so values run from 0 to 99. A one-digit
                ' value brings its CR along, which the number ignores as white space.
                If InStr(ReadData, "[ABILITIES : DEFENCE]") Then
                    PlayerInfo_Edit.Defence.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : DEFENCE]") + Len("[ABILITIES : DEFENCE]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : BODY BALANCE]") Then
                    PlayerInfo_Edit.BodyBalance.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : BODY BALANCE]") + Len("[ABILITIES : BODY BALANCE]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : STAMINA]") Then
                    PlayerInfo_Edit.Stamina.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : STAMINA]") + Len("[ABILITIES : STAMINA]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : TOP SPEED]") Then
                    PlayerInfo_Edit.TopSpeed.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : TOP SPEED]") + Len("[ABILITIES : TOP SPEED]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : RESPONSIVENESS]") Then
                    PlayerInfo_Edit.Responsiveness.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : RESPONSIVENESS]") + Len("[ABILITIES : RESPONSIVENESS]"), 2)
                End If
                ' Tags must match character for character. "[ABILITIES : EXPLOSIVEPOWER]" has no
                ' space inside the word, while "[ABILITIES : BODY BALANCE]" has one.
                If InStr(ReadData, "[ABILITIES : EXPLOSIVEPOWER]") Then
                    PlayerInfo_Edit.ExplosivePower.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : EXPLOSIVEPOWER]") + Len("[ABILITIES : EXPLOSIVEPOWER]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : DRIBBLE ACCURACY]") Then
                    PlayerInfo_Edit.DribbleAccuracy.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : DRIBBLE ACCURACY]") + Len("[ABILITIES : DRIBBLE ACCURACY]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : DRIBBLE SPEED]") Then
                    PlayerInfo_Edit.DribbleSpeed.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : DRIBBLE SPEED]") + Len("[ABILITIES : DRIBBLE SPEED]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : SHORT PASS ACCURACY]") Then
                    PlayerInfo_Edit.ShortPassAccuracy.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : SHORT PASS ACCURACY]") + Len("[ABILITIES : SHORT PASS ACCURACY]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : SHORT PASS SPEED]") Then
                    PlayerInfo_Edit.ShortPassSpeed.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : SHORT PASS SPEED]") + Len("[ABILITIES : SHORT PASS SPEED]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : LONG PASS ACCURACY]") Then
                    PlayerInfo_Edit.LongPassAccuracy.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : LONG PASS ACCURACY]") + Len("[ABILITIES : LONG PASS ACCURACY]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : LONG PASS SPEED]") Then
                    PlayerInfo_Edit.LongPassSpeed.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : LONG PASS SPEED]") + Len("[ABILITIES : LONG PASS SPEED]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : SHOT ACCURACY]") Then
                    PlayerInfo_Edit.ShotAccuracy.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : SHOT ACCURACY]") + Len("[ABILITIES : SHOT ACCURACY]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : KICKING POWER]") Then
                    PlayerInfo_Edit.KickingPower.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : KICKING POWER]") + Len("[ABILITIES : KICKING POWER]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : FREEKICK ACCURACY]") Then
                    PlayerInfo_Edit.FreeKickAccuracy.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : FREEKICK ACCURACY]") + Len("[ABILITIES : FREEKICK ACCURACY]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : SWERVE]") Then
                    PlayerInfo_Edit.Swerve.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : SWERVE]") + Len("[ABILITIES : SWERVE]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : HEADER ACCURACY]") Then
                    PlayerInfo_Edit.HeaderAccuracy.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : HEADER ACCURACY]") + Len("[ABILITIES : HEADER ACCURACY]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : JUMP]") Then
                    PlayerInfo_Edit.Jump.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : JUMP]") + Len("[ABILITIES : JUMP]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : BALL CONTROL]") Then
                    PlayerInfo_Edit.BallControl.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : BALL CONTROL]") + Len("[ABILITIES : BALL CONTROL]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : TENACITY]") Then
                    PlayerInfo_Edit.Tenacity.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : TENACITY]") + Len("[ABILITIES : TENACITY]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : KEEPEER SKILLS]") Then
                    ' This tag is matched exactly as spelled here, so a file has to use the same
                    ' spelling for the value to be found.
                    PlayerInfo_Edit.KepeerSkills.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : KEEPEER SKILLS]") + Len("[ABILITIES : KEEPEER SKILLS]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : TEAM WORK]") Then
                    PlayerInfo_Edit.TeamWork.Text = Mid(ReadData, InStr(ReadData, "[ABILITIES : TEAM WORK]") + Len("[ABILITIES : TEAM WORK]"), 2)
                End If
                If InStr(ReadData, "[ABILITIES : FORM]") Then
                    ' Form is read as a single character and assigned to Value through implicit
                    ' numeric conversion, so only a one-digit value from 0 to 9 comes through.
                    ' "[ABILITIES : FORM]6" sets it to 6.
                    PlayerInfo_Edit.Form.Value = Mid(ReadData, InStr(ReadData, "[ABILITIES : FORM]") + Len("[ABILITIES : FORM]"), 1)
                End If
                If InStr(ReadData, "[ABILITIES : WEAK FOOT ACCURACY]") Then
                    ' Weak foot accuracy follows the same one-digit rule as Form. A non-digit
                    ' character throws InvalidCastException during the conversion.
                    PlayerInfo_Edit.WeakFootAccuracy.Value = Mid(ReadData, InStr(ReadData, "[ABILITIES : WEAK FOOT ACCURACY]") + Len("[ABILITIES : WEAK FOOT ACCURACY]"), 1)
                End If
                '                                             ' SPECIAL SKILLS . . 

                PlayerInfo_Edit.S01.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S01 - Marauding]") + Len("[SPECIAL SKILLS :  S01 - Marauding]"), 1)
                ' Like the position flags, each special skill takes the one character right after
                ' its tag and converts it to Boolean, so "1" checks the box and "0" clears it.
                ' These tags have two spaces after the colon, and a file must match that spacing
                ' exactly.
                PlayerInfo_Edit.S02.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S02 - Passer]") + Len("[SPECIAL SKILLS :  S02 - Passer]"), 1)
                PlayerInfo_Edit.S03.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S03 - 1 O 1 Finish]") + Len("[SPECIAL SKILLS :  S03 - 1 O 1 Finish]"), 1)
                PlayerInfo_Edit.S04.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S04 - PK Taker]") + Len("[SPECIAL SKILLS :  S04 - PK Taker]"), 1)
                PlayerInfo_Edit.S05.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S05 - 1 - Tocuh Play]") + Len("[SPECIAL SKILLS :  S05 - 1 - Tocuh Play]"), 1)
                PlayerInfo_Edit.S06.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S06 - OutSide curve]") + Len("[SPECIAL SKILLS :  S06 - OutSide curve]"), 1)
                PlayerInfo_Edit.S07.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S07 - Man Marking]") + Len("[SPECIAL SKILLS :  S07 - Man Marking]"), 1)
                PlayerInfo_Edit.S08.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S08 - Slide Tackle]") + Len("[SPECIAL SKILLS :  S08 - Slide Tackle]"), 1)
                PlayerInfo_Edit.S09.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S09 - Covering]") + Len("[SPECIAL SKILLS :  S09 - Covering]"), 1)
                PlayerInfo_Edit.S10.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S10 - DF Leader]") + Len("[SPECIAL SKILLS :  S10 - DF Leader]"), 1)
                PlayerInfo_Edit.S11.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S11 - Penalty Saver]") + Len("[SPECIAL SKILLS :  S11 - Penalty Saver]"), 1)
                PlayerInfo_Edit.S12.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S12 - 1 O 1 Keepeer]") + Len("[SPECIAL SKILLS :  S12 - 1 O 1 Keepeer]"), 1)
                PlayerInfo_Edit.S13.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S13 - Long Throw]") + Len("[SPECIAL SKILLS :  S13 - Long Throw]"), 1)
                PlayerInfo_Edit.S14.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S14 - Speed Merchant]") + Len("[SPECIAL SKILLS :  S14 - Speed Merchant]"), 1)
                ' The skills are set one after another in order, so an exception on one leaves the
                ' earlier boxes already changed.
                PlayerInfo_Edit.S15.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S15 - Shoulder Feint Skills]") + Len("[SPECIAL SKILLS :  S15 - Shoulder Feint Skills]"), 1)
                PlayerInfo_Edit.S16.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S16 - Roulette Skills]") + Len("[SPECIAL SKILLS :  S16 - Roulette Skills]"), 1)
                PlayerInfo_Edit.S17.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S17 - Flip Flap Skills]") + Len("[SPECIAL SKILLS :  S17 - Flip Flap Skills]"), 1)
                PlayerInfo_Edit.S18.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S18 - Turing Skills]") + Len("[SPECIAL SKILLS :  S18 - Turing Skills]"), 1)
                PlayerInfo_Edit.S19.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S19 - Scissors Skills]") + Len("[SPECIAL SKILLS :  S19 - Scissors Skills]"), 1)
                PlayerInfo_Edit.S20.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S20 - Flicking Skills]") + Len("[SPECIAL SKILLS :  S20 - Flicking Skills]"), 1)
                PlayerInfo_Edit.S21.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S21 - Step On Skills]") + Len("[SPECIAL SKILLS :  S21 - Step On Skills]"), 1)
                PlayerInfo_Edit.S22.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S22 - Side Stepping Skills]") + Len("[SPECIAL SKILLS :  S22 - Side Stepping Skills]"), 1)
                PlayerInfo_Edit.S23.Checked = Mid(ReadData, InStr(ReadData, "[SPECIAL SKILLS :  S23 - Supper-Sub]") + Len("[SPECIAL SKILLS :  S23 - Supper-Sub]"), 1)

                '                                             ' PLAYING STYLES . . 

                PlayerInfo_Edit.P01.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P01 - Classic NO.10]") + Len("[PLAYING STYLES :  P01 - Classic NO.10]"), 1)
                ' Playing styles use the same one-character Boolean format as the special skills,
                ' with the same double space after the colon in each tag.
                PlayerInfo_Edit.P02.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P02 - Anchor Man]") + Len("[PLAYING STYLES :  P02 - Anchor Man]"), 1)
                PlayerInfo_Edit.P03.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P03 - TrickSter]") + Len("[PLAYING STYLES :  P03 - TrickSter]"), 1)
                PlayerInfo_Edit.P04.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P04 - Darting Run]") + Len("[PLAYING STYLES :  P04 - Darting Run]"), 1)
                PlayerInfo_Edit.P05.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P05 - Mazing Run]") + Len("[PLAYING STYLES :  P05 - Mazing Run]"), 1)
                PlayerInfo_Edit.P06.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P06 - PinPoint Pass]") + Len("[PLAYING STYLES :  P06 - PinPoint Pass]"), 1)
                PlayerInfo_Edit.P07.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P07 - Early Cross]") + Len("[PLAYING STYLES :  P07 - Early Cross]"), 1)
                PlayerInfo_Edit.P08.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P08 - Box To Box]") + Len("[PLAYING STYLES :  P08 - Box To Box]"), 1)
                PlayerInfo_Edit.P09.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P09 - Cut Back Pass]") + Len("[PLAYING STYLES :  P09 - Cut Back Pass]"), 1)
                ' The number inside each tag is part of the matched text, so "P10" and "P01" are
                ' told apart by the whole tag and never confused.
                PlayerInfo_Edit.P10.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P10 - Incisive Run]") + Len("[PLAYING STYLES :  P10 - Incisive Run]"), 1)
                PlayerInfo_Edit.P11.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P11 - Long Ranger]") + Len("[PLAYING STYLES :  P11 - Long Ranger]"), 1)
                PlayerInfo_Edit.P12.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P12 - Enforcer]") + Len("[PLAYING STYLES :  P12 - Enforcer]"), 1)
                PlayerInfo_Edit.P13.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P13 - Goal Poacher]") + Len("[PLAYING STYLES :  P13 - Goal Poacher]"), 1)
                PlayerInfo_Edit.P14.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P14 - Dummy Run]") + Len("[PLAYING STYLES :  P14 - Dummy Run]"), 1)
                PlayerInfo_Edit.P15.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P15 - Free Doaming]") + Len("[PLAYING STYLES :  P15 - Free Doaming]"), 1)
                PlayerInfo_Edit.P16.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P16 - Extra Attacker]") + Len("[PLAYING STYLES :  P16 - Extra Attacker]"), 1)
                PlayerInfo_Edit.P17.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P17 - Chasting Back]") + Len("[PLAYING STYLES :  P17 - Chasting Back]"), 1)
                PlayerInfo_Edit.P18.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P18 - Talisman]") + Len("[PLAYING STYLES :  P18 - Talisman]"), 1)
                PlayerInfo_Edit.P19.Checked = Mid(ReadData, InStr(ReadData, "[PLAYING STYLES :  P19 - Fox In The Box]") + Len("[PLAYING STYLES :  P19 - Fox In The Box]"), 1)
                '                                             ' Boot / Motion . . 
                If InStr(ReadData, "[PLAYER BOOT]") Then
                    ' The boot id is found the same way as the other list indexes. It may be up to
                    ' 10 characters before its line ends.
                    firstIndex = InStr(ReadData, "[PLAYER BOOT]") + Len("[PLAYER BOOT]")
                    LastIndex = 1
                    For i = 1 To 10
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    ' For example, "[PLAYER BOOT]4" followed by CR finds the CR at i = 1, copies
                    ' "4" and selects item 4. A one-digit value is handled because the first
                    ' scanned position is exactly where its CR sits.
                    PlayerInfo_Edit.PL_Boot_bx.SelectedIndex = Mid(ReadData, InStr(ReadData, "[PLAYER BOOT]") + Len("[PLAYER BOOT]"), LastIndex)
                End If
                ' Each motion tag selects a list index using the 10-character scan. "[MOTION :
                ' Dribble]12" followed by CR finds the CR at i = 2 and selects item 12.
                If InStr(ReadData, "[MOTION : Dribble]") Then
                    firstIndex = InStr(ReadData, "[MOTION : Dribble]") + Len("[MOTION : Dribble]")
                    LastIndex = 1
                    For i = 1 To 10
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    PlayerInfo_Edit.Dribble.SelectedIndex = Mid(ReadData, InStr(ReadData, "[MOTION : Dribble]") + Len("[MOTION : Dribble]"), LastIndex)
                End If
                If InStr(ReadData, "[MOTION : FreeKick]") Then
                    firstIndex = InStr(ReadData, "[MOTION : FreeKick]") + Len("[MOTION : FreeKick]")
                    LastIndex = 1
                    For i = 1 To 10
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If

                    Next
                    ' The free-kick motion index is read like the dribble one. A value that is not
                    ' numeric throws InvalidCastException at this assignment.
                    PlayerInfo_Edit.FreeKick.SelectedIndex = Mid(ReadData, InStr(ReadData, "[MOTION : FreeKick]") + Len("[MOTION : FreeKick]"), LastIndex)
                End If
                If InStr(ReadData, "[MOTION : Penalty]") Then
                    firstIndex = InStr(ReadData, "[MOTION : Penalty]") + Len("[MOTION : Penalty]")
                    LastIndex = 1
                    For i = 1 To 10
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    ' The penalty motion index is read the same way, and an index beyond the
                    ' list's items throws ArgumentOutOfRangeException.
                    PlayerInfo_Edit.Penalty.SelectedIndex = Mid(ReadData, InStr(ReadData, "[MOTION : Penalty]") + Len("[MOTION : Penalty]"), LastIndex)
                End If
                If InStr(ReadData, "[MOTION : Dropkick]") Then
                    firstIndex = InStr(ReadData, "[MOTION : Dropkick]") + Len("[MOTION : Dropkick]")
                    LastIndex = 1
                    For i = 1 To 10
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    ' The drop-kick motion index follows the same scan-and-select pattern as the
                    ' motions above.
                    PlayerInfo_Edit.Dropkick.SelectedIndex = Mid(ReadData, InStr(ReadData, "[MOTION : Dropkick]") + Len("[MOTION : Dropkick]"), LastIndex)
                End If
                ' "[MOTION : Celebrate1]" and "[MOTION : Celebrate2]" differ in the digit before
                ' the closing bracket, so neither search matches the other's tag.
                If InStr(ReadData, "[MOTION : Celebrate1]") Then
                    firstIndex = InStr(ReadData, "[MOTION : Celebrate1]") + Len("[MOTION : Celebrate1]")
                    LastIndex = 1
                    For i = 1 To 10
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    PlayerInfo_Edit.Celeb1.SelectedIndex = Mid(ReadData, InStr(ReadData, "[MOTION : Celebrate1]") + Len("[MOTION : Celebrate1]"), LastIndex)
                End If
                If InStr(ReadData, "[MOTION : Celebrate2]") Then
                    firstIndex = InStr(ReadData, "[MOTION : Celebrate2]") + Len("[MOTION : Celebrate2]")
                    LastIndex = 1
                    For i = 1 To 10
                        Findingtext = Mid(ReadData, firstIndex + i, 1)
                        If Findingtext = vbCr Then
                            LastIndex = i
                            Exit For
                        End If
                    Next
                    ' This second celebration is the last field read; once it is set, every tag
                    ' that was found has been copied into its control.
                    PlayerInfo_Edit.Celeb2.SelectedIndex = Mid(ReadData, InStr(ReadData, "[MOTION : Celebrate2]") + Len("[MOTION : Celebrate2]"), LastIndex)
                End If
            Else
                ' This is reached only when the header does not match, so no tag is read and no
                ' player control is changed. MsgBox is modal, so the label below updates only
                ' after the message is closed.
                MsgBox("Invalid DataFile Imported , Maybe It has invalid encryption", MsgBoxStyle.Critical)
                ' The progress label is the only control this path changes, which leaves the
                ' form's other fields as they were before the import.
                PlayerInfo_Edit.lblimportProg.Text = "Invalid"
            End If

        End Function
    End Class
End Class
