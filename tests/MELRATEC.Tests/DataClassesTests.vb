Imports System.IO

Public Class DataClassesTests

    Public Sub New()
        TestData.Reset()
    End Sub

    <Fact>
    Public Sub CardInfoGetsReadsTheCardAndNothingForAnUnknownOne()
        ' Card1 is seeded with code A1, the first agent and customer, an expiry of 20201101 and a
        ' repayment limit of 5000.
        Dim Card As CardProperties = New CardInfo().Gets(TestData.Card1)
        Assert.Equal("A1", Card.CodeID)
        Assert.Equal("张三", Card.AgentName)
        Assert.Equal("王五", Card.MasterName)
        Assert.Equal(20201101, Card.yxDay)
        Assert.Equal(5000.0, Card.hked)
        ' An unknown card number gives an empty record with CardID 0 instead of an error.
        Assert.Equal(0L, New CardInfo().Gets(123).CardID)
    End Sub

    <Fact>
    Public Sub CardInfoGetsForAMonthLeavesWhatIsNotRepaidAndDatesTheBill()
        ' A March 2016 ledger row for card A2 with 1200 repaid against a 3000 limit leaves 1800 to
        ' pay.
        TestData.Scalar("INSERT INTO 交易帐表(编号,卡号,已还金额,还款额度,交易年月) VALUES ('A2',@p0,1200,3000,201603)", TestData.Card2)
        Dim Card As CardProperties = New CardInfo().Gets(TestData.Card2, 201603)
        Assert.Equal(1800.0, Card.ApMoney)
        Assert.Equal(#3/20/2016#, Card.zdDate)
        ' The due day 8 comes before the statement day 20, so it falls in the next month.
        Assert.Equal(#4/8/2016#, Card.hkDate)
        ' The March 2016 due date has already passed, so the card counts as overdue.
        Assert.True(Card.isOverdue)
        ' Card1 has no ledger row for that month, so the whole 5000 limit is still owed.
        Assert.Equal(5000.0, New CardInfo().Gets(TestData.Card1, 201603).ApMoney)
    End Sub

    <Fact>
    Public Sub CardInfoGetsClampsDaysToTheEndOfTheMonth()
        ' Days 31 and 30 do not exist in February 2016, so both clamp to the 29th of that leap
        ' year.
        TestData.Scalar("UPDATE 卡片列表 SET 帐单日=31,还款日=30 WHERE 卡号=@p0", TestData.Card1)
        Dim Card As CardProperties = New CardInfo().Gets(TestData.Card1, 201602)
        Assert.Equal(29, Card.zdDay)
        Assert.Equal(29, Card.hkDay)
        Assert.Equal(#2/29/2016#, Card.zdDate)
        Assert.Equal(#2/29/2016#, Card.hkDate)
    End Sub

    <Fact>
    Public Sub TradInfoGetsAddsTheMonthLedgerRowOnceAndReadsACustomerWithoutAgent()
        ' The first call creates the 201603 ledger row and takes the agent's fee of 200 as the
        ' rate.
        Dim Trad As TradProperties = New TradInfo().Gets(TestData.Card1, 201603, #3/1/2016#)
        Assert.Equal(5000.0, Trad.ReturnCount)
        Assert.Equal("王五", Trad.MasterName)
        Assert.Equal("张三", Trad.AgentName)
        Assert.Equal(200.0, Trad.AgentRate)
        Assert.Equal(#3/5/2016#, Trad.zdDay)
        ' The due day 25 comes after the statement day 5, so both dates fall in March.
        Assert.Equal(#3/25/2016#, Trad.hkDay)
        Assert.Equal(20201101, Trad.EffectiveDate)
        ' A second call for the same card and month must reuse the row, as the count of 1 below
        ' shows.
        Trad = New TradInfo().Gets(TestData.Card1, 201603, #3/1/2016#)
        Assert.Equal(5000.0, Trad.ReturnCount)
        Assert.Equal(1L, TestData.Scalar("SELECT COUNT(*) FROM 交易帐表 WHERE 卡号=@p0 AND 交易年月=201603", TestData.Card1))
        ' Card2's due day 8 comes before its statement day 20, so the due date moves to April.
        Assert.Equal(#4/8/2016#, New TradInfo().Gets(TestData.Card2, 201603, #3/1/2016#).hkDay)
        ' With agent ID 0 there is no agent to join, so a fresh month gives an empty name and a
        ' rate of 0.
        TestData.Scalar("UPDATE 卡主列表 SET 代理ID=0 WHERE ID=1")
        Trad = New TradInfo().Gets(TestData.Card1, 201604, #4/1/2016#)
        Assert.Equal("", Trad.AgentName)
        Assert.Equal(0.0, Trad.AgentRate)
    End Sub

    <Fact>
    Public Sub UpdateTradDataAddsRepaymentsAndSwipesToTheLedger()
        ' The ledger row must exist before UpdateTradData can add to it.
        Call New TradInfo().Gets(TestData.Card1, 201603, #3/1/2016#)
        Dim Up As New UpInfo
        Up.UpdateTradData("A1", 201603, 1000, "还款", 0)
        ' A swipe adds to the swiped sum, the swipe count and the cost, while a repayment adds
        ' only to the repaid sum and its count.
        Up.UpdateTradData("A1", 201603, 600, "刷卡", 3.6)
        Dim Row As DataRowView = New SqlitDataBase().SelectSql("SELECT * FROM 交易帐表 WHERE 编号='A1'")(0)
        Assert.Equal(1000.0, Row("已还金额"))
        Assert.Equal(1L, Row("还款笔数"))
        Assert.Equal(600.0, Row("已刷金额"))
        Assert.Equal(3.6, Row("交易成本"))
        Assert.Equal(1L, Row("刷卡笔数"))
        ' After these calls 5000 − 1000 = 4000 is left to repay.
        Assert.Equal(4000.0, New CardInfo().Gets(TestData.Card1, 201603).ApMoney)
        Assert.Equal(1, CardDataTable.TradManageTable.Rows.Count)
    End Sub

    <Fact>
    Public Sub UpInfoMovesLedgerRowsToAnotherAgentCodeAndCard()
        Call New TradInfo().Gets(TestData.Card1, 201603, #3/1/2016#)
        Dim Up As New UpInfo
        ' Every ledger row of agent 1 is moved to agent 2.
        Up.Agent(1, 2)
        Assert.Equal(2L, TestData.Scalar("SELECT 代理ID FROM 交易帐表 WHERE 编号='A1'"))
        ' The new code holds an apostrophe, so the query below doubles it to match the stored
        ' value.
        Up.Code("A1", "B'1")
        Assert.Equal(TestData.Card1, TestData.Scalar("SELECT 卡号 FROM 交易帐表 WHERE 编号='B''1'"))
        Up.Card("B'1", 1234)
        Assert.Equal(1234L, TestData.Scalar("SELECT 卡号 FROM 交易帐表 WHERE 编号='B''1'"))
    End Sub

    <Fact>
    Public Sub MasterCountSumsTheCachedCardsOfOneCustomer()
        ' The count reads the cached card table, so that table is reloaded first.
        UpCardDataTable.Update(TableName.CardManageTable)
        Dim Count As MasterProperties = New DAL_MasterCount().Count(1)
        Assert.Equal(2, Count.CardCount)
        ' 8000 is the sum of the repayment limits 5000 and 3000, not of the credit lines.
        Assert.Equal(8000.0, Count.CardPriceCount)
        ' A customer without cards gives zero for both figures rather than an error.
        Assert.Equal(0, New DAL_MasterCount().Count(2).CardCount)
        Assert.Equal(0.0, New DAL_MasterCount().Count(2).CardPriceCount)
    End Sub

    <Fact>
    Public Sub ZdhkCalcPutsAnEarlierDueDayInTheNextMonth()
        ' Statement day 20 with due day 8 puts the due date in the next month, 8 April 2016.
        Dim Data As ZdhkProperties = New ZdhkCalc().Calc(#3/1/2016#, 20, 8)
        Assert.Equal(#3/20/2016#, Data.zdDay)
        Assert.Equal(#4/8/2016#, Data.hkDay)
        ' syDay is positive when the due date is past and, by the check at the end, negative when
        ' it lies ahead.
        Assert.True(Data.syDay > 0)
        Dim NextMonth As Date = New Date(Today.Year, Today.Month, 1).AddMonths(1)
        ' Due day 10 comes after statement day 5, so it stays in the same month: the 1st plus 9
        ' days.
        Assert.Equal(NextMonth.AddDays(9), New ZdhkCalc().Calc(NextMonth, 5, 10).hkDay)
        Assert.True(New ZdhkCalc().Calc(NextMonth, 5, 10).syDay < 0)
    End Sub

    <Fact>
    Public Sub SearchClassFindsIdsByNameOrZero()
        Dim Search As New SearchClass
        ' A name lookup gives the ID, or 0 when no row has that name.
        Assert.Equal(2, Search.SearchAgentID("李四"))
        Assert.Equal(0, Search.SearchAgentID("nobody"))
        Assert.Equal(2, Search.SearchMasterID("O'Neil"))
    End Sub

    <Fact>
    Public Sub ShowSalseListsAgentsOrOneEmptyEntry()
        Dim List As ArrayList = New ShowSalse().List
        Assert.Equal(2, List.Count)
        Assert.Equal(1, CType(List(0), ComboxData).Key)
        Assert.Equal("张三", CType(List(0), ComboxData).Text)
        ' The key with fee joins ID and fee with a bar, so the second agent gives 2|300.
        Assert.Equal("2|300", CType(New ShowSalse().ListWithFee()(1), ComboxData).strkey)
        TestData.Scalar("DELETE FROM 销售列表")
        ' With no agents the fee list still holds one placeholder entry, whose key starts with 0.
        Dim Empty As ComboxData = New ShowSalse().ListWithFee()(0)
        Assert.Equal("无销售", Empty.Text)
        Assert.Equal("0", Split(Empty.strkey, "|")(0))
    End Sub

    <Fact>
    Public Sub ShowPosCountsTheMachinesOfEachKind()
        Dim Pos As PosTypeList = New ShowPos().List
        ' Three machines are seeded: two of kind ms and one of kind yb, so every other kind counts
        ' 0.
        Assert.Equal(3, Pos.PosArrList.Count)
        Assert.Equal("超市", CType(Pos.PosArrList(0), ComboxData).Text)
        Assert.Equal(2, Pos.msType)
        Assert.Equal(1, Pos.ybType)
        Assert.Equal(0, Pos.cyType + Pos.fdType + Pos.fcType)
    End Sub

    <Fact>
    Public Sub MonthDataListsTheLastTwelveMonthsEndingWithThisOne()
        ' The months run from eleven months back up to this one, keyed yyyymm, with the current
        ' month last.
        Dim List As ArrayList = New MonthData().List
        Assert.Equal(12, List.Count)
        Dim Last As ComboxData = List(11)
        Assert.Equal(Today.Year * 100 + Today.Month, Last.Key)
        Assert.Equal(Today.Year & "年" & Today.Month & "月", Last.Text)
        Dim First As Date = Today.AddMonths(-11)
        Assert.Equal(First.Year * 100 + First.Month, CType(List(0), ComboxData).Key)
    End Sub

    <Fact>
    Public Sub UpDataDBWritesOneFieldByItsTypeOrGivesTheError()
        Dim Dal As New DAL
        ' For the int type the spaces in the grouped card number are removed before it is stored.
        Assert.Equal("", Dal.UpDataDB("卡片列表", "卡号", "1111 2222 3333 4444", "int", "CID=1"))
        Assert.Equal(1111222233334444L, TestData.Scalar("SELECT 卡号 FROM 卡片列表 WHERE CID=1"))
        ' For the date type the value is stored as a yyyymmdd number.
        Assert.Equal("", Dal.UpDataDB("卡片列表", "EffectiveDate", #5/1/2019#, "date", "CID=1"))
        Assert.Equal(20190501L, TestData.Scalar("SELECT EffectiveDate FROM 卡片列表 WHERE CID=1"))
        ' For the char type an apostrophe is stored as typed.
        Assert.Equal("", Dal.UpDataDB("卡片列表", "密码", "a'b", "char", "CID=1"))
        Assert.Equal("a'b", TestData.Scalar("SELECT 密码 FROM 卡片列表 WHERE CID=1"))
        ' Text that is not a number gives a non-empty error message and leaves the 10000 credit
        ' line unchanged.
        Assert.NotEqual("", Dal.UpDataDB("卡片列表", "卡片额度", "abc", "int", "CID=1"))
        Assert.Equal(10000.0, TestData.Scalar("SELECT 卡片额度 FROM 卡片列表 WHERE CID=1"))
        Assert.NotEqual("", Dal.UpDataDB("卡片列表", "NoSuchField", "1", "char", "CID=1"))
    End Sub

End Class
