Public Class CardMasterTests
    Implements IDisposable

    Private ReadOnly Master As CardMaster

    Public Sub New()
        TestData.Reset()
        Master = New CardMaster
        Master.Show()
        ' WaitFor pumps the message loop for up to five seconds, so the checks hold even if the
        ' grid fills after the constructor returns.
        Assert.True(WaitFor(Function() Master.SuperDataGrid.Rows.Count = 2))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
    End Sub

    ''' <summary>
    ''' Reads a raw cell value by column name, so callers compare typed values rather than display
    ''' text.
    ''' </summary>
    Private Function Cell(ByVal Grid As DataGridView, ByVal Row As Integer, ByVal Column As String) As Object
        Return Grid.Rows(Row).Cells(Column).Value
    End Function

    <Fact>
    Public Sub OpeningListsCustomersWithTheirRepaymentTotalAndTheFirstOnesCards()
        Assert.Equal("王五", Cell(Master.SuperDataGrid, 0, "姓名"))
        Assert.Equal("张三", Cell(Master.SuperDataGrid, 0, "销售"))
        ' The total is the sum of customer 1's repayment limits, 5000 + 3000 = 8000.
        Assert.Equal(8000.0, Cell(Master.SuperDataGrid, 0, "还款总额"))
        Assert.Equal(2, Master.SuperGridControl1.Rows.Count)
        ' The stored EffectiveDate 20201101 is shown as year and month only.
        Assert.Equal("2020-11", Master.SuperGridControl1.Rows(0).Cells("有效期").FormattedValue)
        Master.SuperDataGrid.CurrentCell = Master.SuperDataGrid.Rows(1).Cells("姓名")
        ' Moving to the second customer reloads the card grid, and that customer has no cards.
        Assert.Equal(0, Master.SuperGridControl1.Rows.Count)
    End Sub

    <Fact>
    Public Sub AddsACustomerForTheChosenAgent()
        Master.TextBoxX1.Text = "钱七"
        Master.TextBoxX2.Text = "13800000000"
        ' Index 1 picks the second seeded agent, whose name must then appear on the new third row.
        Master.ComboBoxEx3.SelectedIndex = 1
        Master.ButtonX1.PerformClick()
        Assert.Equal(3, Master.SuperDataGrid.Rows.Count)
        Assert.Equal("李四", Cell(Master.SuperDataGrid, 2, "销售"))
        Assert.Equal("13800000000", TestData.Scalar("SELECT 电话 FROM 卡主列表 WHERE 姓名='钱七'"))
    End Sub

    <Fact>
    Public Sub SearchFindsACustomerByNameOrByCardNumber()
        ' A partial name must match a name that holds an apostrophe, so the search has to quote
        ' its text correctly.
        Master.KeyWord.Text = "Neil"
        Master.ButtonX2.PerformClick()
        Assert.Equal(1, Master.SuperDataGrid.Rows.Count)
        Assert.Equal("O'Neil", Cell(Master.SuperDataGrid, 0, "姓名"))
        ' The second search mode matches on card number, and the digits may be typed with a space,
        ' as card numbers are shown grouped.
        Master.ComboBoxEx2.SelectedIndex = 1
        Master.KeyWord.Text = "4367 4200"
        Master.ButtonX2.PerformClick()
        Assert.Equal("王五", Cell(Master.SuperDataGrid, 0, "姓名"))
        ' This button drops the filter and lists both customers again.
        Master.ButtonX3.PerformClick()
        Assert.Equal(2, Master.SuperDataGrid.Rows.Count)
    End Sub

    <Fact>
    Public Sub AddsACardToTheChosenCustomerAsCardManageDoes()
        Master.CardBox.Text = "6011000011112222"
        Master.edBox.Text = "5000"
        Master.hkedBox.Text = "4000"
        Master.zdBox.Text = "10"
        Master.hkBox.Text = "28"
        ' The expected EffectiveDate 20200301 in the asserts below is the value these two indexes
        ' must give.
        Master.yxqYear.SelectedIndex = 6
        Master.yxqMonth.SelectedIndex = 2
        ' Moving to another row and back makes the selection handler run for the first customer,
        ' so the new card goes to it.
        Master.SuperDataGrid.CurrentCell = Master.SuperDataGrid.Rows(1).Cells("姓名")
        Master.SuperDataGrid.CurrentCell = Master.SuperDataGrid.Rows(0).Cells("姓名")
        Master.ButtonX5.PerformClick()
        Assert.Equal(3, Master.SuperGridControl1.Rows.Count)
        Dim Row As DataRowView = New SqlitDataBase().SelectSql("SELECT * FROM 卡片列表 WHERE 卡号=6011000011112222")(0)
        Assert.Equal("0", Row("密码"))
        Assert.Equal("王五", Row("客户名字"))
        Assert.Equal("张三", Row("代理名字"))
        Assert.Equal(20200301L, Row("EffectiveDate"))
        ' No bank is chosen on this screen, yet the stored bank must match the seeded cards' bank.
        Assert.Equal("招商银行", Row("所属银行"))
        Assert.Equal(3L, TestData.Scalar("SELECT 卡数量 FROM 卡主列表 WHERE ID=1"))
        ' The count goes from 2 to 3, and the total adds the credit line rather than the repayment
        ' limit: 30000 + 5000 = 35000.
        Assert.Equal(35000.0, TestData.Scalar("SELECT 卡片总额 FROM 卡主列表 WHERE ID=1"))
    End Sub

    <Fact>
    Public Sub MenusOpenCardManageForTheCustomerAndCardTradManageForTheCard()
        ' This menu item puts the selected customer's ID and agent name into the shared Parm
        ' fields that the card screen reads.
        Master.ButtonItem2.RaiseClick()
        Assert.Equal(1, Parm.CMID)
        Assert.Equal("张三", Parm.SalesName)
        Dim Cards As CardManage = Application.OpenForms.OfType(Of CardManage).Single()
        Assert.StartsWith("王五 的卡片列表", Cards.Text)
        Master.ButtonItem5.RaiseClick()
        ' The card number is changed behind the ledger screen's back; closing that screen must
        ' then reload the card grid.
        TestData.Scalar("UPDATE 卡片列表 SET 卡号=1234 WHERE 卡号=@p0", TestData.Card1)
        Application.OpenForms.OfType(Of CardTradManage).Single().Close()
        Assert.Equal(1234L, Cell(Master.SuperGridControl1, 0, "卡号"))
    End Sub

    <Fact>
    Public Sub DeleteCardKeepsTheCustomersCountAndTotalInStep()
        ' Removing the card with the 20000 credit line from customer 1 must bring the count down
        ' from 2 to 1 and the total down from 30000 to 10000.
        CardMaster.DeleteCard(2, 20000, 1)
        Assert.Equal(1L, TestData.Scalar("SELECT 卡数量 FROM 卡主列表 WHERE ID=1"))
        Assert.Equal(10000.0, TestData.Scalar("SELECT 卡片总额 FROM 卡主列表 WHERE ID=1"))
        Assert.Equal(1L, TestData.Scalar("SELECT COUNT(*) FROM 卡片列表 WHERE 客户ID=1"))
    End Sub

    <Fact>
    Public Sub CardManageSavesAnEditedCellAndRefreshes()
        Master.ButtonItem2.RaiseClick()
        Dim Cards As CardManage = Application.OpenForms.OfType(Of CardManage).Single()
        ' The current cell is set first so that setting the value below counts as an edit of that
        ' column, which the screen writes to the database at once.
        Cards.DataGridViewX1.CurrentCell = Cards.DataGridViewX1.Rows(0).Cells(Cards.还款额度.Index)
        Cards.DataGridViewX1.Rows(0).Cells(Cards.还款额度.Index).Value = "6000"
        Assert.Equal(6000.0, TestData.Scalar("SELECT 还款额度 FROM 卡片列表 WHERE 卡号=@p0", TestData.Card1))
        ' The second card is deleted straight from the database, so only the refresh button can
        ' make the grid show one row.
        TestData.Scalar("DELETE FROM 卡片列表 WHERE 卡号=@p0", TestData.Card2)
        Cards.ButtonItem8.RaiseClick()
        Assert.Equal(1, Cards.DataGridViewX1.Rows.Count)
    End Sub

End Class
