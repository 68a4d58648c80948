' Builds a DataTable, named by the caller, with APDay, APWeek, APMoney and isAP columns. Each Add
' call adds one row. The table is returned directly or inside a new DataSet.
Imports System.Data
Public Class APDateTable
    Dim tb As DataTable
    Dim ds As DataSet
    Sub New(ByVal TableName As String)
        tb = New DataTable(TableName)
        Dim c As DataColumn = New DataColumn
        c.DataType = Type.GetType("System.DateTime")
        c.ColumnName = "APDay"
        tb.Columns.Add(c)
        c = New DataColumn
        c.DataType = Type.GetType("System.String")
        c.ColumnName = "APWeek"
        tb.Columns.Add(c)
        c = New DataColumn
        c.DataType = Type.GetType("System.Decimal")
        c.ColumnName = "APMoney"
        tb.Columns.Add(c)
        c = New DataColumn
        c.DataType = Type.GetType("System.Int16")
        c.ColumnName = "isAP"
        tb.Columns.Add(c)
    End Sub
    Public Sub Add(ByVal FieldValue As String)
        Dim vals As Array
        Dim r As DataRow = tb.NewRow
        ' Parts fill the columns by position and are converted to each column's type. A string
        ' without the separator sets only APDay, and the other columns stay DBNull.
        If InStr(FieldValue, "‖") > 0 Then
            vals = Split(FieldValue, "‖")
            For i As Integer = 0 To vals.Length - 1
                r(i) = vals(i)
            Next
        Else
            r(0) = FieldValue
        End If
        tb.Rows.Add(r)
    End Sub
    Public Function DataSet() As DataSet
        ' Call this at most once, because a DataTable can belong to only one DataSet and a second
        ' call would throw.
        ds = New DataSet
        ds.Tables.Add(tb)
        Return ds
    End Function
    Public Function DataTable() As DataTable
        Return tb
    End Function
End Class
