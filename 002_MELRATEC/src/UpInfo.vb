' Applies edits to the ledger (交易帐表) and trade list (交易列表) tables, then asks UpCardDataTable to
' refresh the cached tables each change affects. Each method opens its own SqlitDataBase and
' closes it after the refresh calls. String arguments have single quotes doubled before being
' spliced into SQL.
Imports System.Data.SQLite
Public Class UpInfo
    Public Sub Agent(ByVal MasterID As Integer, ByVal NewAgentID As Int64)
        Dim db As New SqlitDataBase
        ' Moves every ledger row of the customer, across all months, to the new agent.
        db.UpdateSql("Update 交易帐表 Set 代理ID=" & NewAgentID & " Where 客户ID=" & MasterID)
        UpCardDataTable.Update(TableName.TradManageTable)
        UpCardDataTable.Update(TableName.CardMasterTable)
        db.Close()
        db.Dispose()
    End Sub

    Public Sub Code(ByVal OldCodeID As String, ByVal NewCodeID As String)
        Dim db As New SqlitDataBase
        ' The code is renamed in both tables so that ledger and trade records stay linked by 编号.
        db.UpdateSql("Update 交易帐表 Set 编号='" & Replace(NewCodeID, "'", "''") & "' Where 编号='" & Replace(OldCodeID, "'", "''") & "'")
        db.UpdateSql("Update 交易列表 Set 编号='" & Replace(NewCodeID, "'", "''") & "' Where 编号='" & Replace(OldCodeID, "'", "''") & "'")
        UpCardDataTable.Update(TableName.CardManageTable)
        UpCardDataTable.Update(TableName.TradManageTable)
        UpCardDataTable.Update(TableName.TradRecordTable)
        db.Close()
        db.Dispose()
    End Sub

    Public Sub Card(ByVal Code As String, ByVal NewCard As Int64)
        Dim db As New SqlitDataBase
        db.UpdateSql("Update 交易帐表 Set 卡号=" & NewCard & " Where 编号='" & Replace(Code, "'", "''") & "'")
        db.UpdateSql("Update 交易列表 Set 卡号=" & NewCard & " Where 编号='" & Replace(Code, "'", "''") & "'")
        UpCardDataTable.Update(TableName.CardManageTable)
        UpCardDataTable.Update(TableName.TradManageTable)
        UpCardDataTable.Update(TableName.TradRecordTable)
        db.Close()
        db.Dispose()
    End Sub

    Public Sub UpdateTradData(ByVal CardCode As String, ByVal YearMonth As Integer, ByVal TradMoney As Double, ByVal TradType As String, ByVal MerMoney As Double)
        Dim db As New SqlitDataBase
        Try
            ' Only the exact text 还款 counts as a repayment. Any other TradType is treated as a
            ' swipe that also adds MerMoney to the running cost.
            If TradType = "还款" Then
                db.UpdateSql("Update 交易帐表 SET 已还金额=已还金额 + " & TradMoney & ",还款笔数=还款笔数+1 where 编号='" & Replace(CardCode, "'", "''") & "' and 交易年月=" & YearMonth)
            Else
                db.UpdateSql("Update 交易帐表 set 已刷金额=已刷金额 + " & TradMoney & ",交易成本=交易成本+" & MerMoney & ",刷卡笔数=刷卡笔数+1 where 编号='" & Replace(CardCode, "'", "''") & "' and 交易年月=" & YearMonth)
            End If
            UpCardDataTable.Update(TableName.TradManageTable)
            UpCardDataTable.Update(TableName.TradRecordTable)
        Finally
            db.Close()
            db.Dispose()
        End Try
    End Sub
End Class
