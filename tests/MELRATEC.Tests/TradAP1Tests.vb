Imports DevComponents.AdvTree

Public Class TradAP1Tests
    Implements IDisposable

    Private ReadOnly Plan As TradAP1

    ''' <summary>Card2's month runs from a few days before today (where the month allows) to next month.</summary>
    Public Sub New()
        TestData.Reset()
        ' The statement day is four days back, or the 1st early in the month.
        Dim zd As Integer = Math.Max(1, Today.Day - 4)
        ' A due day one less than the statement day puts the due date in the next month, and 28 is
        ' used when the statement day is 1.
        TestData.Scalar("UPDATE 卡片列表 SET 帐单日=@p0,还款日=@p1,还款额度=13000 WHERE 卡号=@p2", zd, If(zd > 1, zd - 1, 28), TestData.Card2)
        Plan = New TradAP1
        Plan.Show()
        ' Choosing the first agent and listing its cards, then selecting the second node, makes
        ' Card2 the planned card.
        Member(Of ComboBox)(Plan, "SalesBox").SelectedIndex = 0
        Member(Of Button)(Plan, "ButtonX1").PerformClick()
        Dim Cards As AdvTree = Member(Of AdvTree)(Plan, "AdvTree1")
        Cards.SelectedNode = Cards.Nodes(1)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Plan.Dispose()
    End Sub

    Private Function Box(ByVal Name As String) As Control
        Return Member(Of Control)(Plan, Name)
    End Function

    Private Function Lines() As DataRow()
        ' The lines are read sorted by ID, so Rows(0) is the first planned line.
        Return Member(Of SHDateTable)(Plan, "SHDateTable").DataTable.Select("", "ID")
    End Function

    Private Function Sum(ByVal Rows As IEnumerable(Of DataRow), ByVal APType As String) As Decimal
        Return Rows.Where(Function(r) r("APType") = APType).Sum(Function(r) CDec(r("APMoney")))
    End Function

    <Fact>
    Public Sub LoadFollowsTheMachinesAndListsTheAgentsCards()
        ' Both seeded machine kinds get a 50% share, and a kind with no machine has its box
        ' disabled.
        Assert.Equal("50", Box("msTxt").Text)
        Assert.Equal("50", Box("ybtxt").Text)
        Assert.False(Box("cyTxt").Enabled)
        Assert.Equal(2, Member(Of AdvTree)(Plan, "AdvTree1").Nodes.Count)
        Assert.Equal(TestData.Card2, Member(Of Long)(Plan, "CardID"))
    End Sub

    <Fact>
    Public Sub ThePlansRepaymentsAddUpAndItsSwipesFollowTheAskedCountAndEachDay()
        Box("hkbs").Text = "4"
        Box("skbs").Text = "8"
        Member(Of Button)(Plan, "ButtonX2").PerformClick()
        Dim Rows As DataRow() = Lines()
        ' The repayments must add up to the full 13000 limit.
        Assert.Equal(13000D, Sum(Rows, "还款"))
        Assert.Equal(4, Rows.Count(Function(r) r("APType") = "还款"))
        Assert.Equal(8, Rows.Count(Function(r) r("APType") = "刷卡"))
        For Each Day In Rows.GroupBy(Function(r) CDate(r("APDay")))
            Dim Gap As Decimal = Sum(Day, "还款") - Sum(Day, "刷卡")
            ' On each day the repayments exceed the swipes by 1 to 9.
            Assert.InRange(Gap, 1D, 9D)
        Next
        Assert.False(Member(Of DevComponents.DotNetBar.ExpandablePanel)(Plan, "ExpandablePanel1").Expanded)
        Assert.StartsWith("还款 4 笔，共 13000 元；刷卡 8 笔", Box("jyhkbs").Text)
    End Sub

    <Fact>
    Public Sub ExcludedDaysCarryNothing()
        ' With both options checked, no line may fall on today or earlier, or on a Friday or
        ' Saturday.
        Member(Of CheckBox)(Plan, "CheckBoxX1").Checked = True
        Member(Of CheckBox)(Plan, "CheckBoxX2").Checked = True
        Box("hkbs").Text = "8"
        Box("skbs").Text = "16"
        Member(Of Button)(Plan, "ButtonX2").PerformClick()
        For Each r As DataRow In Lines()
            Dim Day As Date = r("APDay")
            Assert.True(Day > Today)
            Assert.DoesNotContain(GetWeek(Day), {"周五", "周六"})
        Next
        Assert.Equal(8, Lines().Count(Function(r) r("APType") = "还款"))
    End Sub

    <Fact>
    Public Sub TheAdvanceRepaymentLandsOnTheFirstDay()
        ' The advance repayment of 500 must be the first line, with nothing planned before its
        ' day.
        Box("ChkPrice").Text = "500"
        Member(Of Button)(Plan, "ButtonX2").PerformClick()
        Dim Rows As DataRow() = Lines()
        Assert.Equal("还款", Rows(0)("APType"))
        Assert.Equal(500D, Rows(0)("APMoney"))
        ' The swipe after it stays 1 to 9 below the 500, matching the daily gap checked above.
        Assert.InRange(CDec(Rows(1)("APMoney")), 491D, 499D)
        Assert.True(Rows.All(Function(r) CDate(r("APDay")) >= CDate(Rows(0)("APDay"))))
        Assert.Equal(13000D, Sum(Rows, "还款"))
        ' A single repayment day keeps the advance repayment, and any usable day may be the one.
        Box("hkbs").Text = "1"
        Dim Days As New List(Of Date)
        For i As Integer = 1 To 5
            ' The day is picked at random, so five runs are made and at least one must land off
            ' the due date.
            Member(Of Button)(Plan, "ButtonX2").PerformClick()
            Rows = Lines()
            Assert.Equal(500D, Rows(0)("APMoney"))
            Assert.Equal(13000D, Sum(Rows, "还款"))
            Days.Add(CDate(Rows(0)("APDay")))
        Next
        Assert.Contains(Days, Function(d) d <> Member(Of Date)(Plan, "hkDate"))
    End Sub

    <Fact>
    Public Sub SwipesUseOnlyMachinesOfKindsWithAShare()
        ' A share of 0 leaves only the yb machine for swipes.
        Box("msTxt").Text = "0"
        Box("ybtxt").Text = "100"
        Member(Of Button)(Plan, "ButtonX2").PerformClick()
        Dim Swipes = Lines().Where(Function(r) r("APType") = "刷卡")
        Assert.NotEmpty(Swipes)
        Assert.All(Swipes, Sub(r) Assert.Equal("加油站", r("merName")))
    End Sub

    <Fact>
    Public Sub ATemplateKeepsTheOptionsAndGivesThemBack()
        Dim Templates As ComboBox = Member(Of ComboBox)(Plan, "TemplateList")
        Box("hkbs").Text = "5"
        Member(Of CheckBox)(Plan, "CheckBoxX1").Checked = True
        Templates.Text = "五笔"
        ' The options are saved under the typed name and must come back when that template is
        ' chosen again.
        Member(Of Button)(Plan, "ButtonX4").PerformClick()
        Box("hkbs").Text = "2"
        Member(Of CheckBox)(Plan, "CheckBoxX1").Checked = False
        Templates.SelectedIndex = 0
        Assert.Equal("5", Box("hkbs").Text)
        Assert.True(Member(Of CheckBox)(Plan, "CheckBoxX1").Checked)
    End Sub

End Class
