''' <summary>商户列表中的机器，及五类机器各自的台数</summary>
Public Class PosTypeList
    ''' <summary>
    ''' Holds one ComboxData per machine with its ID as Key, and the type fields count machines by
    ''' type code.
    ''' </summary>
    Public Property PosArrList As New ArrayList
    Public Property msType As Integer
    Public Property ybType As Integer
    Public Property cyType As Integer
    Public Property fdType As Integer
    Public Property fcType As Integer
End Class

Public Class ShowPos
    Public Function List() As PosTypeList
        Dim Pos As New PosTypeList
        Dim SqliteDB As New SqlitDataBase
        ' The machines are listed in ID order.
        Dim dataview As DataView = SqliteDB.SelectSql("Select ID,商户名称,类型 from 商户列表 order by ID")
        For Each N As DataRowView In dataview
            Pos.PosArrList.Add(New ComboxData(CInt(N("ID")), N("商户名称").ToString))
            ' A type other than the five codes still adds the machine to the list but adds to none
            ' of the counts.
            Select Case N("类型").ToString
                Case "ms" : Pos.msType += 1
                Case "yb" : Pos.ybType += 1
                Case "cy" : Pos.cyType += 1
                Case "fd" : Pos.fdType += 1
                Case "fc" : Pos.fcType += 1
            End Select
        Next
        SqliteDB.Close()
        SqliteDB.Dispose()
        Return Pos
    End Function
End Class
