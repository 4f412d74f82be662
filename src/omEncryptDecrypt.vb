''' <summary>
''' Converts a string to hexadecimal text and back. Encrypt appends Hex of each character's Asc
''' code. Decrypt reads its input two digits at a time and passes each pair to HexToStr, which
''' parses it with Val and turns it back into a character with Chr.
''' </summary>
Public Class omEncryptDecrypt
    Public Shared Function Encrypt(ByVal Data As String) As String
        Encrypt = ""
        For i = 1 To Len(Data)
            Encrypt = Encrypt & Hex(Asc(Mid(Data, i, 1)))
        Next
    End Function
    Public Shared Function Decrypt(ByVal DataEncrypt As String) As String
        Decrypt = ""
        For i = 1 To Len(DataEncrypt) Step 2
            Decrypt = Decrypt & HexToStr(Mid(DataEncrypt, i, 2))
        Next
    End Function
    Public Shared Function HexToStr(ByVal s As String) As String

        HexToStr = ""
        Dim v As Double
        Dim a As String
        For k As Integer = 1 To Len(s) Step 2
            v = Val("&H" & Mid$(s, k, 2))
            a = Chr(v)
            HexToStr = HexToStr & a
        Next k
    End Function
End Class
