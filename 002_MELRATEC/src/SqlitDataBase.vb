Imports System.Data.SQLite
Imports System.IO
''' <summary>
''' 访问程序目录下的 SQLite 数据库；数据库不存在时按 Schema.sql 建立。
''' Values of new SQL are passed as @p0, @p1 ... in the order given.
''' </summary>
Public Class SqlitDataBase
    Implements IDisposable

    ''' <summary>
    ''' The database file lives in the application's base directory, not the current working
    ''' directory.
    ''' </summary>
    Public Const DataBaseFile As String = "MELRATEC.db"
    Public Const SchemaFile As String = "Schema.sql"
    ''' <summary>
    ''' The lock is shared by all instances, so only one constructor at a time checks for the file
    ''' and may run the schema.
    ''' </summary>
    Private Shared ReadOnly CreateLock As New Object
    Private Conn As SQLiteConnection

    Sub New()
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Dim dbPath As String = Path.Combine(folder, DataBaseFile)
        SyncLock CreateLock
            ' The file is checked before Open, because opening a missing SQLite file creates it,
            ' and the schema would then never run.
            Dim isNew As Boolean = Not File.Exists(dbPath)
            Conn = New SQLiteConnection("Data Source=" & dbPath)
            Conn.Open()
            ' The whole schema text runs as one command with no values.
            If isNew Then UpdateSql(File.ReadAllText(Path.Combine(folder, SchemaFile)))
        End SyncLock
    End Sub

    Private Function NewCommand(ByVal Sql As String, ByVal Values() As Object) As SQLiteCommand
        Dim cmd As New SQLiteCommand(Sql, Conn)
        For i As Integer = 0 To Values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, Values(i))
        Next
        Return cmd
    End Function

    ''' <summary>查询，返回结果的 DataView</summary>
    Public Function SelectSql(ByVal Sql As String, ByVal ParamArray Values() As Object) As DataView
        Dim dt As New DataTable
        Using cmd As SQLiteCommand = NewCommand(Sql, Values), da As New SQLiteDataAdapter(cmd)
            da.Fill(dt)
        End Using
        ' The rows are copied into an in-memory table, so the returned view stays readable after
        ' Close.
        Return dt.DefaultView
    End Function

    ''' <summary>执行更新语句，返回受影响的行数</summary>
    Public Function UpdateSql(ByVal Sql As String, ByVal ParamArray Values() As Object) As Integer
        Using cmd As SQLiteCommand = NewCommand(Sql, Values)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' Callers call Close and then Dispose; each instance owns one open connection.
    ''' </summary>
    Public Sub Close()
        Conn.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Conn.Dispose()
    End Sub
End Class
