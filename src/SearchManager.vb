Module SearchManager

    ''' <summary>
    ''' Returns 1086 + 228 * Index, so Index 3 gives 1770; an Index of zero or below gives 1086.
    ''' </summary>
    Public Function Find_PlayerOffset(ByVal Index As Integer)
        Dim DataA As Integer = 1086
        For I = 1 To Index
            DataA += 228
        Next

        Return DataA
    End Function

    ''' <summary>
    ''' Scans the whole file and returns the offset where DataFind first occurs in full, or an
    ''' earlier start whose name equals PlayerName; -1 means neither was found.
    ''' </summary>
    Public Function Find_PlayerOffset1(ByVal OFFile As String, ByVal DataFind() As Byte, ByVal PlayerName As String)
        Dim index As Integer = -1 'result will stay -1 if no match
        Dim Difference As Integer = 0
        Dim OffsetOF As Integer = 0
        Dim Source As Byte() = System.IO.File.ReadAllBytes(OFFile)
        For OffsetOF = 0 To Source.Length - 1
            If DataFind(Difference) = Source(OffsetOF) Then 'bytes match
                ' A match is only started more than 8 bytes before the end of the file.
                If index = -1 AndAlso OffsetOF < Source.Length - 8 Then
                    index = OffsetOF 'record index of first match
                    ' Reads at most 70 bytes, never past the end, as UTF-8 and keeps the text
                    ' before the first null.
                    If New System.Text.UTF8Encoding().GetString(Source, index, Math.Min(70, Source.Length - index)).Split(ControlChars.NullChar)(0) = PlayerName Then
                        Exit For
                    End If
                End If
                Difference += 1
                If Difference = DataFind.Length Then
                    Exit For 'we have a full match!
                End If
            Else 'bytes don't match, start over from the byte after the failed start
                OffsetOF -= Difference
                Difference = 0
                index = -1
            End If
        Next
        If OffsetOF = Source.Length Then index = -1 'the file ended before a full match

        Return index
    End Function


    ''' <summary>
    ''' Returns 4388288 + 1460 * index, so index 2 gives 4391208.
    ''' </summary>
    Function TeamOffset(ByVal index As Integer)
        Dim value As String
        value = Val(index) * 1460 + 4388288
        Return value
    End Function

End Module
