Partial Public Class TradAP1
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' The selected card; ButtonX1 resets it to 0, and ButtonX2 reads 0 as no card chosen.
    ''' </summary>
    Dim CardID As Long
    ''' <summary>
    ''' Text of the selected card's tree node, copied to the plan's card node Tag.
    ''' </summary>
    Dim CardTag As String
    ''' <summary>
    ''' Due day of the selected card, used only in the LabelX3 text.
    ''' </summary>
    Dim hkDate As Date
    ''' <summary>
    ''' The repayment and swipe plan that LoadApDate builds. GetPos reads it while it is still being
    ''' filled, and CountApPrice totals it afterwards.
    ''' </summary>
    Dim SHDateTable As SHDateTable

    ''' <summary>
    ''' Builds one row per day from the statement date to the due date, keeps only the chosen number
    ''' of repayment days, splits the amount across them, plans swipes for each day and shows the
    ''' result in the tree.
    ''' </summary>
    Private Sub LoadApDate(ByVal CardID As String, ByVal YearMonth As Integer)
        Dim APDateTable As APDateTable
        Dim ApCountDT As Integer
        Dim ApCardProperties As CardProperties
        Dim CardInfo As New CardInfo
        Dim APCountTime As Integer
        ' Gives the amount to arrange (ApMoney) and the date range, from the statement date
        ' (zdDate) to the due date (hkDate).
        ApCardProperties = CardInfo.Gets(CardID, YearMonth)
        If SHDateTable IsNot Nothing Then SHDateTable = Nothing
        If ApCardProperties.ApMoney < 1000 Then MsgBox("可按排的金额小于1000，无法安排！", MsgBoxStyle.OkOnly, Nothing) : Exit Sub
        ' Every later use of hkbs, skbs and ChkPrice converts their text to a number, so it has to
        ' be checked here first.
        If Not IsNumeric(Me.hkbs.Text) Or Not IsNumeric(Me.skbs.Text) Or Not IsNumeric(Me.ChkPrice.Text) Then MsgBox("还款笔数、刷卡笔数与先行还款必须填写，且为数字", MsgBoxStyle.OkOnly, Nothing) : Exit Sub
        ' With skbs at 0 no swipe count is set; GetPos then sizes each swipe from the amount
        ' alone.
        If Me.skbs.Text > 0 Then
            If Val(Me.hkbs.Text) > Val(Me.skbs.Text) Then
                MsgBox("刷卡笔数必须大于笔数！", MsgBoxStyle.OkOnly, Nothing)
                Exit Sub
            End If
        End If
        ' The five machine ratios must add up to exactly 100.
        If Int(Val(Me.msTxt.Text)) + Int(Val(Me.ybtxt.Text)) + Int(Val(Me.cyTxt.Text)) + Int(Val(Me.fdtxt.Text)) + Int(Val(Me.fctxt.Text)) <> 100 Then
            MsgBox("机器分配比加起来必须等于100%", MsgBoxStyle.OkOnly, Nothing)
            Exit Sub
        End If
        ' Holds every random index already drawn, as "[n]". The same string later also records Rn2
        ' values.
        Dim NoHK As String = String.Empty
        APDateTable = New APDateTable("APDateTable")
        Dim DataDateTime As Date = ApCardProperties.zdDate
        Dim DayText As String = String.Empty
        Dim DCount As Integer = 0
        Dim LineCount As Integer = 0
        ' The range includes the due date. Each row is "date‖weekday‖amount‖isAP", and isAP is 1
        ' for a usable day.
        While Not DataDateTime > ApCardProperties.hkDate '生成日期表
            ' LineCount is 1 only while the day is still usable; DCount adds it up.
            DayText = DataDateTime & "‖" & GetWeek(DataDateTime) & "‖0‖1" : LineCount = 1
            ' GetWeek's result is compared with the Friday and Saturday texts, so CheckBoxX1
            ' switches those days off.
            If Me.CheckBoxX1.Checked Then If GetWeek(DataDateTime) = "周五" Or GetWeek(DataDateTime) = "周六" Then DayText = DataDateTime & "‖" & GetWeek(DataDateTime) & "‖0‖0" : LineCount = 0
            ' CheckBoxX2 switches off today.
            If Me.CheckBoxX2.Checked Then If DateDiff(DateInterval.Day, DataDateTime, Today) = 0 Then DayText = DataDateTime & "‖" & GetWeek(DataDateTime) & "‖0‖0" : LineCount = 0
            ' Past days are always excluded, whatever the check boxes say. A later rule overrides
            ' an earlier one, so any exclusion sets the flag to 0.
            If DateDiff(DateInterval.Day, DataDateTime, Today) > 0 Then DayText = DataDateTime & "‖" & GetWeek(DataDateTime) & "‖0‖0" : LineCount = 0
            DCount += LineCount
            APDateTable.Add(DayText)
            DataDateTime = DateAdd(DateInterval.Day, 1, DataDateTime)
        End While
        If DCount <= 0 Then MsgBox("没有有效的还款天数！", MsgBoxStyle.OkOnly, Nothing) : Exit Sub
        ' Repayment days can't outnumber usable days, otherwise ApCountDT below would be negative.
        If Me.hkbs.Text > DCount Then MsgBox("还款笔数最多只能" & DCount & "笔", MsgBoxStyle.OkOnly, Nothing) : Exit Sub
        ' This many usable days must be switched off so that only hkbs days remain.
        ApCountDT = DCount - Me.hkbs.Text '不还款的天数笔数。
        If ApCountDT > 0 Then
            ' rows_isAP holds references to the table's own rows, so setting isAP on them changes
            ' APDateTable. For example, with 10 usable days and hkbs 4, six different rows are set
            ' to 0.
            Dim rows_isAP() As DataRow = APDateTable.DataTable.Select("isAP=1") : Dim OffCount As Double = 1
            While OffCount <= (DCount - Me.hkbs.Text)
