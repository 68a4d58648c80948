''' <summary>
''' Writes one field of the rows matched by a WHERE clause, after converting the value by column
''' type: "int" strips spaces and commas and stores a Decimal, "date" stores a yyyyMMdd number, and
''' anything else stores its text. Table, field and WHERE text go into the SQL as given, and only
''' the value is a parameter. Validation failures and database exceptions both come back as the
''' returned message instead of being thrown.
''' </summary>
Public Class DAL
    ''' <summary>
    ''' 更新一张表中一个字段的值。ValueType 为表格列的 "int"、"char" 或 "date"；
    ''' 返回空字符串表示成功，否则为错误原因。
    ''' </summary>
    Public Function UpDataDB(ByVal Table As String, ByVal Field As String, ByVal Value As Object, ByVal ValueType As String, ByVal Where As String) As String
        Dim Data As Object
        Select Case ValueType
            Case "int"
                ' 数字列显示时带有分隔符，如卡号 "6225 8801 2345 6789"
                Dim Num As String = Replace(Replace(Value & "", " ", ""), ",", "")
                If Not IsNumeric(Num) Then Return Field & " 必须为数字"
                ' For example "6225 8801" becomes 62258801.
                Data = CDec(Num)
            Case "date"
                If Not IsDate(Value) Then Return Field & " 必须为日期"
                Data = FormatDate.DateNum(CDate(Value))
            Case Else
                Data = Value & ""
        End Select
        Try
            Dim db As New SqlitDataBase
            db.UpdateSql("UPDATE " & Table & " SET [" & Field & "]=@p0 WHERE " & Where, Data)
            db.Close()
            db.Dispose()
        Catch ex As Exception
            Return ex.Message
        End Try
        Return ""
    End Function
End Class
