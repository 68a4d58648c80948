''' <summary>月份列表：近 12 个月到本月，由早到晚，键为 yyyyMM，文字为 yyyy年M月</summary>
Public Class MonthData
    Public Function List() As ArrayList
        Dim Records As New ArrayList
        Dim FirstDay As Date = New Date(Today.Year, Today.Month, 1)
        ' Counting i down from 11 to 0 puts the oldest month first and the current month last;
        ' March 2016 gets key 201603.
        For i As Integer = 11 To 0 Step -1
            Dim M As Date = FirstDay.AddMonths(-i)
            Records.Add(New ComboxData(M.Year * 100 + M.Month, M.Year & "年" & M.Month & "月"))
        Next
        Return Records
    End Function
End Class