DrawAgain:
                Dim r1 As New Random : Dim Rn As Integer
                ' Next's upper bound is exclusive, so Rn is a valid index from 0 to Count - 1.
                Rn = r1.Next(0, rows_isAP.Count)
                ' Indexes already chosen are kept in NoHK as "[n]", and a repeat draws again.
                If InStr(NoHK, "[" & Rn & "]") = 0 Then rows_isAP(Rn)("isAP") = "0" : NoHK &= "[" & Rn & "]" Else GoTo DrawAgain
                OffCount += 1
            End While
        End If
        ' The advance repayment is removed first so it is not split again.
        ApCardProperties.ApMoney -= ChkPrice.Text '总刷卡金额要减少当前先行还款。
        ' After the switching-off step, these are exactly the hkbs days left to fill.
        Dim rows() As DataRow = APDateTable.DataTable.Select("isAP=1") '查询可还款的行。
        Dim RowIndex As Integer = 0
        ' Days still to fill. Each filled day lowers it, so the average at DayMoney is always
        ' taken over the remaining days.
        APCountTime = Me.hkbs.Text
        Dim Apmoney As Double = 0
        ' Amount not yet given to a day. The last row takes all of it.
        Dim BeforeMoney As Double = ApCardProperties.ApMoney
        Dim DayMoney As Double = 0
        Dim PartMoney As Double = 0
        For Each r In rows
            ' A single repayment day also takes the advance repayment, marked as on the first day below.
            If rows.Count = 1 Then r("APMoney") = BeforeMoney + ChkPrice.Text : r("isAP") = "2" : Exit For
            ' The last usable row takes whatever remains, so the day amounts always add up to
            ' ApMoney.
            If RowIndex = rows.Count - 1 Then r("APMoney") = BeforeMoney : Exit For '到了最后一行循环全部刷掉
            ' Integer average of what is left over the days still to fill. For example, 10000 over
            ' 4 days gives 2500. Rn is 0.6 to 0.9, so the drawn amount falls between 1500 and
            ' 2499.
            DayMoney = BeforeMoney \ APCountTime '每天平均金额
            Dim r1, r2 As New Random, Rn As Double
            ' Next(6, 10) gives 6 to 9. Next(min, max) never returns max itself, so the drawn
            ' amount stays below the average.
            Rn = r2.Next(6, 10) / 10 : DayMoney = r1.Next(DayMoney * Rn, DayMoney) '根据系统自动填写的平均金额随机一个金额；
            If DayMoney > 100 Then
                DayMoney = ConversionInt(DayMoney, 2)
            ElseIf DayMoney > 10 Then
                DayMoney = ConversionInt(DayMoney, 1)
            Else
                DayMoney = ConversionInt(DayMoney, 0)
            End If
            If RowIndex = 0 Then
                ' ChkPrice was taken out of ApMoney before the split and is added back here. isAP
                ' = "2" marks this day so the swipe plan records the advance repayment separately.
                r("APMoney") = DayMoney + ChkPrice.Text : BeforeMoney -= DayMoney : r("isAP") = "2" '生成第一笔还款 '标记 isAP=2 为已创建还款日
                ' Jumps straight to the Next, past the other branch.
                APCountTime -= 1 : RowIndex += 1 : GoTo NextRepayDay
            Else
                Dim rr As New Random
                Dim Rn2 As Integer
                ' Gives 2 to 5.
                Rn2 = rr.Next(2, 6)
                ' NoHK still holds the day indexes switched off above. A match with one of those
                ' or with an earlier Rn2 raises Rn2 by one, to at most 6.
                If InStr(NoHK, "[" & Rn2 & "]") > 0 Then Rn2 += 1
                NoHK &= "[" & Rn2 & "]"
                ' PartMoney is 5% of the drawn amount, and Rn2 is 2 to 5 of those parts. For
                ' example, 2000 with Rn2 = 3 gives 2000 - 100 * 3 = 1700.
                PartMoney = DayMoney \ 20
                If PartMoney > 1000 Then
                    PartMoney = ConversionInt(PartMoney, 3)
                ElseIf PartMoney > 100 Then
                    PartMoney = ConversionInt(PartMoney, 2)
                ElseIf PartMoney > 10 Then
                    PartMoney = ConversionInt(PartMoney, 1)
                Else
                    PartMoney = ConversionInt(PartMoney, 0)
                End If
                ' Only the first day subtracts DayMoney itself. Later days subtract the reduced
                ' Apmoney, which leaves more for the last row.
                Apmoney = DayMoney - PartMoney * Rn2
                BeforeMoney -= Apmoney
                r("APMoney") = Apmoney : APCountTime -= 1 : RowIndex += 1
            End If
