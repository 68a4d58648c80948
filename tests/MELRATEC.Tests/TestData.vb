Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Starts each test on a new database made from the shipped schema, with a few rows.</summary>
Public Module TestData
    Public Const Card1 As Long = 6225880123456789
    Public Const Card2 As Long = 4367420011112222

    Public Sub Reset()
        File.Delete(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, SqlitDataBase.DataBaseFile))
        Dim db As New SqlitDataBase
        db.UpdateSql("INSERT INTO 销售列表(ID,姓名,收费) VALUES (1,'张三',200),(2,'李四',300)")
        db.UpdateSql("INSERT INTO 卡主列表(ID,姓名,代理ID,卡数量,卡片总额) VALUES (1,'王五',1,2,30000),(2,'O''Neil',2,0,0)")
        AddCard(db, "A1", Card1, 5, 25, 5000, 10000)
        AddCard(db, "A2", Card2, 20, 8, 3000, 20000)
        db.UpdateSql("INSERT INTO 商户列表(商户名称,类型,费率) VALUES ('超市','ms',0.38),('酒店','ms',0.6),('加油站','yb',0.38)")
        db.Close()
        db.Dispose()
    End Sub

    Private Sub AddCard(ByVal db As SqlitDataBase, ByVal Code As String, ByVal Card As Long, ByVal zd As Integer, ByVal hk As Integer, ByVal hked As Integer, ByVal ed As Integer)
        db.UpdateSql("INSERT INTO 卡片列表(编号,卡号,密码,帐单日,还款日,EffectiveDate,卡片额度,还款额度,所属银行,客户ID,代理ID,客户名字,代理名字,备注) VALUES (@p0,@p1,'0',@p2,@p3,20201101,@p4,@p5,'招商银行',1,1,'王五','张三','')", Code, Card, zd, hk, ed, hked)
    End Sub

    ''' <summary>Runs Action with Agent.db beside the running exe holding Content, then puts the file back.</summary>
    Public Sub WithAgentFile(ByVal Content As String, ByVal Action As Action)
        Dim AgentFile As String = Path.Combine(Application.StartupPath, "Agent.db")
        Dim Kept As Byte() = If(File.Exists(AgentFile), File.ReadAllBytes(AgentFile), Nothing)
        Try
            File.WriteAllText(AgentFile, Content)
            Action()
        Finally
            If Kept Is Nothing Then File.Delete(AgentFile) Else File.WriteAllBytes(AgentFile, Kept)
        End Try
    End Sub

    ''' <summary>A control or member of a form, whatever its access.</summary>
    Public Function Member(Of T)(ByVal Owner As Object, ByVal Name As String) As T
        Dim Flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic
        Dim Prop As Reflection.PropertyInfo = Owner.GetType().GetProperty(Name, Flags)
        If Prop IsNot Nothing Then Return CType(Prop.GetValue(Owner), T)
        Return CType(Owner.GetType().GetField(Name, Flags).GetValue(Owner), T)
    End Function

    ''' <summary>Closes every open form, the last opened first.</summary>
    Public Sub CloseForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse().ToList()
            f.Dispose()
        Next
    End Sub

    ''' <summary>Lets the forms work until Done is true, for at most five seconds.</summary>
    Public Function WaitFor(ByVal Done As Func(Of Boolean)) As Boolean
        Dim Until As Date = Now.AddSeconds(5)
        While Not Done() AndAlso Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return Done()
    End Function

    ''' <summary>First value of a query on the test database.</summary>
    Public Function Scalar(ByVal Sql As String, ByVal ParamArray Values() As Object) As Object
        Dim db As New SqlitDataBase
        Dim dv As DataView = db.SelectSql(Sql, Values)
        db.Close()
        db.Dispose()
        Return If(dv.Count = 0, Nothing, dv(0)(0))
    End Function
End Module
