''' <summary>与销售（代理）结算交易费用与少刷费用</summary>
Public Class Settlement
    ''' <summary>
    ''' Set by the query button and then used by ShowSettlement and by adding a settlement, so
    ''' ButtonX4 is enabled only after a query.
    ''' </summary>
    Dim YearMonth As Integer
    Dim AgentID As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Settlement_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadMonthAndSales(MonthCombox, SalesBox)
        jsType.SelectedIndex = 0
        jsDates.Value = Today
    End Sub

    '查询所选月份与销售的客户、卡片、交易和结算
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' The selected key's text is the month, for example 201603.
        YearMonth = MonthCombox.GetItemText(MonthCombox.SelectedValue)
        ' The first "|"-separated part of the salesperson's strkey is the agent ID.
        AgentID = Split(SalesBox.GetItemText(SalesBox.SelectedValue), "|")(0)
        Dim db As New SqlitDataBase
        AdvTree1.Nodes.Clear()
        For Each m As DataRowView In db.SelectSql("SELECT ID,姓名 FROM 卡主列表 WHERE 代理ID=@p0 ORDER BY ID", AgentID)
            Dim Master As New DevComponents.AdvTree.Node
            Master.Text = m("姓名")
            Master.ImageIndex = 0
            ' When the checkbox is ticked (@p2=1), every card of the customer is listed; otherwise
            ' only cards with a trade that month are listed. IFNULL shows 0 for cards with no
            ' account row.
            For Each c As DataRowView In db.SelectSql("SELECT A.卡号,A.所属银行,IFNULL(D.已还金额,0) 已还,IFNULL(D.已刷金额,0) 已刷,IFNULL(D.交易成本,0) 成本 FROM 卡片列表 A LEFT JOIN 交易帐表 D ON A.编号=D.编号 AND D.交易年月=@p1 WHERE A.客户ID=@p0 AND (@p2=1 OR EXISTS (SELECT 1 FROM 交易列表 T WHERE T.编号=A.编号 AND T.交易年月=@p1)) ORDER BY A.CID", m("ID"), YearMonth, If(CheckBoxX1.Checked, 1, 0))
                Dim Card As New DevComponents.AdvTree.Node
                Card.Text = NumberFilt.NumFilt(c("卡号"), " ") & " " & c("所属银行") & "，已还 " & c("已还") & "，已刷 " & c("已刷") & "，费用 " & c("成本")
                Card.ImageIndex = 1
                Master.Nodes.Add(Card)
            Next
            AdvTree1.Nodes.Add(Master)
            Master.Expand()
        Next
        ListViewEx1.Items.Clear()
        ' Trades are chosen by the agent on the month's account row, not by the card, and are
        ' ordered by date and then by entry.
        For Each t As DataRowView In db.SelectSql("SELECT A.*,C.所属银行 FROM 交易列表 A JOIN 交易帐表 D ON A.编号=D.编号 AND A.交易年月=D.交易年月 LEFT JOIN 卡片列表 C ON A.编号=C.编号 WHERE D.代理ID=@p0 AND A.交易年月=@p1 ORDER BY A.交易日期,A.ID", AgentID, YearMonth)
            Dim Repay As Boolean = t("交易类型") = "还款"
            ListViewEx1.Items.Add(New ListViewItem({ListViewEx1.Items.Count + 1, NumberFilt.NumFilt(t("卡号"), " "), If(Repay, t("交易金额"), ""), If(Repay, "", t("交易金额")), t("所属银行") & "", t("商户名称") & "", t("交易费用"), t("交易日期")}))
        Next
        Dim Agent As DataView = db.SelectSql("SELECT 姓名,收费 FROM 销售列表 WHERE ID=@p0", AgentID)
        If Agent.Count > 0 Then LabelX3.Text = "代理：" & Agent(0)("姓名") & "，收费：" & Agent(0)("收费")
        LabelX4.Text = "月份：" & MonthCombox.Text & "，交易 " & ListViewEx1.Items.Count & " 笔"
        LabelX5.Text = "少刷费用为已还款而未刷回的金额"
        db.Close()
        db.Dispose()
        ' Settlements can be added only once a month and agent have been queried.
        ButtonX4.Enabled = True
        ShowSettlement()
    End Sub

    ''' <summary>当月与全部月份的费用、少刷及其结算</summary>
    Private Sub ShowSettlement()
        ' Each total is shown beside its settled part and the remainder rounded to 2 places, for
        ' example 120.5 - 100 = 20.5; the month figures come first, then Settled(0) for all
        ' months.
        Dim Figures() As Double = Settled(YearMonth)
        MonthCostLabel1.Text = Figures(0)
        MonthCostLabel2.Text = Figures(1)
        MonthCostLabel.Text = Math.Round(Figures(0) - Figures(1), 2)
        MonthCostLabel3.Text = Figures(2)
        MonthCostLabel4.Text = Figures(3)
        MonthlessLabel.Text = Math.Round(Figures(2) - Figures(3), 2)
        Figures = Settled(0)
        CostLabel1.Text = Figures(0)
        CostLabel2.Text = Figures(1)
        LabelX16.Text = Math.Round(Figures(0) - Figures(1), 2)
        CostLabel3.Text = Figures(2)
        CostLabel4.Text = Figures(3)
        LabelX15.Text = Math.Round(Figures(2) - Figures(3), 2)
        ListSettlements(jsMonthRecordLists, YearMonth)
        ListSettlements(jsRecordLists, 0)
    End Sub

    ''' <summary>
    ''' 总交易费用、已结算交易费用、总少刷费用、已结算少刷费用；Month 为 0 时为全部月份。
    ''' </summary>
    Friend Function Settled(ByVal Month As Integer) As Double()
        Dim db As New SqlitDataBase
        ' The shortfall per month row is repaid minus swiped, floored at 0 by two-argument MAX, so
        ' 5000 and 4800 give 200 while an over-swiped month adds 0 rather than lowering the sum. A
        ' Month of 0 makes the month test always true.
        Dim Trad As DataView = db.SelectSql("SELECT IFNULL(SUM(交易成本),0),IFNULL(SUM(MAX(已还金额-已刷金额,0)),0) FROM 交易帐表 WHERE 代理ID=@p0 AND (@p1=0 OR 交易年月=@p1)", AgentID, Month)
        ' A CASE with no ELSE yields null for rows of the other category, and SUM skips those
        ' nulls.
        Dim Done As DataView = db.SelectSql("SELECT IFNULL(SUM(CASE WHEN 类别='费用' THEN 金额 END),0),IFNULL(SUM(CASE WHEN 类别='少刷' THEN 金额 END),0) FROM 结算列表 WHERE 代理ID=@p0 AND (@p1=0 OR 结算年月=@p1)", AgentID, Month)
        db.Close()
        db.Dispose()
        ' The order is total cost, settled cost, total shortfall, settled shortfall, which
        ' ShowSettlement indexes by position.
        Return {CDbl(Trad(0)(0)), CDbl(Done(0)(0)), CDbl(Trad(0)(1)), CDbl(Done(0)(1))}
    End Function

    Private Sub ListSettlements(ByVal List As ListView, ByVal Month As Integer)
        List.Items.Clear()
        Dim db As New SqlitDataBase
        For Each r As DataRowView In db.SelectSql("SELECT * FROM 结算列表 WHERE 代理ID=@p0 AND (@p1=0 OR 结算年月=@p1) ORDER BY ID", AgentID, Month)
            ' Rows taken from the pre-deposit have a note appended to their remark.
            List.Items.Add(New ListViewItem({r("ID"), r("类别"), r("金额"), r("日期"), r("备注") & If(r("预存款扣除") = 1, "（从预存款扣除）", "")}))
        Next
        db.Close()
        db.Dispose()
    End Sub

    '为所选月份与销售增加一笔结算
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        If jsMoneys.Value <= 0 Then
            MsgBox("结算金额必须大于0")
            Exit Sub
        End If
        Dim db As New SqlitDataBase
        ' The category is the text of jsType, so only entries reading exactly 费用 or 少刷 are counted
        ' by Settled.
        db.UpdateSql("INSERT INTO 结算列表(代理ID,结算年月,类别,金额,日期,备注,预存款扣除) VALUES (@p0,@p1,@p2,@p3,@p4,@p5,@p6)",
                     AgentID, YearMonth, jsType.Text, jsMoneys.Value, Format(jsDates.Value, "yyyy-MM-dd"), jsMarks.Text, If(CheckBoxX2.Checked, 1, 0))
        db.Close()
        db.Dispose()
        jsMoneys.Value = 0
        jsMarks.Text = ""
        ' Both the totals and the two lists are redrawn, so the new entry shows at once.
        ShowSettlement()
    End Sub
End Class
