''' <summary>
''' Checks the settlement screen against trades entered through the ledger screen. The constructor
''' records a 3000 repayment and a 2000 swipe at 0.6% for the first card this month. It then adds a
''' January 2016 ledger row with 1000 repaid, 500 swiped and a cost of 3. Last it opens the
''' settlement screen and runs the query once. The figures are cost, and repaid minus swiped, for
''' this month and for all months.
''' </summary>
Public Class SettlementTests
    Implements IDisposable

    Private ReadOnly Screen As Settlement

    Public Sub New()
        TestData.Reset()
        Dim Trades As New CardTradManage(TestData.Card1)
        Trades.Show()
        Trades.SwitchButton1.Checked = False
        Trades.TradMoney.Value = 3000
        Trades.ButtonX1.PerformClick()
        Trades.SwitchButton1.Checked = True
        Trades.PosList.SelectedIndex = 1
        Trades.TradMoney.Value = 2000
        Trades.ButtonX1.PerformClick()
        Trades.Dispose()
        ' This older row lets the all-time figures differ from the monthly ones: cost 12 + 3 = 15
        ' and unswiped 1000 + 500 = 1500.
        TestData.Scalar("INSERT INTO 交易帐表(编号,卡号,已还金额,已刷金额,交易年月,交易成本,代理ID) VALUES ('A1',@p0,1000,500,201601,3,1)", TestData.Card1)
        Screen = New Settlement
        Screen.Show()
        Screen.ButtonX1.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Screen.Dispose()
    End Sub

    <Fact>
    Public Sub QueryListsTheAgentsCardsTradesAndFigures()
        ' Only the card with trades is listed under its agent until CheckBoxX1 adds the card that
        ' has none.
        Assert.Equal(1, Screen.AdvTree1.Nodes.Count)
        Assert.Equal(1, Screen.AdvTree1.Nodes(0).Nodes.Count)
        Assert.Equal(2, Screen.ListViewEx1.Items.Count)
        Assert.Equal("2000", Screen.ListViewEx1.Items(1).SubItems(3).Text)
        Assert.Equal("12", Screen.MonthCostLabel1.Text)
        ' This month's repaid-minus-swiped figure is 3000 − 2000 = 1000.
        Assert.Equal("1000", Screen.MonthCostLabel3.Text)
        Assert.Equal("15", Screen.CostLabel1.Text)
        Assert.Equal("1500", Screen.CostLabel3.Text)
        Screen.CheckBoxX1.Checked = True
        Screen.ButtonX1.PerformClick()
        Assert.Equal(2, Screen.AdvTree1.Nodes(0).Nodes.Count)
    End Sub

    <Fact>
    Public Sub ASettlementIsListedAndMovesItsAmountFromUnsettledToSettled()
        Screen.jsType.SelectedIndex = 1
        Screen.jsMoneys.Value = 400
        Screen.jsMarks.Text = "现金"
        ' CheckBoxX2 takes the amount from the deposit, which shows as a suffix on the note.
        Screen.CheckBoxX2.Checked = True
        Screen.ButtonX4.PerformClick()
        Assert.Equal("400", Screen.MonthCostLabel4.Text)
        ' The 400 settled leaves 1000 − 400 = 600 this month and 1500 − 400 = 1100 overall.
        Assert.Equal("600", Screen.MonthlessLabel.Text)
        Assert.Equal("1100", Screen.LabelX15.Text)
        Assert.Equal("现金（从预存款扣除）", Screen.jsMonthRecordLists.Items(0).SubItems(4).Text)
        Assert.Equal(1, Screen.jsRecordLists.Items.Count)
        Assert.Equal("少刷", TestData.Scalar("SELECT 类别 FROM 结算列表"))
    End Sub

End Class
