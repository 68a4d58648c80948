Imports DevComponents.AdvTree

Public Class FormTests
    Implements IDisposable

    Public Sub New()
        TestData.Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
    End Sub

    <Fact>
    Public Sub LoginIsTitledFromAgentDbAndOpensTheFourScreens()
        ' Agent.db is a comma list whose first field becomes the login title.
        TestData.WithAgentFile("卡管家,http://a.example,a.rar,1",
            Sub()
                Dim Start As New Login
                Start.Show()
                Assert.Equal("卡管家", Start.Text)
                ' Each of the four buttons opens one screen.
                For Each Button As Button In {Start.ButtonX1, Start.ButtonX2, Start.ButtonX3, Start.ButtonX4}
                    Button.PerformClick()
                Next
                Dim Opened As String() = Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType().Name).ToArray()
                ' OpenForms keeps opening order, so the login comes first and the screens follow
                ' in click order.
                Assert.Equal({"Login", "CardMaster", "TradingAP", "TradAP1", "Settlement"}, Opened)
            End Sub)
    End Sub

    <Fact>
    Public Sub CardManageAddsACardWithPasswordZeroAndTheNames()
        ' The card screen reads its customer and agent from the shared Parm fields, so they are
        ' set before the form is created.
        Parm.CMID = 1
        Parm.CMCname = "王五"
        Parm.SalesName = "张三"
        Dim Cards As New CardManage
        Cards.Show()
        Assert.Equal(2, Cards.DataGridViewX1.Rows.Count)
        Cards.CardBox.Text = "6011000011112222"
        ' An empty password is stored as 0.
        Cards.PwdBox.Text = ""
        Cards.edBox.Text = "5000"
        Cards.zdBox.Text = "10"
        Cards.hkBox.Text = "28"
        Cards.hkedBox.Text = "4000"
        Cards.BankComList.SelectedIndex = 2
        Cards.ButtonX1.PerformClick()
        Dim Row As DataRowView = New SqlitDataBase().SelectSql("SELECT * FROM 卡片列表 WHERE 卡号=6011000011112222")(0)
        Assert.Equal("0", Row("密码"))
        Assert.Equal("王五", Row("客户名字"))
        Assert.Equal("张三", Row("代理名字"))
        ' The agent ID comes from the Parm customer, whose agent is 1.
        Assert.Equal(1L, Row("代理ID"))
        Assert.Equal(3L, TestData.Scalar("SELECT 卡数量 FROM 卡主列表 WHERE ID=1"))
        Assert.Equal(3, Cards.DataGridViewX1.Rows.Count)
    End Sub

    <Fact>
    Public Sub TradingAPListsTheAgentsCardsForTheMonthAndOpensTheirLedgers()
        Dim Plans As New TradingAP
        Plans.Show()
        ' These controls are not public, so Member reaches them through reflection.
        Member(Of ComboBox)(Plans, "SalesBox").SelectedIndex = 0
        Member(Of Button)(Plans, "ButtonX1").PerformClick()
        Dim Tree As AdvTree = Member(Of AdvTree)(Plans, "AdvTree1")
        ' The tree may fill after the click returns, so the message loop runs until both cards are
        ' shown.
        Assert.True(WaitFor(Function() Tree.Nodes.Count = 2))
        ' A node shows the card number in groups of four, followed by the customer's name.
        Assert.StartsWith("6225 8801 2345 6789 王五", Tree.Nodes(0).Text)
        Dim Month As Integer = Today.Year * 100 + Today.Month
        ' Listing the month creates a ledger row for each of the agent's two cards.
        Assert.Equal(2L, TestData.Scalar("SELECT COUNT(*) FROM 交易帐表 WHERE 交易年月=@p0", Month))
    End Sub

End Class
