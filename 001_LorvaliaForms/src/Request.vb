''' <summary>
''' Pulls one value out of key=value text: it finds FiltKey followed by "=" at the start or right
''' after a separator, ignoring case, and returns the text up to the next separator, or an empty
''' string when the key is absent.
''' </summary>
Public Class Request

    Public Shared Function Key(ByVal Content As String, ByVal FiltKey As String)
        Dim Count As Integer = FiltKey.Length + 1
        Dim Rest As String
        ' Prefixing "&" to both strings lets a key at the very start match and stops "xLen="
        ' matching "Len"; At is then the key's position in Content, so for "a=1&Len=20" and "Len",
        ' At=5 and Mid from 9 gives "20".
        Dim At As Integer = InStr("&" & Content, "&" & FiltKey + "=", CompareMethod.Text) '关键字在开头或 & 之后
        '取得匹配值字符串
        If At > 0 And Content <> "" Then
            Rest = Mid(Content, At + Count) '取匹配关键字后的所有字符串
            Dim SepAt As Integer = InStr(Rest, "&") '匹配出现不是最后一个
            Key = If(SepAt = 0, Rest, Mid(Rest, 1, SepAt - 1)) '没有出现其它匹配，取余下的所有字符串
        Else
            Key = ""
        End If
    End Function

    Public Shared Function Key(ByVal Content As String, ByVal FiltKey As String, ByVal Separator As String)
        If Separator = "vbcrlf" Then Separator = vbCrLf '换行符
        Dim Count As Integer = FiltKey.Length + 1
        Dim Rest As String
        ' The same prefix trick works for a separator of any length, because the prefix shifts
        ' both strings equally.
        Dim At As Integer = InStr(Separator & Content, Separator & FiltKey + "=", CompareMethod.Text) '关键字在开头或分隔符之后
        '取得匹配值字符串
        If At > 0 And Content <> "" Then
            Rest = Mid(Content, At + Count)
            '取匹配关键字后的所有字符串
            Dim SepAt As Integer = InStr(Rest, Separator, CompareMethod.Text)
            '匹配出现不是最后一个
            Key = If(SepAt = 0, Rest, Mid(Rest, 1, SepAt - 1))
            '没有出现其它匹配，取余下的所有字符串
        Else
            Key = ""
        End If
    End Function
End Class
