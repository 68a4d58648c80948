''' <summary>
''' Drives the per-card monthly ledger screen for the first seeded card and checks the ledger row
''' for the current month. The constructor rebuilds the database and opens the screen, and opening
''' it must create that month's ledger row. Record enters a repayment or a swipe through the form.
''' Ledger reads one field of the current month's row for code A1. Expected figures come from the
''' seeds: a repayment limit of 5000, a statement day of 5, and machine fees of 0.38% and 0.6%.
''' </summary>
Public Class CardTradManageTests
    Implements IDisposable

    Private ReadOnly Trades As CardTradManage
    ''' <summary>
    ''' Ledger rows are keyed by a yyyymm month, so March 2016 would be 201603.
    ''' </summary>
    Private ReadOnly Month As Integer = Today.Year * 100 + Today.Month

    Public Sub New()
        TestData.Reset()
        Trades = New CardTradManage(TestData.Card1)
        Trades.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Trades.Dispose()
    End Sub

    Private Function Ledger(ByVal Field As String) As Object
        ' The field name is joined into the SQL text, while the month is passed as a parameter.
        Return TestData.Scalar("SELECT " & Field & " FROM 交易帐表 WHERE 编号='A1' AND 交易年月=@p0", Month)
    End Function

    ''' <summary>
    ''' Swipe True records a swipe on the selected machine, and False records a repayment.
    ''' </summary>
    Private Sub Record(ByVal Swipe As Boolean, ByVal Money As Integer)
        Trades.SwitchButton1.Checked = Swipe
        Trades.TradMoney.Value = Money
        Trades.ButtonX1.PerformClick()
    End Sub

    <Fact>
    Public Sub OpeningShowsTheMonthOfTheCardAndOpensItsLedger()
        ' Nothing has been repaid yet, so the amount left equals the whole 5000 limit.
        Assert.Equal("5000 元", Trades.whje.Text)
        Assert.Equal(Format(New Date(Today.Year, Today.Month, 5), "yyyy-MM-dd"), Trades.zdrq.Text)
        Assert.Equal("编号：A1", Trades.LabelX17.Text)
        Assert.Equal(5000.0, Ledger("还款额度"))
    End Sub

    <Fact>
    Public Sub ARepaymentAndASwipeAreListedAndChangeTheLedgerAndFigures()
        Record(False, 3000)
        ' Index 1 is the 0.6% machine, so a 2000 swipe costs 2000 × 0.6 / 100 = 12.
        Trades.PosList.SelectedIndex = 1
        Record(True, 2000)
        Assert.Equal(2, Trades.ListViewEx1.Items.Count)
        Assert.Equal("还款", Trades.ListViewEx1.Items(0).SubItems(1).Text)
        Assert.Equal("酒店", Trades.ListViewEx1.Items(1).SubItems(4).Text)
        Assert.Equal(3000.0, Ledger("已还金额"))
        Assert.Equal(2000.0, Ledger("已刷金额"))
        Assert.Equal(12.0, Ledger("交易成本"))
        Assert.Equal(12.0, TestData.Scalar("SELECT 交易费用 FROM 交易列表 WHERE 交易类型='刷卡'"))
        ' Left to repay is 5000 − 3000 = 2000, left to swipe is 3000 − 2000 = 1000, and progress
        ' is 3000 / 5000 = 60%.
        Assert.Equal("2000 元", Trades.whje.Text)
        Assert.Equal("1000 元", Trades.wsje.Text)
        Assert.Equal(60, Trades.hkProBar.Value)
    End Sub

    <Fact>
    Public Sub ChoosingAMachineShowsItsFee()
        Trades.TradMoney.Value = 1000
        Trades.PosList.SelectedIndex = 1
        ' The fee label updates as soon as a machine is chosen: 1000 at 0.6% is 6.
        Assert.Equal("费率：0.6%，费用：6 元", Trades.LabelX22.Text)
    End Sub

    <Fact>
    Public Sub DeletingATradeTakesItOutOfTheLedger()
        Trades.PosList.SelectedIndex = 0
        ' Machine 0 charges 0.38%, so this swipe adds 3.8 to the cost that deleting the trade must
        ' take away again.
        Record(True, 1000)
        CardTradManage.DeleteTrad(TestData.Scalar("SELECT ID FROM 交易列表"))
        Assert.Equal(0.0, Ledger("已刷金额"))
        Assert.Equal(0L, Ledger("刷卡笔数"))
        ' The cost is rounded to two places, so a floating-point residue from the subtraction does
        ' not fail the check.
        Assert.Equal(0.0, Math.Round(CDbl(Ledger("交易成本")), 2))
        Assert.Equal(0L, TestData.Scalar("SELECT COUNT(*) FROM 交易列表"))
    End Sub

    <Fact>
    Public Sub IncomeAndRepaidStateAreStoredForTheMonth()
        Trades.jysyMoney.Value = 88.5
        Trades.ButtonX6.PerformClick()
        Assert.Equal(88.5, Ledger("交易收益"))
        ' The menu item toggles the repaid state, so two clicks return it to 0.
        Trades.ButtonItem3.RaiseClick()
        Assert.Equal(1L, Ledger("还款状态"))
        Trades.ButtonItem3.RaiseClick()
        Assert.Equal(0L, Ledger("还款状态"))
    End Sub

    <Fact>
    Public Sub PreviousMonthOpensItsOwnLedger()
        ' This button moves the screen back one month, and the title must name that month.
        Trades.ButtonX3.PerformClick()
        Dim Before As Date = Today.AddMonths(-1)
        Assert.Contains(Before.Year & "年" & Before.Month & "月", Trades.Text)
        Assert.Equal(2, Trades.AdvTree2.Nodes.Count)
    End Sub

    <Fact>
    Public Sub ChangingTheCodeOrNumberKeepsTheLedgerLinked()
        Record(False, 500)
        ' Renaming the code must carry the earlier repayment over to the new code, so the ledger
        ' keeps pointing at it.
        Trades.ChangeCode("X9")
        Assert.Equal("X9", TestData.Scalar("SELECT 编号 FROM 卡片列表 WHERE CID=1"))
        Assert.Equal(1L, TestData.Scalar("SELECT COUNT(*) FROM 交易列表 WHERE 编号='X9'"))
        Trades.ButtonX5.PerformClick()
        ' The new number must reach both the ledger row under the new code and the card row.
        Trades.ChangeCard(1234567890123456)
        Assert.Equal(1234567890123456L, TestData.Scalar("SELECT 卡号 FROM 交易帐表 WHERE 编号='X9'"))
        Assert.Equal(1234567890123456L, TestData.Scalar("SELECT 卡号 FROM 卡片列表 WHERE CID=1"))
    End Sub

End Class
