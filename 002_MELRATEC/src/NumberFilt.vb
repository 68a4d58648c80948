''' <summary>
''' Formats a numeric string by inserting a separator between each group of four integer digits
''' counted from the right, keeping a leading minus and any non-zero fraction.
''' </summary>
Public Class NumberFilt

    ''' <summary>
    ''' 对数字进行过滤
    ''' </summary>
    ''' <param name="Num">数字（可带小数点,可为负数）</param>
    ''' <param name="Separator">每四位之间的分隔符,当为空时不添加分隔符</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function NumFilt(ByVal Num As String, Optional ByVal Separator As String = " ")
        Dim 负数 As String
        Dim Result As String = ""
        Dim Part As String = ""
        Dim Position As Integer
        If Num <> "" Then
            If InStr(Num, "-") > 0 Then 'InStr 返回 string2 在 string1 中的开始位置，未找到时返回0
                负数 = "-"
                Num = Replace(Num, "-", "", 1)
            Else
                负数 = ""
            End If
            If InStr(Num, ".") > 0 Then '如果有小数
                Part = Split(Num, ".")(1) '解析小数并赋值
                Num = Split(Num, ".")(0) '将小数点左边的数值赋值到Num
            End If

            Dim NumLen As Integer = Len(Num) '计算Num的字符串长度
            Position = 0
            For j As Integer = NumLen To 1 Step -1 '应设定一个从最右到最左的步长
                Position = Position + 1
                ' Position counts digits from the right, so separators follow the 5th, 9th and
                ' 13th digits: "12345" becomes "1 2345".
                Result = IIf(Position = 5 Or Position = 9 Or Position = 13, Mid(Num, j, 1) & Separator, Mid(Num, j, 1)) + Result '截取一个字长,依次从右到左将num中的每位截取、保存到result，每四位之间加分隔符
            Next

            ' A zero-valued fraction is dropped, so "7.00" gives "7" but "-12345.60" gives "-1
            ' 2345.60".
            Result = 负数 & Result & IIf(Part = "" OrElse Val(Part) = 0, "", "." & Part) '用负号“-”和小数点“.”
        Else
            ' Empty input returns "Err".
            Result = "Err"
        End If

        Return Result

    End Function
End Class
