''' <summary>
''' Builds ComboxData item lists from the 销售列表 table, each method opening its own SqlitDataBase and
''' closing and disposing it after the rows are copied. List pairs each ID with its 姓名, while
''' ListWithFee packs ID and 收费 into one "ID|fee" string as the item key.
''' </summary>
Public Class ShowSalse
    Public Function List() As ArrayList
        Dim Records As New ArrayList
        Dim SqliteDB As New SqlitDataBase
        Dim dataview As DataView
        dataview = SqliteDB.SelectSql("Select ID,姓名 from 销售列表")

        ' An empty table yields a single placeholder item with key 0, so callers always get at
        ' least one entry.
        If dataview.Count = 0 Then
            Records.Add(New ComboxData(0, "无销售"))
        End If

        Dim ID As Integer
        For Each N As Object In dataview

            ID = N("ID")
            Records.Add(New ComboxData(ID, N("姓名").ToString))
        Next

        dataview = Nothing
        SqliteDB.Close()
        SqliteDB.Dispose()
        Return Records

    End Function


    Public Function ListWithFee() As ArrayList
        Dim Records As New ArrayList
        Dim SqliteDB As New SqlitDataBase
        Dim dataview As DataView
        dataview = SqliteDB.SelectSql("Select ID,姓名,收费 from 销售列表")

        If dataview.Count = 0 Then
            Records.Add(New ComboxData(0, "无销售"))
        End If

        Dim id As String
        For Each N As Object In dataview

            id = N("ID") & "|" & N("收费")
            Records.Add(New ComboxData(id, N("姓名").ToString))
        Next

        dataview = Nothing
        SqliteDB.Close()
        SqliteDB.Dispose()
        Return Records

    End Function

End Class
