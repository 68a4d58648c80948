''' <summary>从数据库重新读取 CardDataTable 中的一张表</summary>
Public Class UpCardDataTable
    ''' <summary>
    ''' Table picks which shared field of CardDataTable is replaced with the Table of a fresh SELECT
    ''' * over one Chinese-named database table. Any value outside the seven cases leaves every
    ''' field unchanged, but a connection is still opened and then closed.
    ''' </summary>
    Public Shared Sub Update(ByVal Table As TableName)
        Dim db As New SqlitDataBase
        Select Case Table
            Case TableName.AgentListTable
                CardDataTable.AgentListTable = db.SelectSql("SELECT * FROM 销售列表").Table
            Case TableName.CardMasterTable
                CardDataTable.CardMasterTable = db.SelectSql("SELECT * FROM 卡主列表").Table
            Case TableName.CardManageTable
                CardDataTable.CardManageTable = db.SelectSql("SELECT * FROM 卡片列表").Table
            Case TableName.TradManageTable
                CardDataTable.TradManageTable = db.SelectSql("SELECT * FROM 交易帐表").Table
            Case TableName.TradRecordTable
                CardDataTable.TradRecordTable = db.SelectSql("SELECT * FROM 交易列表").Table
            Case TableName.SettlementTable
                CardDataTable.SettlementTable = db.SelectSql("SELECT * FROM 结算列表").Table
            Case TableName.PosListTable
                CardDataTable.PosListTable = db.SelectSql("SELECT * FROM 商户列表").Table
        End Select
        ' The connection is used for this one query only, so it is closed and disposed once the
        ' chosen field has been assigned.
        db.Close()
        db.Dispose()
    End Sub
End Class
