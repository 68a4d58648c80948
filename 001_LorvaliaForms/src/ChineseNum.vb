Imports Microsoft.VisualBasic
''' <summary>
''' 数字转为中文大写
''' </summary>
''' <remarks></remarks>
Public Class ChineseNum

    ''' <summary>
    ''' 把数字转换为中文金额
    ''' </summary>
    ''' <param name="Num">要转换的数值</param>
    ''' <returns>转变后的字符串</returns>
    Public Shared Function ConvertToChineseNum(ByVal Num As Integer)
        Dim strNums As String = "零一二三四五六七八九"
        ' A unit's index is its digit's distance from the right end of NumString, so the last
        ' digit takes 分, the third from last takes 元 and the eleventh from last takes 亿.
        Dim strUnits As String = "分角元十百千万十百千亿十百千万"

        Dim numValue As Double = 0
        Dim p As Integer
        Dim sLen As Integer
        Dim NumString, NumChar, NumUnit As String
        Dim Result As String = String.Empty
        Dim NegativePrefix As String = String.Empty
        ' The sign is removed from the number and returned as a "(负)" prefix, so -5 gives
        ' "(负)五元整".
        If Left(Num, 1) = "-" Then
            NegativePrefix = "(负)"
            Num = Replace(Num, "-", "")
        End If
        Try
            ' Num is turned into its decimal text and parsed back, and a parse failure returns
            ' 非法数字 instead of throwing.
            numValue = Double.Parse(Num)
        Catch ex As SystemException
            Return "非法数字"
        End Try
        '检查是否在规定范围内
        If numValue > 9999999999999.99 Then
            Return "超出范围的人民币值"
        End If
        ' Multiplying by 100 adds the 角 and 分 digits. For example, 105 becomes "10500", and for an
        ' Integer input these last two digits are always 00.
        NumString = Convert.ToInt64(numValue * 100).ToString
        sLen = NumString.Length
        For p = 0 To sLen - 1 Step 1 '处理各位上的数字，从高到低。
            Dim nIndex As Integer = Integer.Parse(NumString.Substring(p, 1))
            NumChar = strNums.Substring(nIndex, 1)
            '取得该位的单位
            NumUnit = strUnits.Substring(sLen - p - 1, 1)
            If NumChar <> "零" Then
                Result = Result & NumChar & NumUnit
            Else
                If NumUnit = "亿" OrElse NumUnit = "万" OrElse NumUnit = "元" OrElse NumUnit = "零" Then
                    '亿、万、元前面的零抹掉
                    While Result.EndsWith("零")
                        Result = Result.Substring(0, Result.Length - 1)
                    End While
                End If
                ' For 100000000 the zeros after 亿 add nothing, and 万 is dropped because Result
                ' still ends with 亿, which gives 一亿元整.
                If NumUnit = "亿" Then
                    Result += NumUnit '亿无论如何都加入
                ElseIf NumUnit = "万" AndAlso Not Result.EndsWith("亿") Then
                    Result += NumUnit '万如果不是在亿后面就加入，即抹掉万
                ElseIf NumUnit = "元" Then
                    Result += NumUnit '元无论如何都加入
                Else
                    ' A 零 is added only once per run of zeros and not straight after 亿, so 1005
                    ' ("100500") reads 一千零五元 rather than 一千零零五元.
                    Dim endsWithYi As Boolean = Result.EndsWith("亿")
                    Dim endsWithZero As Boolean = Result.EndsWith("零")

                    If Result.Length > 1 Then
                        Dim lastTwoStartWithZero As Boolean = Result.Substring(Result.Length - 2, 2).StartsWith("零")
                        If Not endsWithZero AndAlso (lastTwoStartWithZero OrElse Not endsWithYi) Then
                            Result += NumChar
                        End If
                    Else
                        If Not endsWithZero AndAlso Not endsWithYi Then
                            Result += NumChar
                        End If
                    End If
                End If
            End If
        Next
        '最后一个字符如果为零则去掉
        While Result.EndsWith("零")
            ' The 角 and 分 zeros leave a trailing 零 after 元, for example 一百零五元零 for 105, and this
            ' loop trims it.
            Result = Result.Substring(0, Result.Length - 1)
        End While
        ' For 0 the single digit adds only 零, which the loop above strips, leaving an empty
        ' Result.
        If Result = "" Then Result = "零元" '金额为零

        '最后一个字符如果为元则加个整字，反之什么都不加
        While Result.EndsWith("元")
            ' Adding 整 makes the string end with 整, so this loop body runs at most once.
            Result += "整"
        End While
        Return NegativePrefix & Result
    End Function

End Class