NextRepayDay:
        Next
        ' Amount of the current day still to be covered by swipes.
        Dim SwipeLeft As Double = 0
        Dim ran As New Random
        SHDateTable = New SHDateTable("SHDateTable")
        Dim DayRow As Object
        ' Runs over every day, including switched-off ones; those are skipped by the zero test.
        For Each DayRow In APDateTable.DataTable.Rows
            ' Days with no amount (unused days) get no repayment or swipe rows.
            SwipeLeft = DayRow("APMoney") : If SwipeLeft = 0 Then GoTo NextPlanDay
            ' Only the day marked 2 carries the advance repayment. It gets its own repayment row
            ' and one matching swipe before the day's main repayment.
            If DayRow("isAP") = "2" AndAlso ChkPrice.Text > 0 Then
                ' Fields are ID‖APDay‖type‖amount‖machine‖merchant‖flag. ID is the row count plus
                ' 1, so IDs run in the order rows are added, and the tree sorts by that.
                SHDateTable.Add((SHDateTable.DataTable.Rows.Count + 1) & "‖" & DayRow("APDay") & "‖还款‖" & ChkPrice.Text & "‖0‖" & "‖0") '第一次还款完成刷卡还款。
                Dim Str1 As String = GetPos(ChkPrice.Text, DayRow("APDay"))
                ' The machine and merchant come from GetPos, but its amount field is not used. The
                ' swipe is ChkPrice less 1 to 9.
                SHDateTable.Add((SHDateTable.DataTable.Rows.Count + 1) & "‖" & DayRow("APDay") & "‖刷卡‖" & ChkPrice.Text - ran.Next(1, 10) & "‖" & Str1.Split(",")(1) & "‖" & Str1.Split(",")(2) & "‖1")
                ' What is left is the day's own share, since ChkPrice was added to this row's
                ' APMoney earlier.
                SwipeLeft -= ChkPrice.Text
            End If
            ' GetPos resets its swipe count at this repayment row, so the advance swipe above does
            ' not count toward the day's swipe number.
            SHDateTable.Add((SHDateTable.DataTable.Rows.Count + 1) & "‖" & DayRow("APDay") & "‖还款‖" & SwipeLeft & "‖0‖" & "‖0")
            ' Swipes are taken from the day's amount until 10 or less is left. GetPos returns the
            ' amount, machine ID and merchant name, comma-separated.
            Do
                Dim Str1 As String = GetPos(SwipeLeft, DayRow("APDay"))
                SHDateTable.Add((SHDateTable.DataTable.Rows.Count + 1) & "‖" & DayRow("APDay") & "‖刷卡‖" & Str1.Split(",")(0) & "‖" & Str1.Split(",")(1) & "‖" & Str1.Split(",")(2) & "‖1")
                SwipeLeft -= Double.Parse(Str1.Split(",")(0))
            Loop While SwipeLeft > 10
