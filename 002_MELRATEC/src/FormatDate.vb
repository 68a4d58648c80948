Public Class FormatDate
    ''' <summary>日期转为 yyyyMMdd 数字，如 2016-03-01 为 20160301</summary>
    Public Shared Function DateNum(ByVal D As Date) As Integer
        Return CInt(D.ToString("yyyyMMdd"))
    End Function

    ''' <summary>yyyyMMdd 数字转为 yyyy-MM-dd 并取前 n 位，如 (20160301, 7) 为 2016-03</summary>
    Public Shared Function NumToDate(ByVal Num As Object, ByVal n As Integer) As String
        Dim s As String = CStr(Num)
        Return Left(Left(s, 4) & "-" & Mid(s, 5, 2) & "-" & Mid(s, 7, 2), n)
    End Function
End Class
