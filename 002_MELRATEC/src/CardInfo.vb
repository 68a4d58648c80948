Public Class CardInfo
    Public Function Gets(ByVal CardID As Long) As CardProperties
        Dim tcp As New CardProperties
        Dim sdb As New SqlitDataBase
        Dim dv As DataView
        dv = sdb.SelectSql("SELECT * FROM 卡片列表 Where 卡号=" & CardID)
        ' With no matching card, an empty CardProperties is returned.
        If dv.Count = 0 Then sdb.Close() : sdb.Dispose() : Return tcp
        tcp.AgentID = dv(0).Item("代理ID")
        tcp.AgentName = dv(0).Item("代理名字")
        tcp.Bank = dv(0).Item("所属银行")
        tcp.Carded = dv(0).Item("卡片额度")
        tcp.CardID = dv(0).Item("卡号")
        tcp.CID = dv(0).Item("CID")
        tcp.CodeID = dv(0).Item("编号") & ""
        tcp.hkDay = dv(0).Item("还款日")
        tcp.hked = dv(0).Item("还款额度")
        tcp.MasterID = dv(0).Item("客户ID")
        tcp.MasterName = dv(0).Item("客户名字")
        tcp.yxDay = dv(0).Item("EffectiveDate")
        tcp.zdDay = dv(0).Item("帐单日")
        sdb.Close()
        sdb.Dispose()
        Return tcp
    End Function
    ''' <summary>
    ''' YearMonth is a six-digit yyyyMM number. The first four digits are the year and the rest the
    ''' month.
    ''' </summary>
    Public Function Gets(ByVal CardID As Long, ByVal YearMonth As Integer) As CardProperties
        Dim tcp As New CardProperties
        Dim hkMonthDays As Integer
        Dim strHkDate, strZdDate As String
        Dim sdb As New SqlitDataBase
        Dim dv As DataView
        strHkDate = String.Empty
        strZdDate = String.Empty
        ' The left join keeps the card when that month has no transaction row, and ifnull makes
        ' the repaid amount 0.
        dv = sdb.SelectSql("SELECT a.*,ifnull(b.已还金额,0) 已还金额 FROM 卡片列表 a left join 交易帐表 b on a.卡号=b.卡号 and b.交易年月=" & YearMonth & " Where a.卡号=" & CardID)
        If dv.Count = 0 Then sdb.Close() : sdb.Dispose() : Return tcp
        tcp.AgentID = dv(0).Item("代理ID")
        tcp.AgentName = dv(0).Item("代理名字")
        tcp.Bank = dv(0).Item("所属银行")
        tcp.Carded = dv(0).Item("卡片额度")
        tcp.CardID = dv(0).Item("卡号")
        tcp.CID = dv(0).Item("CID")
        tcp.CodeID = dv(0).Item("编号") & ""
        tcp.hkDay = dv(0).Item("还款日")
        tcp.hked = dv(0).Item("还款额度")
        tcp.MasterID = dv(0).Item("客户ID")
        tcp.MasterName = dv(0).Item("客户名字")
        tcp.yxDay = dv(0).Item("EffectiveDate")
        tcp.zdDay = dv(0).Item("帐单日")
        tcp.yhje = dv(0).Item("已还金额")
        ' The amount still to repay is the limit minus what was repaid that month, for example
        ' 5000 - 1200 = 3800.
        tcp.ApMoney = dv(0).Item("还款额度") - dv(0).Item("已还金额")
        hkMonthDays = Date.DaysInMonth(CInt(Left(YearMonth, 4)), CInt(Mid(YearMonth, 5)))
        ' Days beyond the month's end are clamped, for example 31 becomes 30 in a 30-day month.
        ' This lets the date parsing below succeed.
        If hkMonthDays < tcp.zdDay Then
            tcp.zdDay = hkMonthDays
        End If
        If hkMonthDays < tcp.hkDay Then
            tcp.hkDay = hkMonthDays
        End If
        tcp.zdDate = Left(YearMonth, 4) & "-" & Mid(YearMonth, 5) & "-01"
        tcp.zdDate = DateAdd(DateInterval.Day, tcp.zdDay - 1, tcp.zdDate)
        ' A due day earlier than the billing day falls in the next month. For example, billing day
        ' 25 with due day 10 gives the 10th of the next month.
        If tcp.hkDay < tcp.zdDay Then
            strHkDate = DateAdd(DateInterval.Month, 1, Date.Parse(Left(YearMonth, 4) & "-" & Mid(YearMonth, 5) & "-" & tcp.hkDay))
        Else
            strHkDate = Left(YearMonth, 4) & "-" & Mid(YearMonth, 5) & "-" & tcp.hkDay
        End If
        tcp.hkDate = CDate(strHkDate)
        ' The due date has no time part, so it counts as overdue from the start of the due day.
        If tcp.hkDate < Now Then
            tcp.isOverdue = True
        Else
            tcp.isOverdue = False
        End If
        sdb.Close()
        sdb.Dispose()
        Return tcp
    End Function
End Class