NextPlanDay:
        Next
        AdvTree2.Nodes.Clear()
        Dim CardNode As New DevComponents.AdvTree.Node
        CardNode.Text = NumberFilt.NumFilt(CardID, " ")
        CardNode.Name = CardID
        CardNode.Tag = Me.CardTag
        CardNode.ImageIndex = 0
        CardNode.Style = Me.red
        For Each DayRow In APDateTable.DataTable.Rows
            Dim DayNode As New DevComponents.AdvTree.Node
            DayNode.Name = DayRow("APDay")
            ' Past or unused days are shown greyed, with Tooltip -1. Usable days are expanded,
            ' with Tooltip 1.
            If Date.Parse(DayRow("APDay")) < Today Or DayRow("isAP") = "0" Then DayNode.Style = Me.gq : DayNode.Tooltip = -1 Else DayNode.Style = Me.AllowAp : DayNode.Expanded = True : DayNode.Tooltip = 1
            ' Day nodes always start with Tag "0|0" and image 20.
            DayNode.ImageIndex = 20 : DayNode.Tag = "0|0"
            DayNode.Text = DayRow("APDay") & "（" & GetWeek(DayRow("APDay")) & ")，还款金额：" & DayRow("APMoney") & "，刷卡金额：" & Me.SHDateTable.DataTable.Compute("sum(apmoney)", "APDay='" & DayRow("APDay") & "' and aptype='刷卡'")
            ' Children follow the order in which the plan rows were added: the advance repayment
            ' and swipe, then the repayment, then its swipes.
            For Each PlanRow As DataRow In SHDateTable.DataTable.Select("APDay='" & DayRow("APDay") & "'", "ID asc")
                DayNode.Nodes.Add(AddNode(PlanRow("APType"), PlanRow("APmoney") & "【机器：" & PlanRow("PID") & ")" & PlanRow("merName") & "】", PlanRow("APMoney"), PlanRow("APType")))
            Next
            CardNode.Nodes.Add(DayNode)
        Next
        AdvTree2.Nodes.Add(CardNode)
        CardNode.Expanded = True
        ' Hides the options once a plan is shown; ButtonX3 opens them again.
        Me.ExpandablePanel1.Expanded = False
        CountApPrice()
    End Sub

    ''' <summary>
    ''' Set by ButtonX1 and used again when a plan is made or the list is refreshed. comDate stays
    ''' Nothing until a month is first loaded.
    ''' </summary>
    Dim YearMonth As Integer
    Dim comDate As Date

    Private Sub TradAP1_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadMonthAndSales(MonthCombox, SalesBox)
        LoadPos()
        LoadTemplates()
    End Sub

    ''' <summary>没有机器的类别不可用，分配比为 0；其余类别平分 100</summary>
    Private Sub LoadPos()
        Dim Pos As PosTypeList = New ShowPos().List
        Dim Boxes() As TextBox = {msTxt, ybtxt, cyTxt, fdtxt, fctxt}
        Dim Counts() As Integer = {Pos.msType, Pos.ybType, Pos.cyType, Pos.fdType, Pos.fcType}
        Dim Notes() As Label = {LabelX19, LabelX20, LabelX21, LabelX22, LabelX23}
        For i As Integer = 0 To 4
            Boxes(i).Enabled = Counts(i) > 0
            ' Shows how many machines of each type exist.
            Notes(i).Text = Counts(i) & " 台"
            ' Every box starts at 0, so disabled types keep a share of 0.
            Boxes(i).Text = 0
        Next
        SplitShares(Boxes)
    End Sub

    '读取所选月份与销售的卡片
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' 年 and 月 in the month text become dashes, and "01" is appended, giving the first day of
        ' that month.
        comDate = CDate(MonthCombox.GetItemText(MonthCombox.SelectedItem).Replace("年", "-").Replace("月", "-") + "01")
        YearMonth = MonthCombox.GetItemText(MonthCombox.SelectedValue)
        ' SalesBox values hold several "|"-separated parts; only the first is passed on.
        TradingAP.ListCards(AdvTree1, Split(SalesBox.GetItemText(SalesBox.SelectedValue), "|")(0), YearMonth, comDate)
        ' The card list has just been replaced, so any earlier selection no longer applies.
        CardID = 0
        LabelX3.Text = "请在左边选择卡片"
    End Sub

    '选择卡片
    Private Sub AdvTree1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles AdvTree1.AfterSelect
        Dim Trad As TradProperties = TryCast(e.Node.Tag, TradProperties)
        ' Nodes whose Tag is not a TradProperties leave the current selection unchanged.
        If Trad Is Nothing Then Exit Sub
        CardID = Trad.CardID
        CardTag = e.Node.Text
        hkDate = Trad.hkDay
        LabelX3.Text = "已选：" & NumberFilt.NumFilt(CardID, " ") & " " & Trad.MasterName & "，还款日：" & Format(hkDate, "yyyy-MM-dd")
    End Sub

    '按选项安排所选卡片当月的还款与刷卡
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        If CardID = 0 Then
            MsgBox("请先选择卡片")
            Exit Sub
        End If
        LoadApDate(CardID, YearMonth)
    End Sub

    '清空安排，重新显示选项
    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        AdvTree2.Nodes.Clear()
        ' Clears the totals that CountApPrice wrote.
        jyhkbs.Text = ""
        ExpandablePanel1.Expanded = True
    End Sub

    '显示或收起安排选项
    Private Sub ReflectionImage1_Click(sender As Object, e As EventArgs) Handles ReflectionImage1.Click
        ExpandablePanel1.Expanded = Not ExpandablePanel1.Expanded
    End Sub

    Private Sub ButtonItem4_Click(sender As Object, e As EventArgs) Handles ButtonItem4.Click
        AdvTree2.ExpandAll()
    End Sub

    Private Sub ButtonItem12_Click(sender As Object, e As EventArgs) Handles ButtonItem12.Click
        AdvTree2.CollapseAll()
    End Sub

    '安排选中的卡片
    Private Sub ButtonItem5_Click(sender As Object, e As EventArgs) Handles ButtonItem5.Click
        ' Same checks and plan as the button.
        ButtonX2.PerformClick()
    End Sub

    Private Sub ButtonItem6_Click(sender As Object, e As EventArgs) Handles ButtonItem6.Click
        ' Refreshes the card list only after a month has been loaded once, since comDate is needed
        ' for it.
        If comDate <> Nothing Then TradingAP.ListCards(AdvTree1, Split(SalesBox.GetItemText(SalesBox.SelectedValue), "|")(0), YearMonth, comDate)
    End Sub

    ''' <summary>选项的文字：还款笔数|刷卡笔数|先行还款|五类分配比|周五周六|今天</summary>
    Friend Function Options() As String
        ' The field order must match ApplyOptions. CInt(True) is -1, so the two flags come out as
        ' -1 or 0, and ApplyOptions treats anything but "0" as checked.
        Return Join({hkbs.Text, skbs.Text, ChkPrice.Text, msTxt.Text, ybtxt.Text, cyTxt.Text, fdtxt.Text, fctxt.Text, CInt(CheckBoxX1.Checked), CInt(CheckBoxX2.Checked)}, "|")
    End Function

    Private Sub LoadTemplates()
        LoadTemplates(TemplateList)
    End Sub

    ''' <summary>安排模板列入 List（TradingAP 也用）</summary>
    Friend Shared Sub LoadTemplates(ByVal List As ComboBox)
        List.Items.Clear()
        Dim db As New SqlitDataBase
        ' Each item keeps the ID as its Key, which TemplateOptions and DeleteTemplate query by.
        For Each r As DataRowView In db.SelectSql("SELECT ID,名称 FROM 安排模板 ORDER BY ID")
            List.Items.Add(New ComboxData(CInt(r("ID")), r("名称")))
        Next
        db.Close()
        db.Dispose()
    End Sub

    ''' <summary>以 List 中输入的名称保存选项（TradingAP 也用）</summary>
    Friend Shared Sub SaveTemplate(ByVal List As ComboBox, ByVal Values As String)
        If Trim(List.Text) = "" Then
            MsgBox("请输入模板名称")
            Exit Sub
        End If
        Dim db As New SqlitDataBase
        ' The name and the Options text fill @p0 and @p1 in argument order.
        db.UpdateSql("INSERT INTO 安排模板(名称,设置) VALUES (@p0,@p1)", Trim(List.Text), Values)
        db.Close()
        db.Dispose()
        ' Reloads the list so the new template appears.
        LoadTemplates(List)
    End Sub

    ''' <summary>List 中所选模板的选项，没有选中时为 Nothing</summary>
    Friend Shared Function TemplateOptions(ByVal List As ComboBox) As String
        Dim Template As ComboxData = TryCast(List.SelectedItem, ComboxData)
        If Template Is Nothing Then Return Nothing
        Dim db As New SqlitDataBase
        ' Takes the first column of the first row returned.
        TemplateOptions = db.SelectSql("SELECT 设置 FROM 安排模板 WHERE ID=@p0", Template.Key)(0)(0)
        db.Close()
        db.Dispose()
    End Function

    ''' <summary>删除 List 中所选的模板</summary>
    Friend Shared Sub DeleteTemplate(ByVal List As ComboBox)
        Dim Template As ComboxData = TryCast(List.SelectedItem, ComboxData)
        If Template Is Nothing Then Exit Sub
        Dim db As New SqlitDataBase
        db.UpdateSql("DELETE FROM 安排模板 WHERE ID=@p0", Template.Key)
        db.Close()
        db.Dispose()
        LoadTemplates(List)
    End Sub

    '以输入的名称保存当前选项
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        SaveTemplate(TemplateList, Options())
    End Sub

    '使用所选模板的选项
    Private Sub TemplateList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TemplateList.SelectedIndexChanged
        Dim Values As String = TemplateOptions(TemplateList)
        If Values IsNot Nothing Then ApplyOptions(Values)
    End Sub

    ''' <summary>使用 Options 函数所给格式的选项</summary>
    Private Sub ApplyOptions(ByVal Values As String)
        ' Expects at least ten fields, as Options writes them; a shorter string throws an
        ' IndexOutOfRangeException on v(i).
        Dim v() As String = Split(Values, "|")
        ' The first eight fields map to these boxes in order; fields 8 and 9 are the two check
        ' boxes.
        Dim Boxes() As TextBox = {hkbs, skbs, ChkPrice, msTxt, ybtxt, cyTxt, fdtxt, fctxt}
        For i As Integer = 0 To Boxes.Length - 1
            Boxes(i).Text = v(i)
        Next
        CheckBoxX1.Checked = v(8) <> "0"
        CheckBoxX2.Checked = v(9) <> "0"
    End Sub

    ''' <summary>
    ''' 以 Options 函数所给格式的选项为卡片安排一个月，返回安排的节点（安排不成时为 Nothing）；
    ''' TradingAP 以此使用同一安排。
    ''' </summary>
    Friend Function MakePlan(ByVal CardID As Long, ByVal YearMonth As Integer, ByVal Values As String) As DevComponents.AdvTree.Node
        ' The options go into the form's own boxes, because LoadApDate reads its settings from
        ' there. They stay there afterwards.
        ApplyOptions(Values)
        AdvTree2.Nodes.Clear()
        ' On a failed check LoadApDate shows its message and stops before filling the tree, so it
        ' stays empty and Nothing is returned.
        LoadApDate(CardID, YearMonth)
        If AdvTree2.Nodes.Count = 0 Then Return Nothing
        Dim Plan As DevComponents.AdvTree.Node = AdvTree2.Nodes(0)
        ' Clearing the tree takes the node out of it so the caller can add it elsewhere.
        AdvTree2.Nodes.Clear()
        Return Plan
    End Function

    Private Sub ButtonItem7_Click(sender As Object, e As EventArgs) Handles ButtonItem7.Click
        DeleteTemplate(TemplateList)
    End Sub

    Private Sub ButtonItem8_Click(sender As Object, e As EventArgs) Handles ButtonItem8.Click
        LoadTemplates()
    End Sub

    ''' <summary>
    ''' One shared generator for all GetPos calls, so calls in quick succession still get different
    ''' draws.
    ''' </summary>
    Dim PosRandom As New Random

    ''' <summary>
    ''' 按五类机器的分配比抽出一类，再从该类机器中抽出一台，返回 "金额,机器ID,商户名称"。
    ''' 金额不超过 Money：刷卡笔数为 0 时，2000 以下刷去全部（留 1 到 9 元），否则刷去四到七成；
    ''' 否则刷卡笔数平分给各还款日（余数归前几天），APDay 还差几笔就刷去 Money 的约几分之一，最后一笔留 1 到 9 元。
    ''' </summary>
    Private Function GetPos(ByVal Money As Double, ByVal APDay As Date) As String
        Dim Shares() As Double = {Val(msTxt.Text), Val(ybtxt.Text), Val(cyTxt.Text), Val(fdtxt.Text), Val(fctxt.Text)}
        Dim Types() As String = {"ms", "yb", "cy", "fd", "fc"}
        ' Draw is 1 to 100, and shares are subtracted until it fits. For example, with shares 40,
        ' 30, 30, 0, 0, a draw of 75 becomes 35 after type 0 and 5 after type 1, so type 2 ("cy")
        ' is chosen.
        Dim Draw As Double = PosRandom.Next(1, 101)
        Dim t As Integer = 0
        ' t never passes 4, so a draw beyond the sum of shares falls to the last type.
        While t < 4 AndAlso Draw > Shares(t)
            Draw -= Shares(t) : t += 1
        End While
        Dim db As New SqlitDataBase
        Dim dv As DataView = db.SelectSql("SELECT ID,商户名称 FROM 商户列表 WHERE 类型=@p0", Types(t))
        ' A type with no merchants falls back to the whole list.
        If dv.Count = 0 Then dv = db.SelectSql("SELECT ID,商户名称 FROM 商户列表")
        db.Close()
        db.Dispose()
        Dim Amount As Double
        Dim Need As Integer = 0
        If Val(skbs.Text) > 0 Then
            '之前的还款日数，与 APDay 最后一笔还款之后已有的刷卡笔数（先行还款的刷卡不计）
            Dim PastDays As New List(Of Date), Done As Integer = 0
            For Each r As DataRow In SHDateTable.DataTable.Rows
                ' A repayment row on APDay resets the count. Only swipes added after that day's
                ' latest repayment are counted.
                If r("APType") = "还款" AndAlso r("APDay") = APDay Then
                    Done = 0
                ElseIf r("APType") = "还款" AndAlso r("APDay") < APDay AndAlso Not PastDays.Contains(r("APDay")) Then
                    PastDays.Add(r("APDay"))
                ElseIf r("APType") = "刷卡" AndAlso r("APDay") = APDay Then
                    Done += 1
                End If
            Next
            ' Swipes per day are skbs \ hkbs, and the first skbs Mod hkbs days get one more. For
            ' example, skbs 10 and hkbs 4 give 3, 3, 2, 2; with 1 swipe already done on a 3-swipe
            ' day, Need is 2.
            Need = Val(skbs.Text) \ Val(hkbs.Text) + If(PastDays.Count < Val(skbs.Text) Mod Val(hkbs.Text), 1, 0) - Done
        End If
        If Need > 1 Then
            ' Money shared over the swipes still needed, varied by 80% to 120%. For example, 3000
            ' with Need 3 gives 800 to 1200.
            Amount = ConversionInt(Money / Need * PosRandom.Next(80, 121) / 100, 0)
        ElseIf Money <= 2000 OrElse Val(skbs.Text) > 0 Then
            Amount = Money - PosRandom.Next(1, 10)
            ' For Money of 9 or less the subtraction could reach 0 or below, so the whole amount
            ' is swiped.
            If Amount <= 0 Then Amount = Money
        Else
            ' With no swipe count, amounts above 2000 are swiped 40% to 70% at a time. For
            ' example, 5000 gives 2000 to 3500, and the loop calls again for the rest.
            Amount = ConversionInt(Money * PosRandom.Next(40, 71) / 100, 1)
        End If
        ' With no merchant at all, the machine ID is 0 and the name is empty.
        If dv.Count = 0 Then Return Amount & ",0,"
        Dim Pos As DataRowView = dv(PosRandom.Next(0, dv.Count))
        Return Amount & "," & Pos("ID") & "," & Pos("商户名称")
    End Function

    ''' <summary>计划中的一行：还款或刷卡</summary>
    Private Function AddNode(ByVal NodeName As String, ByVal NodeText As String, ByVal NodeTag As Object, ByVal NodeType As String) As DevComponents.AdvTree.Node
        Dim n As New DevComponents.AdvTree.Node
        n.Name = NodeName
        n.Text = NodeType & "：" & NodeText
        ' LoadApDate passes the row amount as the Tag.
        n.Tag = NodeTag
        n.Style = IIf(NodeType = "还款", Me.YesTradStyle, Me.NoTradStyle)
        Return n
    End Function

    ''' <summary>计划的还款、刷卡笔数与金额合计</summary>
    Private Sub CountApPrice()
        Dim dt As DataTable = SHDateTable.DataTable
        ' Sum over no rows gives DBNull; appending "" and applying Val turns it into 0.
        jyhkbs.Text = "还款 " & dt.Select("APType='还款'").Length & " 笔，共 " & Val(dt.Compute("sum(APMoney)", "APType='还款'") & "") & " 元；刷卡 " & dt.Select("APType='刷卡'").Length & " 笔，共 " & Val(dt.Compute("sum(APMoney)", "APType='刷卡'") & "") & " 元"
    End Sub

End Class
