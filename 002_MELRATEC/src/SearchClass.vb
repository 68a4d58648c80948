''' <summary>
''' Each method finds the ID of the row in 销售列表 or 卡主列表 whose 姓名 exactly matches the given name,
''' doubling single quotes so the name stays inside the SQL string literal.
''' </summary>
Public Class SearchClass
    Public Function SearchAgentID(ByVal AgentName As String) As Integer
        Dim Sqlite As New SqlitDataBase
        Dim Dv As DataView

        Dv = Sqlite.SelectSql("select ID from 销售列表 where 姓名='" & Replace(AgentName, "'", "''") & "'")
        ' No match returns 0.
        If Dv.Count = 0 Then Return 0

        Return Dv(0)(0)
    End Function

    Public Function SearchMasterID(ByVal MasterName As String) As Integer
        Dim Sqlite As New SqlitDataBase
        Dim Dv As DataView

        Dv = Sqlite.SelectSql("select ID from 卡主列表 where 姓名='" & Replace(MasterName, "'", "''") & "'")
        If Dv.Count = 0 Then Return 0

        Return Dv(0)(0)
    End Function

End Class
