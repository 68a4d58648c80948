' Builds a TradProperties snapshot of one card for one month. It does this by joining the card,
' its owner, the owner's agent and that month's ledger row. If the ledger row is absent, it
' inserts a zeroed row so later repayment and swipe updates have something to change. Bill and
' repayment dates come from day-of-month columns offset from ComDate.
Imports System.Data.SQLite
Public Class TradInfo
    Public Function Gets(ByVal CardID As Int64, ByVal YearMonth As Integer, ComDate As Date) As TradProperties
        Dim GetData As New TradProperties
        Dim db As New SqlitDataBase
        Dim str, strTable As String
        str = "A.*,B.姓名 客户姓名,B.代理ID AgentID,C.姓名 代理姓名,C.收费 收费,IFNULL(d.ID,-1) ZID,IFNULL(D.已还金额,0) 已还金额,IFNULL(D.已刷金额,0) 已刷金额,IFNULL(D.还款额度,0) 需还款额度,IFNULL(D.刷卡笔数,0) 刷卡笔数,IFNULL(D.还款笔数,0) 还款笔数,IFNULL(D.还款状态,0) 还款状态,D.交易备注,IFNULL(D.交易成本,0) 交易成本"
        strTable = "卡片列表 A"
        strTable = strTable & " LEFT JOIN 卡主列表 B ON A.客户ID=B.ID"
        strTable = strTable & " LEFT JOIN 销售列表 C ON B.代理ID=C.ID"
        ' The month filter sits in ON rather than WHERE, so a card with no ledger row for
        ' YearMonth still returns one row. Its D columns are NULL, and the IFNULLs above turn them
        ' into ZID -1 and zero amounts.
        strTable = strTable & " LEFT JOIN 交易帐表 D ON A.卡号=D.卡号 AND D.交易年月=" & YearMonth
        Dim TradData As DataView = db.SelectSql("SELECT " & str & " FROM " & strTable & " Where A.卡号=" & CardID)
        ' For an unknown card number, the empty object is returned and nothing is inserted.
        If TradData.Count = 0 Then Return GetData
        GetData.CardID = TradData(0)("卡号")
        GetData.MasterID = TradData(0)("客户ID")
        GetData.MasterName = TradData(0)("客户姓名")
        GetData.AgentID = TradData(0)("AgentID")
        GetData.AgentName = TradData(0)("代理姓名") & ""
        GetData.AgentRate = Val(TradData(0)("收费") & "")
        GetData.ReturnCount = TradData(0)("需还款额度")
        If TradData(0)("zid") = -1 Then
            Dim TData As DataView = db.SelectSql("SELECT ID FROM 交易帐表 Where 卡号=" & CardID & " and 交易年月=" & YearMonth)
            If TData.Count = 0 Then
                db.UpdateSql("INSERT INTO 交易帐表(编号,卡号,已还金额,已刷金额,还款额度,交易年月,刷卡笔数,交易成本,交易收益,还款状态,客户ID,代理ID,交易备注) values ('" & Replace(TradData(0)("编号") & "", "'", "''") & "'," & TradData(0)("卡号") & ",0,0," & TradData(0)("还款额度") & "," & YearMonth & ",0,0,0,0," & TradData(0)("客户ID") & "," & TradData(0)("AgentID") & ",'" & Replace(TradData(0)("备注") & "", "'", "''") & "')")
                ' The new row holds the card's own 还款额度, which replaces the zero taken from the
                ' join.
                GetData.ReturnCount = TradData(0)("还款额度")
            End If
        End If
        GetData.zdDay = DateAdd(DateInterval.Day, TradData(0)("帐单日") - 1, ComDate)
        If TradData(0)("还款日") < TradData(0)("帐单日") Then
            ' A repayment day earlier than the bill day falls in the next month. For example, bill
            ' day 20 and repayment day 8 give day 8, one month after ComDate's month.
            GetData.hkDay = DateAdd(DateInterval.Month, 1, DateAdd(DateInterval.Day, TradData(0)("还款日") - 1, ComDate))
        Else
            GetData.hkDay = DateAdd(DateInterval.Day, TradData(0)("还款日") - 1, ComDate)
        End If
        GetData.AlreadyReturnCount = TradData(0)("已还金额")
        GetData.ConsumerReturnCount = TradData(0)("已刷金额")
        GetData.ConsumerCost = TradData(0)("交易成本")
        GetData.BankName = TradData(0)("所属银行") & ""
        GetData.TradMark = TradData(0)("交易备注") & ""
        GetData.TradStatus = IIf(TradData(0)("还款状态") = "1", True, False)
        GetData.EffectiveDate = TradData(0)("EffectiveDate")
        Return GetData
    End Function

End Class
