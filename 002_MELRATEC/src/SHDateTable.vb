Imports System.Data
''' <summary>
''' 还款与刷卡计划表：序号、日期、类型（还款或刷卡）、金额、机器ID、商户名称、是否刷卡（0 或 1）。
''' </summary>
Public Class SHDateTable
    ''' <summary>
    ''' The column order matters, because Add fills the columns by position.
    ''' </summary>
    Dim tb As DataTable
    Sub New(ByVal TableName As String)
        tb = New DataTable(TableName)
        tb.Columns.Add("ID", GetType(Integer))
        tb.Columns.Add("APDay", GetType(Date))
        tb.Columns.Add("APType", GetType(String))
        tb.Columns.Add("APMoney", GetType(Decimal))
        tb.Columns.Add("PID", GetType(Integer))
        tb.Columns.Add("merName", GetType(String))
        tb.Columns.Add("isSK", GetType(Int16))
    End Sub
    ''' <summary>各部分以 "‖" 分隔，按位置填入各列</summary>
    Public Sub Add(ByVal FieldValue As String)
        Dim r As DataRow = tb.NewRow
        ' Each part is converted to its column's type; fewer than seven parts leave the later
        ' columns null, and more than seven fail when an index passes the last column.
        Dim vals() As String = Split(FieldValue, "‖")
        For i As Integer = 0 To vals.Length - 1
            r(i) = vals(i)
        Next
        tb.Rows.Add(r)
    End Sub
    ''' <summary>
    ''' Returns the table itself, so rows added later also appear in what callers hold.
    ''' </summary>
    Public Function DataTable() As DataTable
        Return tb
    End Function
End Class
