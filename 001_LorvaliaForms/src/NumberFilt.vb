''' <summary>
''' Formats a numeric string by putting a comma after the 4th and the 8th digit counted from the
''' right, and moves any minus sign to the front.
''' </summary>
Public Class NumberFilt

    ''' <summary>
    ''' 数字显示加逗号分隔
    ''' </summary>
    ''' <param name="Num">待过滤字符串，字符串型</param>
    ''' <returns>String 过滤后数字，字符串型</returns>
    Public Shared Function NumFilt(ByVal Num As String)
        Dim NumStr As String = ""

        If Num <> "" Then
            Dim Sign As String
            ' Every "-" anywhere in the input is removed, and a single sign is put back in front
            ' of the result.
            If InStr(Num, "-") > 0 Then
                Sign = "-"
                Num = Replace(Num, "-", "")
            Else
                Sign = ""
            End If
            Dim numlen As Integer = Len(Num)
            Dim Position As Integer = 0
            For i As Integer = numlen To 1 Step -1
                Position = Position + 1
                ' This walks the digits from right to left, so each comma lands left of a 4-digit
                ' group, and only two commas are ever added: "1234567890" becomes "12,3456,7890".
                NumStr = IIf(Position = 5 Or Position = 9, Mid$(Num, i, 1) + ",", Mid$(Num, i, 1)) + NumStr
            Next i
            NumStr = Sign + NumStr
        Else
            ' Empty input gives "Err" rather than a number.
            NumStr = "Err"
        End If

        Return NumStr
    End Function

End Class
