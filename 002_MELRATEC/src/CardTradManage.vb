''' <summary>一张卡片一个月的交易：当月情况、记录还款与刷卡、交易列表、各月帐目</summary>
Public Class CardTradManage
    ''' <summary>
    ''' The card number this window was opened for; ChangeCard replaces it so later reloads find the
    ''' card under its new number.
    ''' </summary>
    Dim CardID As Long
    Dim Card As CardProperties
    ''' <summary>
    ''' Always the first day of the shown month, so the previous and next buttons step cleanly with
    ''' AddMonths.
    ''' </summary>
    Dim comDate As Date      '当月第一天
    ''' <summary>
    ''' Derived from comDate in LoadMonth, for example 2016-03-01 gives DateNum 20160301, and
    ''' integer division by 100 gives 201603.
    ''' </summary>
    Dim YearMonth As Integer '当月 yyyyMM

    ''' <summary>
    ''' The constructor only stores the card number; nothing is read until the Load handler runs.
    ''' </summary>
    Public Sub New(ByVal CardID As Long)
        InitializeComponent()
        Me.CardID = CardID
    End Sub

    Private Sub CardTradManage_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Machines are bound before LoadMonth because LoadMonth ends in ShowFee, which reads
        ' PosList.SelectedValue.
        Dim Pos As PosTypeList = New ShowPos().List
        PosList.DataSource = Pos.PosArrList
        PosList.DisplayMember = "Text"
        PosList.ValueMember = "Key"
        DateTimeInput1.Value = Today
        LoadMonth(Today)
    End Sub

    ''' <summary>显示卡片在 D 所在月份的情况与交易</summary>
    Private Sub LoadMonth(ByVal D As Date)
        ' The date is cut back to the first of its month, so 2016-01-31 becomes 2016-01-01, and
        ' the next month is then 2016-02-01.
        comDate = New Date(D.Year, D.Month, 1)
        YearMonth = FormatDate.DateNum(comDate) \ 100
        DateTimeInput2.Value = comDate
        ' The card is read again on each load, so a changed code or card number shows after
        ' ChangeCode or ChangeCard.
        Card = New CardInfo().Gets(CardID)
        Dim Trad As TradProperties = New TradInfo().Gets(CardID, YearMonth, comDate)
        Me.Text = NumberFilt.NumFilt(CardID, " ") & " " & Card.MasterName & " " & comDate.Year & "年" & comDate.Month & "月的交易"
        ShowCard()
        ' A positive syDay is the number of days past the repayment date; otherwise its negation
        ' is the days left, so -5 shows as "5 天".
        Dim Dates As ZdhkProperties = New ZdhkCalc().Calc(comDate, Card.zdDay, Card.hkDay)
        zdrq.Text = Format(Dates.zdDay, "yyyy-MM-dd")
        hkrq.Text = Format(Dates.hkDay, "yyyy-MM-dd")
        syts.Text = If(Dates.syDay > 0, "已过还款日 " & Dates.syDay & " 天", -Dates.syDay & " 天")
        skcb.Text = Trad.ConsumerCost & " 元"
        ' The amount still owed is the amount due minus the amount already repaid.
        whje.Text = Trad.ReturnCount - Trad.AlreadyReturnCount & " 元"
        ' Money repaid but not yet swiped back is the amount repaid minus the amount swiped.
        wsje.Text = Trad.AlreadyReturnCount - Trad.ConsumerReturnCount & " 元"
        ' The first bar shows the repaid share of the amount due, and the second shows the swiped
        ' share of the amount repaid; both are clamped by Percent.
        hkProBar.Value = Percent(Trad.AlreadyReturnCount, Trad.ReturnCount)
        skProBar.Value = Percent(Trad.ConsumerReturnCount, Trad.AlreadyReturnCount)
        Dim db As New SqlitDataBase
        ' A null income becomes an empty string after & "", and Val reads that as 0.
        jysyMoney.Value = Val(db.SelectSql("SELECT 交易收益 FROM 交易帐表 WHERE 编号=@p0 AND 交易年月=@p1", Card.CodeID, YearMonth)(0)(0) & "")
        ListViewEx1.Items.Clear()
        ' Rows are ordered by date and then by ID, so entries on the same day keep the order they
        ' were added; numbering starts at 1 from the current item count.
        For Each r As DataRowView In db.SelectSql("SELECT * FROM 交易列表 WHERE 编号=@p0 AND 交易年月=@p1 ORDER BY 交易日期,ID", Card.CodeID, YearMonth)
            Dim Repay As Boolean = r("交易类型") = "还款"
            Dim Item As New ListViewItem({ListViewEx1.Items.Count + 1, r("交易类型"), If(Repay, r("交易金额"), ""), If(Repay, "", r("交易金额")), r("商户名称") & "", r("交易日期"), r("增加日期") & ""})
            ' The row ID in Tag is what ButtonItem2 passes to DeleteTrad.
            Item.Tag = r("ID")
            ListViewEx1.Items.Add(Item)
        Next
        ListViewEx2.Items.Clear()
        ' Only swipes are summed per merchant; the LEFT JOIN keeps trades whose merchant row is
        ' gone, and their rate shows as empty.
        For Each r As DataRowView In db.SelectSql("SELECT A.商户名称,COUNT(*) 笔数,SUM(A.交易金额) 金额,B.费率,SUM(A.交易费用) 费用 FROM 交易列表 A LEFT JOIN 商户列表 B ON A.商户ID=B.ID WHERE A.编号=@p0 AND A.交易年月=@p1 AND A.交易类型='刷卡' GROUP BY A.商户ID ORDER BY A.商户ID", Card.CodeID, YearMonth)
            ListViewEx2.Items.Add(New ListViewItem({r("商户名称") & "", r("笔数"), r("金额"), r("费率") & "", r("费用")}))
        Next
        AdvTree2.Nodes.Clear()
        ' Every month of this card is listed, newest first; 201603 splits as 201603 \ 100 = 2016
        ' and 201603 Mod 100 = 3.
        For Each r As DataRowView In db.SelectSql("SELECT * FROM 交易帐表 WHERE 编号=@p0 ORDER BY 交易年月 DESC", Card.CodeID)
            Dim n As New DevComponents.AdvTree.Node
            n.Text = r("交易年月") \ 100 & "年" & r("交易年月") Mod 100 & "月：已还 " & r("已还金额") & "，已刷 " & r("已刷金额") & "，成本 " & r("交易成本") & "，收益 " & r("交易收益") & If(r("还款状态") = 1, "，已还清", "")
            n.Style = If(r("还款状态") = 1, YesTradStyle, NoTradStyle)
            AdvTree2.Nodes.Add(n)
        Next
        db.Close()
        db.Dispose()
        ShowFee()
    End Sub

    ''' <summary>
    ''' Returns 0 when Whole is zero or negative, which avoids the division; otherwise the result is
    ''' rounded and held to 0..100, so 1 of 3 gives 33 and 150 of 100 gives 100.
    ''' </summary>
    Private Function Percent(ByVal Part As Double, ByVal Whole As Double) As Integer
        If Whole <= 0 Then Return 0
        Return Math.Max(0, Math.Min(100, CInt(Part / Whole * 100)))
    End Function

    Private Sub ShowCard()
        LabelX17.Text = "编号：" & Card.CodeID
        LabelX5.Text = "卡号：" & NumberFilt.NumFilt(Card.CardID, " ")
        LabelX8.Text = "银行：" & Card.Bank
        LabelX9.Text = "卡片额度：" & Card.Carded
        LabelX10.Text = "还款额度：" & Card.hked
        LabelX11.Text = "帐单日：" & Card.zdDay
        LabelX12.Text = "还款日：" & Card.hkDay
        ' yxDay is a yyyyMMdd number, and only its first 7 characters are shown, as yyyy-MM.
        LabelX13.Text = "有效期：" & FormatDate.NumToDate(Card.yxDay, 7)
        LabelX14.Text = "客户：" & Card.MasterName
        LabelX15.Text = "销售：" & Card.AgentName
    End Sub

    ''' <summary>所选机器的费率，及按当前金额计算的刷卡费用</summary>
    Private Function PosRate() As Double
        ' With no machine selected the rate is 0; Val turns a null rate into 0 as well.
        If PosList.SelectedValue Is Nothing Then Return 0
        Dim db As New SqlitDataBase
        Dim Rate As Double = Val(db.SelectSql("SELECT 费率 FROM 商户列表 WHERE ID=@p0", PosList.SelectedValue)(0)(0) & "")
        db.Close()
        db.Dispose()
        Return Rate
    End Function

    Private Sub ShowFee()
        ' The fee is the amount times the rate percent, rounded to 2 places; for example 10000 at
        ' 0.6 gives 60.
        LabelX22.Text = "费率：" & PosRate() & "%，费用：" & Math.Round(Val(TradMoney.Text) * PosRate() / 100, 2) & " 元"
    End Sub

    Private Sub PosList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PosList.SelectedIndexChanged
        ShowFee()
    End Sub

    '记录一笔还款或刷卡
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        If Val(TradMoney.Text) <= 0 Then
            MsgBox("交易金额必须填写，且大于0")
            Exit Sub
        End If
        ' A checked switch means a swipe, and an unchecked one means a repayment.
        Dim TradType As String = If(SwitchButton1.Checked, "刷卡", "还款")
        If TradType = "刷卡" AndAlso PosList.SelectedValue Is Nothing Then
            MsgBox("刷卡必须选择机器")
            Exit Sub
        End If
        ' Repayments pass machine ID 0; RecordTrad charges a fee only when that ID matches a
        ' merchant row.
        RecordTrad(Card, YearMonth, TradType, Val(TradMoney.Text), If(TradType = "刷卡", PosList.SelectedValue, 0), DateTimeInput1.Value.Date, TradMark.Text)
        ' The inputs are cleared before the reload so the month totals and list show the new
        ' trade.
        TradMoney.Text = "0"
        TradMark.Text = ""
        LoadMonth(comDate)
    End Sub

    ''' <summary>
    ''' 在交易列表中记录卡片的一笔还款或刷卡（刷卡费用按机器的费率），并计入该月的帐（TradingAP 也用）
    ''' </summary>
    Friend Shared Sub RecordTrad(ByVal Card As CardProperties, ByVal YearMonth As Integer, ByVal TradType As String, ByVal Money As Double, ByVal PosID As Integer, ByVal TradDay As Date, ByVal Mark As String)
        ' Shared so other forms can record without this window; the trade row is inserted first,
        ' and then UpInfo.UpdateTradData adds the amount and fee to the month's account.
        Dim db As New SqlitDataBase
        Dim MerMoney As Double = 0
        Dim PosName As String = ""
        Dim Pos As DataView = db.SelectSql("SELECT 商户名称,费率 FROM 商户列表 WHERE ID=@p0", PosID)
        If Pos.Count > 0 Then
            ' The fee is the amount times the merchant's rate percent, rounded to 2 places; for
            ' example 5000 at 0.55 gives 27.5.
            MerMoney = Math.Round(Money * Pos(0)("费率") / 100, 2)
            PosName = Pos(0)("商户名称")
        End If
        ' The month stored is the caller's YearMonth, not one taken from TradDay, so a trade's
        ' date and its booked month can differ.
        db.UpdateSql("INSERT INTO 交易列表(编号,卡号,交易类型,交易金额,商户ID,商户名称,交易费用,交易日期,交易年月,客户ID,代理ID,备注,增加日期) VALUES (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12)",
                     Card.CodeID, Card.CardID, TradType, Money, PosID, PosName, MerMoney, Format(TradDay, "yyyy-MM-dd"), YearMonth, Card.MasterID, Card.AgentID, Mark, Now.ToString("yyyy-MM-dd HH:mm:ss"))
        db.Close()
        db.Dispose()
        Dim Up As New UpInfo
        Up.UpdateTradData(Card.CodeID, YearMonth, Money, TradType, MerMoney)
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        LoadMonth(DateTimeInput2.Value)
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        ' Stepping from the first of the month never clamps a day, so repeated clicks move exactly
        ' one month.
        LoadMonth(comDate.AddMonths(-1))
    End Sub

    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        LoadMonth(comDate.AddMonths(1))
    End Sub

    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        LoadMonth(Today)
    End Sub

    '保存当月交易收益
    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click
        Dim db As New SqlitDataBase
        ' Only an existing account row for the month is updated; when the month has no row, no row
        ' is changed.
        db.UpdateSql("UPDATE 交易帐表 SET 交易收益=@p0 WHERE 编号=@p1 AND 交易年月=@p2", jysyMoney.Value, Card.CodeID, YearMonth)
        db.Close()
        db.Dispose()
        LoadMonth(comDate)
    End Sub

    '修改卡片编号，交易帐表与交易列表随之修改
    Private Sub ButtonX7_Click(sender As Object, e As EventArgs) Handles ButtonX7.Click
        ' The input is trimmed, and an empty or unchanged code does nothing.
        Dim NewCode As String = Trim(InputBox("新的编号：", "修改编号", Card.CodeID))
        If NewCode = "" OrElse NewCode = Card.CodeID Then Exit Sub
        ChangeCode(NewCode)
        LoadMonth(comDate)
    End Sub

    ''' <summary>
    ''' The card row is updated by CID first; if DAL returns a message, it is shown and UpInfo.Code
    ''' is skipped, so the accounts are not renamed.
    ''' </summary>
    Friend Sub ChangeCode(ByVal NewCode As String)
        Dim Tips As String = New DAL().UpDataDB("卡片列表", "编号", NewCode, "char", "CID=" & Card.CID)
        If Tips <> "" Then MsgBox(Tips) : Exit Sub
        Dim Up As New UpInfo
        ' Card.CodeID still holds the old code here, because the card is only read again in
        ' LoadMonth.
        Up.Code(Card.CodeID, NewCode)
    End Sub

    '修改卡号，交易帐表与交易列表随之修改
    Private Sub ButtonX8_Click(sender As Object, e As EventArgs) Handles ButtonX8.Click
        ' Spaces are removed so a grouped number such as "6225 8801" is accepted.
        Dim NewCard As String = Replace(InputBox("新的卡号：", "修改卡号", CardID), " ", "")
        If NewCard = "" OrElse NewCard = CStr(CardID) Then Exit Sub
        If Not IsNumeric(NewCard) Then MsgBox("卡号必须为数字") : Exit Sub
        ChangeCard(CLng(NewCard))
        LoadMonth(comDate)
    End Sub

    Friend Sub ChangeCard(ByVal NewCard As Long)
        ' Passing "int" makes DAL strip separators and store the value as a number.
        Dim Tips As String = New DAL().UpDataDB("卡片列表", "卡号", NewCard, "int", "CID=" & Card.CID)
        If Tips <> "" Then MsgBox(Tips) : Exit Sub
        Dim Up As New UpInfo
        ' The field is updated after the account tables change, so the following LoadMonth reads
        ' the card by its new number.
        Up.Card(Card.CodeID, NewCard)
        CardID = NewCard
    End Sub

    Private Sub ButtonItem1_Click(sender As Object, e As EventArgs) Handles ButtonItem1.Click
        LoadMonth(comDate)
    End Sub

    '删除选中的交易，并从当月的帐中减去
    Private Sub ButtonItem2_Click(sender As Object, e As EventArgs) Handles ButtonItem2.Click
        If ListViewEx1.SelectedItems.Count = 0 Then Exit Sub
        If MsgBox("是否确定删除这笔交易?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            DeleteTrad(ListViewEx1.SelectedItems(0).Tag)
            LoadMonth(comDate)
        End If
    End Sub

    Friend Shared Sub DeleteTrad(ByVal ID As Long)
        Dim db As New SqlitDataBase
        ' The row is read before it is deleted, because undoing the account needs its amount, fee,
        ' code and month.
        Dim r As DataRowView = db.SelectSql("SELECT * FROM 交易列表 WHERE ID=@p0", ID)(0)
        ' A repayment lowers the repaid total and its count; a swipe lowers the swiped total, the
        ' cost and its count.
        If r("交易类型") = "还款" Then
            db.UpdateSql("UPDATE 交易帐表 SET 已还金额=已还金额-@p0,还款笔数=还款笔数-1 WHERE 编号=@p1 AND 交易年月=@p2", r("交易金额"), r("编号"), r("交易年月"))
        Else
            db.UpdateSql("UPDATE 交易帐表 SET 已刷金额=已刷金额-@p0,交易成本=交易成本-@p1,刷卡笔数=刷卡笔数-1 WHERE 编号=@p2 AND 交易年月=@p3", r("交易金额"), r("交易费用"), r("编号"), r("交易年月"))
        End If
        db.UpdateSql("DELETE FROM 交易列表 WHERE ID=@p0", ID)
        db.Close()
        db.Dispose()
    End Sub

    '当月标记为已还清，或取消标记
    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click
        Dim db As New SqlitDataBase
        ' 1 minus the status switches 0 and 1, so the same button both marks and clears the month.
        db.UpdateSql("UPDATE 交易帐表 SET 还款状态=1-还款状态 WHERE 编号=@p0 AND 交易年月=@p1", Card.CodeID, YearMonth)
        db.Close()
        db.Dispose()
        LoadMonth(comDate)
    End Sub

    ''' <summary>
    ''' The fee label updates with every change to the amount.
    ''' </summary>
    Private Sub TradMoney_ValueChanged(sender As Object, e As EventArgs) Handles TradMoney.ValueChanged
        ShowFee()
    End Sub
End Class
