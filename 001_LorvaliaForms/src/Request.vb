Public Class Request

    Public Shared Function Key(ByVal Content As String, ByVal FiltKey As String)
        Dim Count As Integer = FiltKey.Length + 1
        Dim tep As String
        '取得匹配值字符串
        If InStr(Content, FiltKey, CompareMethod.Text) > 0 And Content <> "" Then
            tep = Mid(Content, InStr(Content, FiltKey + "=", CompareMethod.Text) + Count) '取匹配关键字后的所有字符串
            Dim Curtep As Integer = InStr(tep, "&") '匹配出现不是最后一个
            Key = If(Curtep = 0, tep, Mid(tep, 1, Curtep - 1)) '没有出现其它匹配，取余下的所有字符串
        Else
            Key = ""
        End If
    End Function

    Public Shared Function Key(ByVal Content As String, ByVal FiltKey As String, ByVal Separator As String)
        If Separator = "vbcrlf" Then Separator = vbCrLf '换行符
        Dim Count As Integer = FiltKey.Length + 1
        Dim tep As String
        '取得匹配值字符串
        If InStr(Content, FiltKey, CompareMethod.Text) > 0 And Content <> "" Then
            tep = Mid(Content, InStr(Content, FiltKey + "=", CompareMethod.Text) + Count)
            '取匹配关键字后的所有字符串
            Dim Curtep As Integer = InStr(tep, Separator, CompareMethod.Text)
            '匹配出现不是最后一个
            Key = If(Curtep = 0, tep, Mid(tep, 1, Curtep - 1))
            '没有出现其它匹配，取余下的所有字符串
        Else
            Key = ""
        End If
    End Function
End Class
