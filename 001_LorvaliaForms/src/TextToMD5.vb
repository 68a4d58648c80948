Imports System.Security.Cryptography
Imports System.Text


''' <summary>
''' Hashes the UTF-8 bytes of a string with MD5 and returns lowercase hex. It gives all 16 bytes (32
''' characters) by default, or bytes 4 to 11 (16 characters) when Code is 16.
''' </summary>
Public Class TextToMD5

    Public Shared Function MD5(ByVal strSource As String, Optional ByVal Code As Integer = 32) As String

        Dim StrTrans As New System.Text.UTF8Encoding()
        Dim ReadbyteArray As Byte() = StrTrans.GetBytes(strSource)

        Dim outputBytes As Byte() = CType(CryptoConfig.CreateFromName("MD5"), HashAlgorithm).ComputeHash(ReadbyteArray)

        MD5 = ""
        Select Case Code
            Case 16
                For i As Integer = 4 To 11
                    ' PadLeft keeps every byte at two characters; byte 10 gives Hex "A", which
                    ' becomes "0a".
                    MD5 += Hex(outputBytes(i)).PadLeft(2, "0"c).ToLower()
                Next
            Case 32
                For i As Integer = 0 To 15
                    MD5 += Hex(outputBytes(i)).PadLeft(2, "0"c).ToLower()
                Next
            ' Any Code other than 16 or 32 falls back to the full 32-character form.
            Case Else
                For i As Integer = 0 To 15
                    MD5 += Hex(outputBytes(i)).PadLeft(2, "0"c).ToLower()
                Next
        End Select


    End Function

End Class
