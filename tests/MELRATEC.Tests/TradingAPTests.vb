Imports DevComponents.AdvTree

''' <summary>
''' Drives the TradingAP form through xUnit tests by reaching its private controls by name and
''' firing their handlers directly, so no real focus or mouse input is needed. The constructor runs
''' before each test. It seeds three merchants of kinds cy, fd and fc, shows the form, picks the
''' first SalesBox entry and clicks ButtonX1, then waits for AdvTree1 to hold two card nodes.
''' Dispose calls CloseForms after each test.
''' </summary>
Public Class TradingAPTests
    Implements IDisposable

    Private ReadOnly Plans As TradingAP
    ''' <summary>
    ''' Year times 100 plus month gives a yyyyMM number, which the swipe test compares against 交易年月.
    ''' </summary>
    Private ReadOnly Month As Integer = Today.Year * 100 + Today.Month

    Public Sub New()
        TestData.Reset()
        TestData.Scalar("INSERT INTO 商户列表(商户名称,类型,费率) VALUES ('书店','cy',0.5),('饭店','fd',0.5),('花店','fc',0.5)")
        Plans = New TradingAP
        Plans.Show()
        Member(Of ComboBox)(Plans, "SalesBox").SelectedIndex = 0
        Member(Of Button)(Plans, "ButtonX1").PerformClick()
        ' Asserting on WaitFor makes a load that never yields two card nodes fail here, before any
        ' test body runs.
        Assert.True(WaitFor(Function() Tree("AdvTree1").Nodes.Count = 2))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
    End Sub

    Private Function Tree(ByVal Name As String) As AdvTree
        Return Member(Of AdvTree)(Plans, Name)
    End Function

    Private Function Box(ByVal Name As String) As Control
        Return Member(Of Control)(Plans, Name)
    End Function

    Private Sub Click(ByVal Name As String)
        Member(Of Button)(Plans, Name).PerformClick()
    End Sub

    Private Sub LeaveBox(ByVal Name As String, ByVal Value As String)
        Box(Name).Text = Value
        ' Sender is passed as Nothing. If no private instance method is named Name_LostFocus,
        ' GetMethod returns Nothing and Invoke throws.
        Plans.GetType().GetMethod(Name & "_LostFocus", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Plans, {Nothing, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ARaisedShareLowersTheFirstOtherBoxThatHoldsEnough()
        ' The boxes start at fc 10, fd 20, cy 50 and yb 0. The asserted drop of cyTxt from 50 to
        ' 20 means raising msTxt to 50 took 30 from cy alone, while fc and fd stay unchanged.
        Box("fctxt").Text = 10 : Box("fdtxt").Text = 20 : Box("cyTxt").Text = 50 : Box("ybtxt").Text = 0
        LeaveBox("msTxt", "50")
        Assert.Equal("20", Box("cyTxt").Text)
        Assert.Equal("10", Box("fctxt").Text)
        Assert.Equal("20", Box("fdtxt").Text)
    End Sub

    <Fact>
    Public Sub TheShareGroupSplitsEvenlyAndAnEmptiedBoxBecomesZero()
        LeaveBox("ybtxt", "")
        Assert.Equal("0", Box("ybtxt").Text)
        ' OnClick is protected, so it is invoked by reflection to raise GroupPanel4's Click. Five
        ' boxes at 20 each add up to 100.
        Member(Of Control)(Plans, "GroupPanel4").GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Box("GroupPanel4"), {EventArgs.Empty})
        Assert.Equal({"20", "20", "20", "20", "20"}, {"msTxt", "ybtxt", "cyTxt", "fdtxt", "fctxt"}.Select(Function(b) Box(b).Text).ToArray())
    End Sub

    <Fact>
    Public Sub ReloadingTheMachinesFollowsTheKindsThatHaveOne()
        ' Removing the only fc merchant leaves four kinds, so after the reload fctxt is disabled
        ' and each remaining share is 100 / 4 = 25.
        TestData.Scalar("DELETE FROM 商户列表 WHERE 类型='fc'")
        Dim Reload = Sub() Box("PictureBox1").GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Box("PictureBox1"), {EventArgs.Empty})
        Reload()
        Assert.False(Box("fctxt").Enabled)
        Assert.Equal("25", Box("msTxt").Text)
        TestData.Scalar("INSERT INTO 商户列表(商户名称,类型,费率) VALUES ('花店','fc',0.5)")
        Reload()
        Assert.True(Box("fctxt").Enabled)
        Assert.Equal({"20", "20", "20", "20", "20"}, {"msTxt", "ybtxt", "cyTxt", "fdtxt", "fctxt"}.Select(Function(b) Box(b).Text).ToArray())
    End Sub

    <Fact>
    Public Sub ArrangingTheChosenCardBuildsTheOnePlan()
        Tree("AdvTree1").SelectedNode = Tree("AdvTree1").Nodes(0)
        Click("ButtonX2")
        ' Single also checks that exactly one plan was built for the chosen card.
        Dim Plan As TreeNode = Tree("AdvTree2").Nodes.Cast(Of TreeNode).Single()
        Assert.Equal("6225 8801 2345 6789", Plan.Text)
        ' Repayment entries sit two levels below the plan. Their Tag amounts must add up to 5000.
        Dim Repaid As Decimal = Plan.Nodes.Cast(Of TreeNode).SelectMany(Function(d) d.Nodes.Cast(Of TreeNode)).Where(Function(n) n.Text.StartsWith("还款")).Sum(Function(n) CDec(n.Tag))
        Assert.Equal(5000D, Repaid)
        ' ButtonItem5 is clicked once with no plan selected and once with the plan selected. Only
        ' the empty tree after the second click is asserted.
        Member(Of DevComponents.DotNetBar.ButtonItem)(Plans, "ButtonItem5").RaiseClick()
        Tree("AdvTree2").SelectedNode = Plan
        Member(Of DevComponents.DotNetBar.ButtonItem)(Plans, "ButtonItem5").RaiseClick()
        Assert.Empty(Tree("AdvTree2").Nodes)
    End Sub

    <Fact>
    Public Sub ArrangingAllCardsSkipsSmallBalancesAndShowsProgress()
        ' With a threshold of 4000 only one of the two cards gets a plan, as the progress label
        ' confirms.
        Box("xybx").Text = "4000"
        Click("ButtonX7")
        Assert.Single(Tree("AdvTree2").Nodes)
        Assert.True(Box("PanelEx2").Visible)
        Assert.False(Box("ButtonX7").Enabled)
        Assert.Equal("已安排 1 张卡片，共 2 张", Box("LabelX28").Text)
        Click("ButtonX8")
        Assert.False(Box("PanelEx2").Visible)
        Assert.True(Box("ButtonX7").Enabled)
    End Sub

    <Fact>
    Public Sub ASwipeOnTheChosenMachineIsRecordedForTheCard()
        Tree("AdvTree1").SelectedNode = Tree("AdvTree1").Nodes(1)
        Member(Of ComboBox)(Plans, "PosComboxList").SelectedIndex = 1
        Member(Of DevComponents.Editors.IntegerInput)(Plans, "IntegerInput1").Value = 1000
        Click("ButtonX3")
        Assert.Equal("酒店", TestData.Scalar("SELECT 商户名称 FROM 交易列表 WHERE 编号='A2'"))
        ' The recorded cost of 6 on a 1000 swipe is a 0.6% rate.
        Assert.Equal(1000.0, TestData.Scalar("SELECT 已刷金额 FROM 交易帐表 WHERE 编号='A2' AND 交易年月=@p0", Month))
        Assert.Equal(6.0, TestData.Scalar("SELECT 交易成本 FROM 交易帐表 WHERE 编号='A2' AND 交易年月=@p0", Month))
    End Sub

    <Fact>
    Public Sub OptionsSavedAsATemplateComeBackAndNoTestDisablesItsAmounts()
        Member(Of ComboBox)(Plans, "Dayskbs").SelectedIndex = 1
        Member(Of ComboBox)(Plans, "hkzsws").SelectedIndex = 3
        ' Index 3 shows 5 repayments and index 1 shows 2, as checked below. That gives 5
        ' repayments and 5 × 2 = 10 swipes.
        Assert.Equal("共还款 5 笔，刷卡 10 笔", Box("LabelX32").Text)
        Member(Of ComboBox)(Plans, "TempLateList").Text = "五笔"
        Click("ButtonX6")
        Member(Of ComboBox)(Plans, "hkzsws").SelectedIndex = 0
        Member(Of ComboBox)(Plans, "TempLateList").SelectedIndex = 0
        ' Applying template 五笔 after changing hkzsws must restore both saved values.
        Member(Of DevComponents.DotNetBar.ButtonItem)(Plans, "ButtonItem4").RaiseClick()
        Assert.Equal("5", Box("hkzsws").Text)
        Assert.Equal("2", Box("Dayskbs").Text)
        Member(Of ComboBox)(Plans, "chkCard").SelectedIndex = 1
        ' Choosing index 1 in chkCard disables the ChkPrice1 amount box.
        Assert.False(Box("ChkPrice1").Enabled)
    End Sub

End Class
