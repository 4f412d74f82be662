Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports System.Runtime.Serialization.Formatters.Binary


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Partial Public Class TeamImport_Export
        ''' <summary>
        ''' Fills the form's fields from an exported team text. Returns True once the header matched
        ''' and every tag present has been applied, and False only when the header does not match. A
        ''' value that fails to convert throws out of this function, and the fields set before it
        ''' stay changed. The result type is not declared, so callers get a boxed Boolean.
        ''' </summary>
        Public Shared Function Import(ByVal str As String)
            'Import Custom Team-----------------------------------------------------------------------------------------------
            Dim i, j, k As Integer

            ' 47 is exactly the length of the header literal checked next, so changing the header
            ' text means changing this count too. A text shorter than 47 characters gives a
            ' shorter piece and fails the check.
            Dim Header As String = Mid(str, 1, 47)
            ' Only these first 47 characters are compared. Nothing else in the text is checked
            ' before the fields are written.
            If Header = "### Data From Of Manager 2012 By JohnSample ###" Then

                'English---------------------------------------------------
                If InStr(str, "[English]") Then
                    ' i is the position of the first value character, just past the tag. Example:
                    ' "[English]" is 9 characters, so if found at 48 then i = 57.
                    i = InStr(str, "[English]") + Len("[English]")
                    ' k = 1 is the fallback length. If no line end (CR) turns up within the scan,
                    ' only the first character of the value is taken.
                    k = 1
                    ' The scan tests positions i+1 to i+25 and never i itself, so a value is
                    ' always at least one character. For "Arsenal" CR LF starting at 57, the CR
                    ' sits at 64 = i+7, so k = 7. Names longer than 25 characters fall back to a
                    ' single character. An empty value is not detected: the text read then runs to
                    ' the end of the next line.
                    For j = 1 To 25
                        ' Mid returns an empty string once i + j runs past the end of str. So a
                        ' value at the very end of the text, with no line end after it, never
                        ' matches vbCr. The loop simply runs out and k keeps its fallback of 1,
                        ' without an exception.
                        Dim a As String = Mid(str, i + j, 1)
                        ' Only a carriage return ends a value. A text saved with bare LF line ends
                        ' has no CR at all, so every field in it is read as its first character.
                        ' Spaces and tabs before the CR stay in the value: "Arsenal " CR LF gives
                        ' k = 8, and the trailing space reaches the text box.
                        If a = vbCr Then
                            ' j is the distance from the value's first character to the CR, which
                            ' is also the number of characters in between, because the value runs
                            ' from i to i + j - 1. That is why k can be passed straight to Mid as
                            ' a length.
                            k = j
                            ' Leaving at the first CR keeps k at the nearest line end. Without the
                            ' exit, a later CR inside the window would overwrite k and pull the
                            ' following line into the value. For example, "Ann" CR LF "Bo" CR
                            ' would give k = 7 instead of 3.
                            Exit For
                        End If
                    Next
                    ' Mid starts at i and takes k characters, ending just before the line end.
                    MainForm.txtEnglish.Text = Mid(str, InStr(str, "[English]") + Len("[English]"), k)
                End If

                'French-----------------------------------------------------
                If InStr(str, "[French]") Then
                    ' InStr returns only the first match, so if "[French]" appears twice the
                    ' second value is ignored. The search covers the whole text, so tags may come
                    ' in any order after the header. Only the order of these blocks decides which
                    ' control is written first.
                    i = InStr(str, "[French]") + Len("[French]")
                    ' Resetting k for each tag matters because every block shares i, j and k.
                    ' Without it, a value whose CR is not found would be read with the length left
                    ' over from the previous field instead of the one-character fallback.
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' The start is looked up again with InStr instead of reusing i, and both give
                    ' the same position. Each tag literal therefore appears three times in its
                    ' block, and all three copies have to change together, or the scan and the
                    ' read would use different places.
                    MainForm.txtFrench.Text = Mid(str, InStr(str, "[French]") + Len("[French]"), k)
                End If

                'German------------------------------------------------
                If InStr(str, "[German]") Then
                    ' Worked case: "[German]" is 8 characters, so with the tag found at 200, i =
                    ' 208. For "Müller" followed by CR LF, the CR sits at 214 = i + 6, so k = 6
                    ' and Mid reads positions 208 to 213.
                    i = InStr(str, "[German]") + Len("[German]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' The text is assigned as a string with no conversion, so digits, punctuation
                    ' and any script are accepted in the name boxes. Only the 25-character window
                    ' limits what is read. A text box raises TextChanged when its text changes, so
                    ' any handlers on these boxes run during the import.
                    MainForm.txtGerman.Text = Mid(str, InStr(str, "[German]") + Len("[German]"), k)
                End If

                'Italian-----------------------------------------------------
                If InStr(str, "[Italian]") Then
                    ' The If just above enters this block only when InStr gave a nonzero position,
                    ' which Visual Basic treats as True. A missing tag gives 0, the block is
                    ' skipped, and txtItalian keeps whatever it showed before.
                    i = InStr(str, "[Italian]") + Len("[Italian]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' The longest name read whole is exactly 25 characters, because its CR sits at
                    ' i + 25, the last position the loop tests. At 26 characters the CR lies at i
                    ' + 26, outside the window, and only the first letter is written.
                    MainForm.txtItalian.Text = Mid(str, InStr(str, "[Italian]") + Len("[Italian]"), k)
                End If

                'Spanish------------------------------------------------------
                If InStr(str, "[Spanish]") Then
                    ' "[Spanish (Mex)]" does not contain "[Spanish]", because only in the plain
                    ' tag does the closing bracket follow the name directly. So this search never
                    ' lands on the Mexican Spanish line, and the two boxes cannot pick up each
                    ' other's value. The same holds for "[English]" and "[English (USA)]".
                    i = InStr(str, "[Spanish]") + Len("[Spanish]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.txtSpanish.Text = Mid(str, InStr(str, "[Spanish]") + Len("[Spanish]"), k)
                End If

                'Japanese--------------------------------------------------
                If InStr(str, "[Japanese]") Then
                    ' Positions count UTF-16 characters, not bytes, so a Japanese name of 10
                    ' characters uses 10 of the 25 allowed. A character outside the basic plane
                    ' counts as two.
                    i = InStr(str, "[Japanese]") + Len("[Japanese]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.txtJapanese.Text = Mid(str, InStr(str, "[Japanese]") + Len("[Japanese]"), k)
                End If

                'Korean-------------------------------------------------------
                If InStr(str, "[Korean]") Then
                    i = InStr(str, "[Korean]") + Len("[Korean]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.txtKorean.Text = Mid(str, InStr(str, "[Korean]") + Len("[Korean]"), k)
                End If

                'Chinese----------------------------------------------------
                If InStr(str, "[Chinese]") Then
                    i = InStr(str, "[Chinese]") + Len("[Chinese]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.txtChinese.Text = Mid(str, InStr(str, "[Chinese]") + Len("[Chinese]"), k)
                End If

                'English (Usa)-------------------------------------------
                If InStr(str, "[English (USA)]") Then
                    ' With "[English (USA)]" found at 300, i = 315. A CR at 327 is at i + 12, so k
                    ' = 12 and twelve characters are read.
                    i = InStr(str, "[English (USA)]") + Len("[English (USA)]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' Same 25-character limit as the other names. The tag is 15 characters long,
                    ' so i lies 15 past the tag start.
                    MainForm.txtEnUsa.Text = Mid(str, InStr(str, "[English (USA)]") + Len("[English (USA)]"), k)
                End If

                'Polish------------------------------------------------
                If InStr(str, "[Polish]") Then
                    i = InStr(str, "[Polish]") + Len("[Polish]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.txtPolish.Text = Mid(str, InStr(str, "[Polish]") + Len("[Polish]"), k)
                End If

                'Portoguese----------------------------------------------
                If InStr(str, "[Portoguese]") Then
                    ' The tag is matched exactly as spelled here, character for character. A tag
                    ' written any other way is not found, and txtPortoguse is left unchanged.
                    i = InStr(str, "[Portoguese]") + Len("[Portoguese]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.txtPortoguse.Text = Mid(str, InStr(str, "[Portoguese]") + Len("[Portoguese]"), k)
                End If

                'Spanish (Mex)---------------------------------------------
                If InStr(str, "[Spanish (Mex)]") Then
                    ' "[Spanish (Mex)]" is also 15 characters, so a tag at 400 gives i = 415. A
                    ' name of 25 characters would have its CR at 440.
                    i = InStr(str, "[Spanish (Mex)]") + Len("[Spanish (Mex)]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.txtSpanMexico.Text = Mid(str, InStr(str, "[Spanish (Mex)]") + Len("[Spanish (Mex)]"), k)
                End If

                'Russian-----------------------------------------------
                If InStr(str, "[Russian]") Then
                    i = InStr(str, "[Russian]") + Len("[Russian]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.txtRussian.Text = Mid(str, InStr(str, "[Russian]") + Len("[Russian]"), k)
                End If

                'Greek---------------------------------------------------
                If InStr(str, "[Greek]") Then
                    ' "[Greek]" and "[Dutch]" are the shortest language tags, at 7 characters.
                    ' With the tag at 500 the value starts at 507.
                    i = InStr(str, "[Greek]") + Len("[Greek]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.txtGreek.Text = Mid(str, InStr(str, "[Greek]") + Len("[Greek]"), k)
                End If

                'Swedish-------------------------------------------------
                If InStr(str, "[Swedish]") Then
                    i = InStr(str, "[Swedish]") + Len("[Swedish]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.txtSwedish.Text = Mid(str, InStr(str, "[Swedish]") + Len("[Swedish]"), k)
                End If

                'Dutch------------------------------------------------------
                If InStr(str, "[Dutch]") Then
                    i = InStr(str, "[Dutch]") + Len("[Dutch]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.txtDutch.Text = Mid(str, InStr(str, "[Dutch]") + Len("[Dutch]"), k)
                End If

                'Portuguese (Brazilian)-----------------------------------------------------------
                If InStr(str, "[Portuguese (Brazilian)]") Then
                    ' This is the longest language tag, at 24 characters. A tag found at 600 puts
                    ' the value at 624, and the 25-character window then covers positions 625 to
                    ' 649.
                    i = InStr(str, "[Portuguese (Brazilian)]") + Len("[Portuguese (Brazilian)]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.txtPortugBrazil.Text = Mid(str, InStr(str, "[Portuguese (Brazilian)]") + Len("[Portuguese (Brazilian)]"), k)
                End If

                'Turkish-------------------------------------------------------------------------
                If InStr(str, "[Turkish]") Then
                    i = InStr(str, "[Turkish]") + Len("[Turkish]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.txtTurkish.Text = Mid(str, InStr(str, "[Turkish]") + Len("[Turkish]"), k)
                End If

                'Unnamed_1--------------------------------------------------------------------------------------------
                If InStr(str, "[Unnamed_1]") Then
                    ' The two Unnamed fields use the same 25-character name rule as the language
                    ' boxes. They write plain text, with no conversion, to UN_1 and UN_2.
                    i = InStr(str, "[Unnamed_1]") + Len("[Unnamed_1]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.UN_1.Text = Mid(str, InStr(str, "[Unnamed_1]") + Len("[Unnamed_1]"), k)
                End If

                'Unnamed_2----------------------------------------------------------------------
                If InStr(str, "[Unnamed_2]") Then
                    i = InStr(str, "[Unnamed_2]") + Len("[Unnamed_2]")
                    k = 1
                    For j = 1 To 25
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.UN_2.Text = Mid(str, InStr(str, "[Unnamed_2]") + Len("[Unnamed_2]"), k)
                End If

                'TEXTURE ID-------------------------------------------------------------------------
                If InStr(str, "[TEXTURE ID]") Then
                    ' "[TEXTURE ID]" is 12 characters, so with the tag at 700, i = 712. For "15"
                    ' CR the CR sits at 714 = i + 2, so k = 2 and the text "15" is converted to
                    ' index 15.
                    i = InStr(str, "[TEXTURE ID]") + Len("[TEXTURE ID]")
                    k = 1
                    ' The limit of 4 lets a value of up to 4 characters be read whole. Any longer
                    ' value is cut to its first character.
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' The text is converted implicitly to an Integer. Non-numeric text throws
                    ' InvalidCastException, and a number outside -1 to Items.Count-1 throws
                    ' ArgumentOutOfRangeException.
                    MainForm.KitTextureID.SelectedIndex = Mid(str, InStr(str, "[TEXTURE ID]") + Len("[TEXTURE ID]"), k)
                End If

                '----------------------------------------------------------------------------------
                'GK1------------------------------------------------------------------------------
                'Model -------------------------------------------------------------------------
                If InStr(str, "{GK}[MODEL]") Then
                    ' The kit prefix is part of each searched literal, so "{GK}[MODEL]",
                    ' "{PL1}[MODEL]" and "{PL2}[MODEL]" are distinct, and each finds its own line.
                    ' "{GK}[MODEL]" is 11 characters, so a tag at 800 gives i = 811.
                    i = InStr(str, "{GK}[MODEL]") + Len("{GK}[MODEL]")
                    k = 1
                    ' A model value can be up to 4 characters, for example "[MODEL]12" CR LF gives
                    ' "12".
                    For j = 1 To 4
                        ' A model value of 5 or more characters, such as "12345", has no CR within
                        ' i + 1 to i + 4. k then stays 1 and only "1" is converted.
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' The text is converted to the type of Value. Non-numeric text or a number
                    ' outside the control's allowed range throws.
                    MainForm.GK_KitModel_Numer.Value = Mid(str, InStr(str, "{GK}[MODEL]") + Len("{GK}[MODEL]"), k)
                End If
                'Name--------------------------------------------------------------------------------------
                If InStr(str, "{GK}[NAME]") Then
                    ' "{GK}[NAME]" is 10 characters. For "1" CR the CR sits at i + 1, so k = 1 and
                    ' the single character "1" is passed on for conversion.
                    i = InStr(str, "{GK}[NAME]") + Len("{GK}[NAME]")
                    k = 1
                    ' The limit is 3 here, so flag text must be at most 3 characters. Longer text
                    ' is cut to its first character before the Boolean conversion.
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' Checked takes the text converted to Boolean. Text that does not convert
                    ' throws, and the fields set before this one stay changed.
                    MainForm.GK_Name_OnOff.Checked = Mid(str, InStr(str, "{GK}[NAME]") + Len("{GK}[NAME]"), k)
                End If

                'Name------------------------------------------------------------------------------------
                If InStr(str, "{GK}[Y]") Then
                    ' The GK name Y, S and C values each use a 4-character scan.
                    i = InStr(str, "{GK}[Y]") + Len("{GK}[Y]")
                    k = 1
                    ' Worked case: "-45" followed by CR puts the CR at i + 3, so k = 3 and "-45"
                    ' is converted. The minus sign counts toward the four characters, which leaves
                    ' three digits for a negative value.
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' The converted number must fit the control's range, or the import stops here
                    ' with an exception.
                    MainForm.GK_NameY.Value = Mid(str, InStr(str, "{GK}[Y]") + Len("{GK}[Y]"), k)
                End If

                'Name-----------------------------------------------------------------------------
                If InStr(str, "{GK}[S]") Then
                    ' "{GK}[S]" is not found inside "{GK}[SHORT NUMBER S]", because the search
                    ' needs the closing bracket right after the S. The name size and the short
                    ' number size therefore never read each other's line.
                    i = InStr(str, "{GK}[S]") + Len("{GK}[S]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' The text is turned into a number before it reaches Value, so "12" and "012"
                    ' give the same result. Leading zeros still count toward the four characters
                    ' the scan allows.
                    MainForm.GK_NameS.Value = Mid(str, InStr(str, "{GK}[S]") + Len("{GK}[S]"), k)
                End If

                'Name----------------------------------------------------------------------------------------------
                If InStr(str, "{GK}[C]") Then
                    ' In the same way, "{GK}[C]" needs "]" straight after the C, so no other GK
                    ' tag can satisfy this search.
                    i = InStr(str, "{GK}[C]") + Len("{GK}[C]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.GK_NameC.Value = Mid(str, InStr(str, "{GK}[C]") + Len("{GK}[C]"), k)
                End If

                'KIT STYLE-------------------------------------------------------------------
                If InStr(str, "{GK}[KIT STYLE]") Then
                    ' "{GK}[KIT STYLE]" is 15 characters. With the tag at 900, i = 915, and "12"
                    ' CR gives k = 2 and index 12.
                    i = InStr(str, "{GK}[KIT STYLE]") + Len("{GK}[KIT STYLE]")
                    k = 1
                    ' The kit style index is limited to 3 characters, so indexes from 0 to 999 can
                    ' be written.
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' The index must exist in the list. -1 clears the selection, and anything
                    ' beyond the last item throws.
                    MainForm.GK_KitStyle_cmb.SelectedIndex = Mid(str, InStr(str, "{GK}[KIT STYLE]") + Len("{GK}[KIT STYLE]"), k)
                End If

                'BACK NUMBER------------------------------------------------------------------------------------
                'Y---------------------------------------------------------
                If InStr(str, "{GK}[BACK NUMBER Y]") Then
                    ' The back and front number positions read up to 4 characters each, for
                    ' example "-120" or "1500".
                    i = InStr(str, "{GK}[BACK NUMBER Y]") + Len("{GK}[BACK NUMBER Y]")
                    k = 1
                    ' For "1500" CR the CR is at i + 4, the last position tested, so k = 4 and the
                    ' full number is read. "-1500" has its CR at i + 5, so it is read as "-",
                    ' which does not convert and throws.
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.GK_BackNumberY.Value = Mid(str, InStr(str, "{GK}[BACK NUMBER Y]") + Len("{GK}[BACK NUMBER Y]"), k)
                End If

                'S--------------------------------------------------------------
                If InStr(str, "{GK}[BACK NUMBER S]") Then
                    ' This tag differs from "{GK}[BACK NUMBER Y]" only in its final letter. Both
                    ' are searched as whole literals, so each finds its own line whichever comes
                    ' first in the text.
                    i = InStr(str, "{GK}[BACK NUMBER S]") + Len("{GK}[BACK NUMBER S]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.GK_BackNumberS.Value = Mid(str, InStr(str, "{GK}[BACK NUMBER S]") + Len("{GK}[BACK NUMBER S]"), k)
                End If
                '================================================================
                'FRONT NUMBER ---------------------------------------------------------------------------------
                'ON-------------------------------------------------------
                If InStr(str, "{GK}[FRONT NUMBER ON]") Then
                    ' Checked takes the text through Visual Basic's string-to-Boolean conversion.
                    ' "True" and "False" parse as words, and numeric text gives False for zero and
                    ' True otherwise. Since only 3 characters are read, "0", "1" or "-1" come
                    ' through whole, while "True" is cut to "T" and throws InvalidCastException.
                    i = InStr(str, "{GK}[FRONT NUMBER ON]") + Len("{GK}[FRONT NUMBER ON]")
                    k = 1
                    ' Like the name switch, this flag is read with a 3-character limit.
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' Checked is set before the front number X, Y and S below. So anything that
                    ' reacts to the check box changing still sees the X, Y and S values from
                    ' before the import at that moment.
                    MainForm.GK_FrontNumber_OnOff.Checked = Mid(str, InStr(str, "{GK}[FRONT NUMBER ON]") + Len("{GK}[FRONT NUMBER ON]"), k)
                End If

                'X--------------------------------------------------------------------------------
                If InStr(str, "{GK}[FRONT NUMBER X]") Then
                    ' "{GK}[FRONT NUMBER X]" is 20 characters, so a tag at 1000 gives i = 1020.
                    ' "35" CR, with its CR at 1022, gives k = 2.
                    i = InStr(str, "{GK}[FRONT NUMBER X]") + Len("{GK}[FRONT NUMBER X]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.GK_FrontNumberX.Value = Mid(str, InStr(str, "{GK}[FRONT NUMBER X]") + Len("{GK}[FRONT NUMBER X]"), k)
                End If

                'Y------------------------------------------------------------------------------------
                If InStr(str, "{GK}[FRONT NUMBER Y]") Then
                    i = InStr(str, "{GK}[FRONT NUMBER Y]") + Len("{GK}[FRONT NUMBER Y]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.GK_FrontNumberY.Value = Mid(str, InStr(str, "{GK}[FRONT NUMBER Y]") + Len("{GK}[FRONT NUMBER Y]"), k)
                End If

                'S-----------------------------------------------------------------------------------------
                If InStr(str, "{GK}[FRONT NUMBER S]") Then
                    i = InStr(str, "{GK}[FRONT NUMBER S]") + Len("{GK}[FRONT NUMBER S]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.GK_FrontNumberS.Value = Mid(str, InStr(str, "{GK}[FRONT NUMBER S]") + Len("{GK}[FRONT NUMBER S]"), k)
                End If
                '==================================================================================
                If InStr(str, "{GK}[SHORT NUMBER SIDE]") Then
                    ' "{GK}[SHORT NUMBER SIDE]" is 23 characters. With the tag at 1100, i = 1123,
                    ' and "1" CR gives k = 1, which selects the second item of the list.
                    i = InStr(str, "{GK}[SHORT NUMBER SIDE]") + Len("{GK}[SHORT NUMBER SIDE]")
                    k = 1
                    ' A short number value longer than 3 characters, such as "1000", is cut to
                    ' "1".
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' The side is converted to a list index and has to be a valid item position.
                    MainForm.GK_ShorNum_Side.SelectedIndex = Mid(str, InStr(str, "{GK}[SHORT NUMBER SIDE]") + Len("{GK}[SHORT NUMBER SIDE]"), k)
                End If

                'X-------------------------------------------------------------------------------
                If InStr(str, "{GK}[SHORT NUMBER X]") Then
                    ' Short number X, Y and S share the 3-character limit of the side. "-10" fits,
                    ' with its CR at i + 3. "-100" has its CR at i + 4, outside the scan, so it is
                    ' read as "-", which does not convert and throws.
                    i = InStr(str, "{GK}[SHORT NUMBER X]") + Len("{GK}[SHORT NUMBER X]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.GK_ShorNumX.Value = Mid(str, InStr(str, "{GK}[SHORT NUMBER X]") + Len("{GK}[SHORT NUMBER X]"), k)
                End If

                'Y---------------------------------------------------------------------------------
                If InStr(str, "{GK}[SHORT NUMBER Y]") Then
                    i = InStr(str, "{GK}[SHORT NUMBER Y]") + Len("{GK}[SHORT NUMBER Y]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.GK_ShorNumY.Value = Mid(str, InStr(str, "{GK}[SHORT NUMBER Y]") + Len("{GK}[SHORT NUMBER Y]"), k)
                End If

                'S------------------------------------------------------------------------------------
                If InStr(str, "{GK}[SHORT NUMBER S]") Then
                    i = InStr(str, "{GK}[SHORT NUMBER S]") + Len("{GK}[SHORT NUMBER S]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.GK_ShorNumS.Value = Mid(str, InStr(str, "{GK}[SHORT NUMBER S]") + Len("{GK}[SHORT NUMBER S]"), k)
                End If

                '----------------------------------------------------------------------------------
                'PL1------------------------------------------------------------------------------
                If InStr(str, "{PL1}[MODEL]") Then
                    ' The PL1 section repeats the GK layout with "{PL1}" in front of every tag.
                    ' "{PL1}" is one character longer than "{GK}", so each value starts one
                    ' position further from its tag start than the matching GK value; for example,
                    ' "{PL1}[MODEL]" is 12 characters.
                    i = InStr(str, "{PL1}[MODEL]") + Len("{PL1}[MODEL]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' Here Mid starts from i directly instead of a second InStr. The position is
                    ' the same, so the result matches the other blocks.
                    MainForm.PL1_KitModel_Numer.Value = Mid(str, i, k)
                End If
                ' This is its own If, not nested in the model block, so a text without
                ' "{PL1}[MODEL]" still has its PL1 name switch applied.
                If InStr(str, "{PL1}[NAME]") Then
                    i = InStr(str, "{PL1}[NAME]") + Len("{PL1}[NAME]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' For "0" CR, k = 1 and "0" converts to False, which clears the check box. "1"
                    ' or "-1" set it.
                    MainForm.PL1_Name_OnOff.Checked = Mid(str, i, k)
                End If
                'Name Y --------------------------------------------------------------------------
                If InStr(str, "{PL1}[Y]") Then
                    ' Each of these three name values reads up to four characters. "{PL1}[Y]" is 8
                    ' characters, so with the tag at 1150 the value begins at 1158.
                    i = InStr(str, "{PL1}[Y]") + Len("{PL1}[Y]")
                    k = 1
                    ' The PL1 name Y, S and C values use the same 4-character scan as the GK ones.
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL1_NameY.Value = Mid(str, InStr(str, "{PL1}[Y]") + Len("{PL1}[Y]"), k)
                End If

                'Name S-------------------------------------------------------------------------------
                If InStr(str, "{PL1}[S]") Then
                    i = InStr(str, "{PL1}[S]") + Len("{PL1}[S]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL1_NameS.Value = Mid(str, InStr(str, "{PL1}[S]") + Len("{PL1}[S]"), k)
                End If

                'NAME C----------------------------------------------------------------------------------------------
                If InStr(str, "{PL1}[C]") Then
                    i = InStr(str, "{PL1}[C]") + Len("{PL1}[C]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL1_NameC.Value = Mid(str, InStr(str, "{PL1}[C]") + Len("{PL1}[C]"), k)
                End If

                'StyLE----------------------------------------------------------------------------
                If InStr(str, "{PL1}[KIT STYLE]") Then
                    ' The PL1 kit style has the same 3-character, valid-index rule as the GK kit
                    ' style.
                    i = InStr(str, "{PL1}[KIT STYLE]") + Len("{PL1}[KIT STYLE]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL1_KitStyle_cmb.SelectedIndex = Mid(str, InStr(str, "{PL1}[KIT STYLE]") + Len("{PL1}[KIT STYLE]"), k)
                End If

                'BACK NUMBER------------------------------------------------------------------------------------
                'Y---------------------------------------------------------
                If InStr(str, "{PL1}[BACK NUMBER Y]") Then
                    ' "{PL1}[BACK NUMBER Y]" is 20 characters, so a tag at 1200 gives i = 1220.
                    ' "250" CR, with its CR at 1223, gives k = 3.
                    i = InStr(str, "{PL1}[BACK NUMBER Y]") + Len("{PL1}[BACK NUMBER Y]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL1_BackNumberY.Value = Mid(str, InStr(str, "{PL1}[BACK NUMBER Y]") + Len("{PL1}[BACK NUMBER Y]"), k)
                End If

                'S------------------------------------------------------
                If InStr(str, "{PL1}[BACK NUMBER S]") Then
                    i = InStr(str, "{PL1}[BACK NUMBER S]") + Len("{PL1}[BACK NUMBER S]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL1_BackNumberS.Value = Mid(str, InStr(str, "{PL1}[BACK NUMBER S]") + Len("{PL1}[BACK NUMBER S]"), k)
                End If
                '=======================================================================================
                'FRONT NUMBER---------------------------------------------------------------------------------------------
                'ON-------------------------------------------------------------------------
                If InStr(str, "{PL1}[FRONT NUMBER ON]") Then
                    ' The PL1 front number flag must be at most 3 characters and convert to
                    ' Boolean.
                    i = InStr(str, "{PL1}[FRONT NUMBER ON]") + Len("{PL1}[FRONT NUMBER ON]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' If this flag text fails to convert, the PL1 back number fields above are
                    ' already set. The PL1 front number position fields and everything after them
                    ' keep their previous values.
                    MainForm.PL1_FrontNumber_OnOff.Checked = Mid(str, InStr(str, "{PL1}[FRONT NUMBER ON]") + Len("{PL1}[FRONT NUMBER ON]"), k)
                End If

                'X---------------------------------------------------------------------------------
                If InStr(str, "{PL1}[FRONT NUMBER X]") Then
                    ' "{PL1}[FRONT NUMBER X]" is 21 characters, one more than its GK counterpart,
                    ' so with the tag at 1250 the value starts at 1271.
                    i = InStr(str, "{PL1}[FRONT NUMBER X]") + Len("{PL1}[FRONT NUMBER X]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL1_FrontNumberX.Value = Mid(str, InStr(str, "{PL1}[FRONT NUMBER X]") + Len("{PL1}[FRONT NUMBER X]"), k)
                End If

                'Y-----------------------------------------------------------------------------------
                If InStr(str, "{PL1}[FRONT NUMBER Y]") Then
                    i = InStr(str, "{PL1}[FRONT NUMBER Y]") + Len("{PL1}[FRONT NUMBER Y]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL1_FrontNumberY.Value = Mid(str, InStr(str, "{PL1}[FRONT NUMBER Y]") + Len("{PL1}[FRONT NUMBER Y]"), k)
                End If

                'S--------------------------------------------------------------------------------------
                If InStr(str, "{PL1}[FRONT NUMBER S]") Then
                    i = InStr(str, "{PL1}[FRONT NUMBER S]") + Len("{PL1}[FRONT NUMBER S]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL1_FrontNumberS.Value = Mid(str, InStr(str, "{PL1}[FRONT NUMBER S]") + Len("{PL1}[FRONT NUMBER S]"), k)
                End If

                '==================================================================================
                'SHORT NUMBER-------------------------------------------------------------------------------------------
                'SIDE-----------------------------------------------------------------------
                If InStr(str, "{PL1}[SHORT NUMBER SIDE]") Then
                    ' The PL1 short number fields use a 3-character limit, matching GK.
                    i = InStr(str, "{PL1}[SHORT NUMBER SIDE]") + Len("{PL1}[SHORT NUMBER SIDE]")
                    ' "{PL1}[SHORT NUMBER SIDE]" is 24 characters. The three-character window
                    ' allows indexes up to 999, but any index beyond the list's last item throws.
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL1_ShorNum_Side.SelectedIndex = Mid(str, InStr(str, "{PL1}[SHORT NUMBER SIDE]") + Len("{PL1}[SHORT NUMBER SIDE]"), k)
                End If

                'X---------------------------------------------------------------------------------
                If InStr(str, "{PL1}[SHORT NUMBER X]") Then
                    ' As with GK, "150" is read whole with its CR at i + 3. "1500" is read as "1",
                    ' so the control gets 1 with no error.
                    i = InStr(str, "{PL1}[SHORT NUMBER X]") + Len("{PL1}[SHORT NUMBER X]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL1_ShorNumX.Value = Mid(str, InStr(str, "{PL1}[SHORT NUMBER X]") + Len("{PL1}[SHORT NUMBER X]"), k)
                End If

                'Y-----------------------------------------------------------------------------------------
                If InStr(str, "{PL1}[SHORT NUMBER Y]") Then
                    i = InStr(str, "{PL1}[SHORT NUMBER Y]") + Len("{PL1}[SHORT NUMBER Y]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL1_ShorNumY.Value = Mid(str, InStr(str, "{PL1}[SHORT NUMBER Y]") + Len("{PL1}[SHORT NUMBER Y]"), k)
                End If

                'S--------------------------------------------------------------------------------------
                If InStr(str, "{PL1}[SHORT NUMBER S]") Then
                    i = InStr(str, "{PL1}[SHORT NUMBER S]") + Len("{PL1}[SHORT NUMBER S]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL1_ShorNumS.Value = Mid(str, InStr(str, "{PL1}[SHORT NUMBER S]") + Len("{PL1}[SHORT NUMBER S]"), k)
                End If

                '---------------------------------------------------------------
                'pl2 -------------------------------------------------------------------------------
                If InStr(str, "{PL2}[MODEL]") Then
                    ' The PL2 section is the third copy of the kit layout. Any change to a tag, a
                    ' window length or a target control in the GK or PL1 section has a matching
                    ' place here. The sections run in the order GK, PL1, PL2.
                    i = InStr(str, "{PL2}[MODEL]") + Len("{PL2}[MODEL]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' As in the PL1 model block, Mid reads from i directly. The value is the same
                    ' one a second InStr would give.
                    MainForm.PL2_KitModel_Numer.Value = Mid(str, i, k)
                End If
                ' This is a separate If again, so the PL2 name switch is applied whether or not
                ' the model tag was present.
                If InStr(str, "{PL2}[NAME]") Then
                    i = InStr(str, "{PL2}[NAME]") + Len("{PL2}[NAME]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL2_Name_OnOff.Checked = Mid(str, i, k)
                End If
                'Name Y --------------------------------------------------------------------------
                If InStr(str, "{PL2}[Y]") Then
                    ' "{PL2}[Y]" is 8 characters, the same as "{PL1}[Y]", because "PL2" and "PL1"
                    ' have equal length. Every PL2 tag matches its PL1 counterpart in length, so
                    ' the PL1 worked positions carry over unchanged.
                    i = InStr(str, "{PL2}[Y]") + Len("{PL2}[Y]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL2_NameY.Value = Mid(str, InStr(str, "{PL2}[Y]") + Len("{PL2}[Y]"), k)
                End If

                'Name S-------------------------------------------------------------------------------
                If InStr(str, "{PL2}[S]") Then
                    i = InStr(str, "{PL2}[S]") + Len("{PL2}[S]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL2_NameS.Value = Mid(str, InStr(str, "{PL2}[S]") + Len("{PL2}[S]"), k)
                End If

                'NAME C----------------------------------------------------------------------------------------------
                If InStr(str, "{PL2}[C]") Then
                    i = InStr(str, "{PL2}[C]") + Len("{PL2}[C]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL2_NameC.Value = Mid(str, InStr(str, "{PL2}[C]") + Len("{PL2}[C]"), k)
                End If

                'StyLE---------------------------------------------------------------------------------------
                If InStr(str, "{PL2}[KIT STYLE]") Then
                    ' The PL2 kit style must be a valid list index of at most 3 characters.
                    i = InStr(str, "{PL2}[KIT STYLE]") + Len("{PL2}[KIT STYLE]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' The kit style index reaches the list through the same implicit integer
                    ' conversion as the GK and PL1 styles. A value such as "ab" throws
                    ' InvalidCastException before SelectedIndex changes.
                    MainForm.PL2_KitStyle_cmb.SelectedIndex = Mid(str, InStr(str, "{PL2}[KIT STYLE]") + Len("{PL2}[KIT STYLE]"), k)
                End If

                'BACK NUMBER------------------------------------------------------------------------------------
                'Y---------------------------------------------------------
                If InStr(str, "{PL2}[BACK NUMBER Y]") Then
                    i = InStr(str, "{PL2}[BACK NUMBER Y]") + Len("{PL2}[BACK NUMBER Y]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL2_BackNumberY.Value = Mid(str, InStr(str, "{PL2}[BACK NUMBER Y]") + Len("{PL2}[BACK NUMBER Y]"), k)
                End If

                'S--------------------------------------------------------------------------------
                If InStr(str, "{PL2}[BACK NUMBER S]") Then
                    i = InStr(str, "{PL2}[BACK NUMBER S]") + Len("{PL2}[BACK NUMBER S]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL2_BackNumberS.Value = Mid(str, InStr(str, "{PL2}[BACK NUMBER S]") + Len("{PL2}[BACK NUMBER S]"), k)
                End If

                '=======================================================================================
                'FRONT NUMBER ---------------------------------------------------------------------------------------------
                'ON-------------------------------------------------------
                If InStr(str, "{PL2}[FRONT NUMBER ON]") Then
                    ' The PL2 front number flag is read with a 3-character limit, like the other
                    ' kits.
                    i = InStr(str, "{PL2}[FRONT NUMBER ON]") + Len("{PL2}[FRONT NUMBER ON]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL2_FrontNumber_OnOff.Checked = Mid(str, InStr(str, "{PL2}[FRONT NUMBER ON]") + Len("{PL2}[FRONT NUMBER ON]"), k)
                End If

                'X--------------------------------------------------------------------------------------------
                If InStr(str, "{PL2}[FRONT NUMBER X]") Then
                    i = InStr(str, "{PL2}[FRONT NUMBER X]") + Len("{PL2}[FRONT NUMBER X]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL2_FrontNumberX.Value = Mid(str, InStr(str, "{PL2}[FRONT NUMBER X]") + Len("{PL2}[FRONT NUMBER X]"), k)
                End If

                'Y----------------------------------------------------------------------------------------
                If InStr(str, "{PL2}[FRONT NUMBER Y]") Then
                    i = InStr(str, "{PL2}[FRONT NUMBER Y]") + Len("{PL2}[FRONT NUMBER Y]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL2_FrontNumberY.Value = Mid(str, InStr(str, "{PL2}[FRONT NUMBER Y]") + Len("{PL2}[FRONT NUMBER Y]"), k)
                End If

                'S------------------------------------------------------------------------------------------
                If InStr(str, "{PL2}[FRONT NUMBER S]") Then
                    i = InStr(str, "{PL2}[FRONT NUMBER S]") + Len("{PL2}[FRONT NUMBER S]")
                    k = 1
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL2_FrontNumberS.Value = Mid(str, InStr(str, "{PL2}[FRONT NUMBER S]") + Len("{PL2}[FRONT NUMBER S]"), k)
                End If

                '==================================================================================
                'SHORT NUMBER-------------------------------------------------------------------------------------------
                'SIDE-------------------------------------------------------------
                If InStr(str, "{PL2}[SHORT NUMBER SIDE]") Then
                    ' The PL2 short number fields use a 3-character limit.
                    i = InStr(str, "{PL2}[SHORT NUMBER SIDE]") + Len("{PL2}[SHORT NUMBER SIDE]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL2_ShorNum_Side.SelectedIndex = Mid(str, InStr(str, "{PL2}[SHORT NUMBER SIDE]") + Len("{PL2}[SHORT NUMBER SIDE]"), k)
                End If

                'X----------------------------------------------------------------------------------------
                If InStr(str, "{PL2}[SHORT NUMBER X]") Then
                    i = InStr(str, "{PL2}[SHORT NUMBER X]") + Len("{PL2}[SHORT NUMBER X]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL2_ShorNumX.Value = Mid(str, InStr(str, "{PL2}[SHORT NUMBER X]") + Len("{PL2}[SHORT NUMBER X]"), k)
                End If

                'Y-------------------------------------------------------------------------------------
                If InStr(str, "{PL2}[SHORT NUMBER Y]") Then
                    i = InStr(str, "{PL2}[SHORT NUMBER Y]") + Len("{PL2}[SHORT NUMBER Y]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL2_ShorNumY.Value = Mid(str, InStr(str, "{PL2}[SHORT NUMBER Y]") + Len("{PL2}[SHORT NUMBER Y]"), k)
                End If

                'S--------------------------------------------------------------------------------------------
                If InStr(str, "{PL2}[SHORT NUMBER S]") Then
                    i = InStr(str, "{PL2}[SHORT NUMBER S]") + Len("{PL2}[SHORT NUMBER S]")
                    k = 1
                    For j = 1 To 3
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' This is the last kit field. A failure in the strategy or taker blocks after
                    ' it leaves all three kits already filled.
                    MainForm.PL2_ShorNumS.Value = Mid(str, InStr(str, "{PL2}[SHORT NUMBER S]") + Len("{PL2}[SHORT NUMBER S]"), k)
                End If

                '---------------------------------------------------------------
                'strategy--------------------------------------------------------
                'Y ------------------------------------------------------------------------
                If InStr(str, "[STRATEGY Y]") Then
                    ' "[STRATEGY Y]" is 12 characters, so a tag at 1300 gives i = 1312, and only
                    ' the character at 1312 is read.
                    i = InStr(str, "[STRATEGY Y]") + Len("[STRATEGY Y]")
                    k = 1
                    ' With a limit of 1, the loop can only leave k at 1, so exactly one character
                    ' is read whatever follows. Only indexes 0 to 9 can be expressed, for example
                    ' "[STRATEGY Y]12" reads "1".
                    For j = 1 To 1
                        ' k ends as 1 either way: a CR right after the digit sets k = 1, and any
                        ' other character also leaves k at 1.
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' The single digit becomes the list index. A digit beyond the last item throws
                    ' ArgumentOutOfRangeException.
                    MainForm.Team_Y_Strategy.SelectedIndex = Mid(str, InStr(str, "[STRATEGY Y]") + Len("[STRATEGY Y]"), k)
                End If

                'X-----------------------------------------------------------
                If InStr(str, "[STRATEGY X]") Then
                    ' The strategy X, A and B tags follow the same one-character rule. "[STRATEGY
                    ' X]" contains no other strategy tag, since each one needs its letter directly
                    ' followed by "]".
                    i = InStr(str, "[STRATEGY X]") + Len("[STRATEGY X]")
                    k = 1
                    For j = 1 To 1
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.Team_X_Strategy.SelectedIndex = Mid(str, InStr(str, "[STRATEGY X]") + Len("[STRATEGY X]"), k)
                End If

                'A -----------------------------------------------------------
                If InStr(str, "[STRATEGY A]") Then
                    i = InStr(str, "[STRATEGY A]") + Len("[STRATEGY A]")
                    k = 1
                    For j = 1 To 1
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.Team_A_Strategy.SelectedIndex = Mid(str, InStr(str, "[STRATEGY A]") + Len("[STRATEGY A]"), k)
                End If

                'B-----------------------------------------------------------
                If InStr(str, "[STRATEGY B]") Then
                    i = InStr(str, "[STRATEGY B]") + Len("[STRATEGY B]")
                    k = 1
                    For j = 1 To 1
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.Team_B_Strategy.SelectedIndex = Mid(str, InStr(str, "[STRATEGY B]") + Len("[STRATEGY B]"), k)
                End If

                '========================================================================================================================
                'Overlap Box
                If InStr(str, "[STRATEGY OVERLAP CB]") Then
                    ' "[STRATEGY OVERLAP CB]" is 21 characters, so a tag at 1400 gives i = 1421.
                    ' "3" CR gives k = 1 and index 3.
                    i = InStr(str, "[STRATEGY OVERLAP CB]") + Len("[STRATEGY OVERLAP CB]")
                    k = 1
                    ' Unlike the other strategy fields, this one reads up to 4 characters, so its
                    ' index can have more than one digit.
                    For j = 1 To 4
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' The index must exist in the overlap list, or the import stops here.
                    MainForm.CB_Over_Strategy.SelectedIndex = Mid(str, InStr(str, "[STRATEGY OVERLAP CB]") + Len("[STRATEGY OVERLAP CB]"), k)
                End If
                '-----------------------------------------------------------------------------------------------------------------------
                'Captian 
                If InStr(str, "[CAPTIAN]") Then
                    ' The tag is matched as "[CAPTIAN]" exactly, 9 characters. With the tag at
                    ' 1500 the value starts at 1509.
                    i = InStr(str, "[CAPTIAN]") + Len("[CAPTIAN]")
                    k = 1
                    ' Up to two characters are read: the captain's index (0 to 10), or -1 for none.
                    For j = 1 To 2
                        ' For "-1" CR the CR is at i + 2, so k = 2, and -1 clears the selection.
                        ' "100" has no CR in the two positions tested, so it is read as "1".
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' The string-to-Integer conversions for SelectedIndex, and the other
                    ' assignments in this function, happen at run time without casts, which Visual
                    ' Basic permits only when Option Strict is Off.
                    MainForm.Captian_Box.SelectedIndex = Mid(str, InStr(str, "[CAPTIAN]") + Len("[CAPTIAN]"), k)
                End If
                '-------------------------------------------------------------------------------------------------------------------------
                'LONG FK TAKER
                If InStr(str, "[LONG FK TAKER]") Then
                    ' The set-piece takers each read up to two characters and use them as an index
                    ' into their own list.
                    i = InStr(str, "[LONG FK TAKER]") + Len("[LONG FK TAKER]")
                    k = 1
                    ' Two positions are scanned. "10" CR has its CR at i + 2, so k = 2 and index
                    ' 10 is read whole.
                    For j = 1 To 2
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' If a taker index is beyond the items of its list, the exception leaves all
                    ' earlier fields already filled.
                    MainForm.LongFK.SelectedIndex = Mid(str, InStr(str, "[LONG FK TAKER]") + Len("[LONG FK TAKER]"), k)
                End If
                '-------------------------------------------------------------------------------------
                'SHORT FK 
                If InStr(str, "[SHORT FK TAKER]") Then
                    ' "[SHORT FK TAKER]" is 16 characters. With the tag at 1600 the value starts
                    ' at 1616.
                    i = InStr(str, "[SHORT FK TAKER]") + Len("[SHORT FK TAKER]")
                    k = 1
                    For j = 1 To 2
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' Each taker list is set on its own, so the same index can be given as both
                    ' long and short free kick taker. Nothing here compares them.
                    MainForm.ShortFK.SelectedIndex = Mid(str, InStr(str, "[SHORT FK TAKER]") + Len("[SHORT FK TAKER]"), k)
                End If
                '-------------------------------------------------------------------------------------

                '-------------------------------------------------------------------------------------
                'FK TAKER 2
                If InStr(str, "[FK TAKER 2]") Then
                    ' "[FK TAKER 2]" does not overlap "[LONG FK TAKER]" or "[SHORT FK TAKER]",
                    ' since each tag is matched whole, brackets included.
                    i = InStr(str, "[FK TAKER 2]") + Len("[FK TAKER 2]")
                    ' "[FK TAKER 2]" is 12 characters. With the tag at 1650 the value starts at
                    ' 1662, and "4" CR gives index 4.
                    k = 1
                    For j = 1 To 2
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.FK2.SelectedIndex = Mid(str, InStr(str, "[FK TAKER 2]") + Len("[FK TAKER 2]"), k)
                End If
                '--------------------------------------------------------------------------------------
                'LEFT CK 
                If InStr(str, "[LEFT CK]") Then
                    ' The corner takers read one character each, the same as the other takers.
                    i = InStr(str, "[LEFT CK]") + Len("[LEFT CK]")
                    k = 1
                    ' Two positions are tested here, so a two-digit index such as "10" followed by
                    ' CR is read whole with k = 2. Only values of three or more characters fall
                    ' back to their first character.
                    For j = 1 To 2
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.LeftCK.SelectedIndex = Mid(str, InStr(str, "[LEFT CK]") + Len("[LEFT CK]"), k)
                End If
                '--------------------------------------------------------------------------------------
                'RIGHT CK
                If InStr(str, "[RIGHT CK]") Then
                    ' "[RIGHT CK]" is 10 characters and "[LEFT CK]" is 9. Neither contains the
                    ' other, so the left and right corner lines cannot be confused.
                    i = InStr(str, "[RIGHT CK]") + Len("[RIGHT CK]")
                    k = 1
                    For j = 1 To 2
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.RightCK.SelectedIndex = Mid(str, InStr(str, "[RIGHT CK]") + Len("[RIGHT CK]"), k)
                End If
                '  'PK TAKER 
                If InStr(str, "[PK TAKER]") Then
                    ' The penalty taker follows the same two-character rule.
                    i = InStr(str, "[PK TAKER]") + Len("[PK TAKER]")
                    k = 1
                    For j = 1 To 2
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' This is the last set-piece field. An out-of-range index here leaves all the
                    ' taker and strategy fields above already applied, while the three attack-join
                    ' slots keep their old selections.
                    MainForm.PKTaker.SelectedIndex = Mid(str, InStr(str, "[PK TAKER]") + Len("[PK TAKER]"), k)
                End If
                '------------------------------------------------------------------------
                '  'player join 1
                If InStr(str, "[PL JOIN ATTACK 1]") Then
                    ' The three attack-join slots are read independently. Nothing here stops the
                    ' same index from being used in more than one slot.
                    i = InStr(str, "[PL JOIN ATTACK 1]") + Len("[PL JOIN ATTACK 1]")
                    ' "[PL JOIN ATTACK 1]" is 18 characters, so a tag at 1700 gives i = 1718. "7"
                    ' CR gives k = 1 and index 7.
                    k = 1
                    For j = 1 To 2
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL_Join1.SelectedIndex = Mid(str, InStr(str, "[PL JOIN ATTACK 1]") + Len("[PL JOIN ATTACK 1]"), k)
                End If
                '---------------------------------------------------------------------
                'player join 2
                If InStr(str, "[PL JOIN ATTACK 2]") Then
                    ' The three join tags differ only in the digit before the bracket, so each
                    ' search finds its own slot.
                    i = InStr(str, "[PL JOIN ATTACK 2]") + Len("[PL JOIN ATTACK 2]")
                    k = 1
                    For j = 1 To 2
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    MainForm.PL_Join2.SelectedIndex = Mid(str, InStr(str, "[PL JOIN ATTACK 2]") + Len("[PL JOIN ATTACK 2]"), k)
                End If
                '--------------------------------------------------------------------
                'player join3
                If InStr(str, "[PL JOIN ATTACK 3]") Then
                    ' This is the last tag read; the closing banner's line follows it.
                    i = InStr(str, "[PL JOIN ATTACK 3]") + Len("[PL JOIN ATTACK 3]")
                    k = 1
                    For j = 1 To 2
                        Dim a As String = Mid(str, i + j, 1)
                        If a = vbCr Then
                            k = j
                            Exit For
                        End If
                    Next
                    ' After this assignment, control reaches the Return True below. Any exception
                    ' thrown by this or an earlier assignment leaves the function without
                    ' returning a value.
                    MainForm.PL_Join3.SelectedIndex = Mid(str, InStr(str, "[PL JOIN ATTACK 3]") + Len("[PL JOIN ATTACK 3]"), k)
                End If

                ' Reaching this line means every tag that was present converted cleanly. Tags
                ' absent from the text leave their controls unchanged, so values from a team shown
                ' before the import remain.
                Return True
            Else
                ' This message appears for any header mismatch. No decoding or decryption is done
                ' anywhere in this function.
                MsgBox("Invalid DataFile Imported , Maybe It has invalid encryption", MsgBoxStyle.Critical)
                ' This is the only path that returns False. No field has been touched at this
                ' point.
                Return False
            End If

        End Function
    End Class
End Class
