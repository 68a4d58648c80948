''' <summary>
''' Reads one 卡片列表 row by card number into a CardProperties object, and each call creates and
''' disposes its own SqlitDataBase. The second Gets also joins 交易帐表 for a yyyymm month and derives
''' the amount still due, the statement and repayment dates for that month, and whether the
''' repayment date has passed. When no card matches, both return an unfilled CardProperties.
''' </summary>
Public Class CardInfo
    Public Function Gets(ByVal CardID As Long) As CardProperties
        Dim Card As New CardProperties
        Dim sdb As New SqlitDataBase
        Dim dv As DataView
        dv = sdb.SelectSql("SELECT * FROM 卡片列表 Where 卡号=" & CardID)
        If dv.Count = 0 Then sdb.Close() : sdb.Dispose() : Return Card
        Card.AgentID = dv(0).Item("代理ID")
        Card.AgentName = dv(0).Item("代理名字")
        Card.Bank = dv(0).Item("所属银行")
        Card.Carded = dv(0).Item("卡片额度")
        Card.CardID = dv(0).Item("卡号")
        Card.CID = dv(0).Item("CID")
        ' Appending an empty string turns a DBNull 编号 into an empty string.
        Card.CodeID = dv(0).Item("编号") & ""
        Card.hkDay = dv(0).Item("还款日")
        Card.hked = dv(0).Item("还款额度")
        Card.MasterID = dv(0).Item("客户ID")
        Card.MasterName = dv(0).Item("客户名字")
        Card.yxDay = dv(0).Item("EffectiveDate")
        Card.zdDay = dv(0).Item("帐单日")
        sdb.Close()
        sdb.Dispose()
        Return Card
    End Function
    Public Function Gets(ByVal CardID As Long, ByVal YearMonth As Integer) As CardProperties
        Dim Card As New CardProperties
        Dim hkMonthDays As Integer
        Dim strHkDate, strZdDate As String
        Dim sdb As New SqlitDataBase
        Dim dv As DataView
        strHkDate = String.Empty
        strZdDate = String.Empty
        ' The left join keeps the card when 交易帐表 has no row for YearMonth, and ifnull then makes
        ' 已还金额 zero.
        dv = sdb.SelectSql("SELECT a.*,ifnull(b.已还金额,0) 已还金额 FROM 卡片列表 a left join 交易帐表 b on a.卡号=b.卡号 and b.交易年月=" & YearMonth & " Where a.卡号=" & CardID)
        If dv.Count = 0 Then sdb.Close() : sdb.Dispose() : Return Card
        Card.AgentID = dv(0).Item("代理ID")
        Card.AgentName = dv(0).Item("代理名字")
        Card.Bank = dv(0).Item("所属银行")
        Card.Carded = dv(0).Item("卡片额度")
        Card.CardID = dv(0).Item("卡号")
        Card.CID = dv(0).Item("CID")
        Card.CodeID = dv(0).Item("编号") & ""
        Card.hkDay = dv(0).Item("还款日")
        Card.hked = dv(0).Item("还款额度")
        Card.MasterID = dv(0).Item("客户ID")
        Card.MasterName = dv(0).Item("客户名字")
        Card.yxDay = dv(0).Item("EffectiveDate")
        Card.zdDay = dv(0).Item("帐单日")
        Card.yhje = dv(0).Item("已还金额")
        ' The amount still due is, for example, 还款额度 5000 minus 已还金额 1200, giving 3800.
        Card.ApMoney = dv(0).Item("还款额度") - dv(0).Item("已还金额")
        ' YearMonth is read as four year digits followed by the month. Clamping keeps day 31 valid
        ' in shorter months, so a 31 becomes 30 in a 30-day month.
        hkMonthDays = Date.DaysInMonth(CInt(Left(YearMonth, 4)), CInt(Mid(YearMonth, 5)))
        If hkMonthDays < Card.zdDay Then
            Card.zdDay = hkMonthDays
        End If
        If hkMonthDays < Card.hkDay Then
            Card.hkDay = hkMonthDays
        End If
        Card.zdDate = Left(YearMonth, 4) & "-" & Mid(YearMonth, 5) & "-01"
        Card.zdDate = DateAdd(DateInterval.Day, Card.zdDay - 1, Card.zdDate)
        ' A repayment day before the statement day falls in the next month. For example, 帐单日 20
        ' with 还款日 8 gives the 8th of the following month.
        If Card.hkDay < Card.zdDay Then
            strHkDate = DateAdd(DateInterval.Month, 1, Date.Parse(Left(YearMonth, 4) & "-" & Mid(YearMonth, 5) & "-" & Card.hkDay))
        Else
            strHkDate = Left(YearMonth, 4) & "-" & Mid(YearMonth, 5) & "-" & Card.hkDay
        End If
        Card.hkDate = CDate(strHkDate)
        ' hkDate has no time part but Now does, so a repayment date of today already counts as
        ' overdue.
        If Card.hkDate < Now Then
            Card.isOverdue = True
        Else
            Card.isOverdue = False
        End If
        sdb.Close()
        sdb.Dispose()
        Return Card
    End Function
End Class
