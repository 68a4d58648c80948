Partial Public Class TradingAP
    Inherits DevComponents.DotNetBar.OfficeForm

    ''' <summary>
    ''' Both LostFocus handlers turn an emptied box into 0, so Int() and -= on the Text here never
    ''' get an empty string, which would fail to convert.
    ''' </summary>
    Private Sub fdtxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles fdtxt.LostFocus
        If fdtxt.Text = "" Then fdtxt.Text = 0
        ' Runs after the empty check, so SharesTotal sees a number in this box.
        KeepShares(fdtxt)
    End Sub

    Private Sub fctxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles fctxt.LostFocus
        If fctxt.Text = "" Then fctxt.Text = 0
        KeepShares(fctxt)
    End Sub

    ''' <summary>
    ''' txt is the source box's name, matched exactly. Because of the ElseIf order, only the first
    ''' other enabled box holding at least val is lowered, and if none qualifies nothing changes.
    ''' Example: val 30 from fctxt, with fdtxt 20 and cyTxt 50, leaves cyTxt at 20.
    ''' </summary>
    Private Sub AutoChangeValue(ByVal txt As String, ByVal val As Integer)
        ' Int needs a numeric Text; the LostFocus handlers guarantee this only for emptied boxes.
        If fctxt.Enabled AndAlso txt <> "fctxt" AndAlso Int(fctxt.Text) >= val Then
            fctxt.Text -= val
        ElseIf fdtxt.Enabled AndAlso txt <> "fdtxt" AndAlso Int(fdtxt.Text) >= val Then
            fdtxt.Text -= val
        ElseIf cyTxt.Enabled AndAlso txt <> "cyTxt" AndAlso Int(cyTxt.Text) >= val Then
            cyTxt.Text -= val
        ElseIf ybtxt.Enabled AndAlso txt <> "ybtxt" AndAlso Int(ybtxt.Text) >= val Then
            ybtxt.Text -= val
        ElseIf msTxt.Enabled AndAlso txt <> "msTxt" AndAlso Int(msTxt.Text) >= val Then
            msTxt.Text -= val
        End If
    End Sub

    ''' <summary>
    ''' Hides the progress panel and re-enables the plan-all button that ButtonX7_Click disabled.
    ''' </summary>
    Private Sub ButtonX8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX8.Click
        PanelEx2.Visible = False
        ButtonX7.Enabled = True
        LabelX28.Visible = False
        ProgressBarX1.Visible = False
    End Sub

    Private Sub TempLateList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TempLateList.SelectedIndexChanged
    End Sub

    Private Sub msTxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles msTxt.LostFocus
        If msTxt.Text = "" Then msTxt.Text = 0
        KeepShares(msTxt)
    End Sub

    Private Sub ybtxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ybtxt.LostFocus
        If ybtxt.Text = "" Then ybtxt.Text = 0
        KeepShares(ybtxt)
    End Sub

    Private Sub cyTxt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cyTxt.LostFocus
        If cyTxt.Text = "" Then cyTxt.Text = 0
        KeepShares(cyTxt)
    End Sub

    ''' <summary>分配比合计超过 100 时，AutoChangeValue 把超出的部分从另一个框中减去</summary>
    Private Sub KeepShares(ByVal Box As Control)
        ' For shares 40, 30, 30, 20 and 0 the total is 120, so 20 is taken from another box;
        ' totals of 100 or less change nothing.
        Dim Over As Integer = SharesTotal() - 100
        If Over > 0 Then AutoChangeValue(Box.Name, Over)
    End Sub

    '按有机器的类别平均分配
    Private Sub GroupPanel4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupPanel4.Click
        EvenShares()
    End Sub

    Private Function SharesTotal() As Integer
        ' All five boxes are summed whether enabled or not, so a disabled box's value still counts
        ' toward 100.
        Return Val(msTxt.Text) + Val(ybtxt.Text) + Val(cyTxt.Text) + Val(fdtxt.Text) + Val(fctxt.Text)
    End Function

    Private Sub EvenShares()
        ' The array order decides who gets the remainder: msTxt comes first, so with ms, yb and fc
        ' enabled they get 34, 33 and 33.
        SplitShares({msTxt, ybtxt, cyTxt, fdtxt, fctxt})
    End Sub

    '重新读取机器
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' All boxes are enabled before LoadPos and the split, so SplitShares counts whichever stay
        ' enabled after LoadPos.
        For Each Box As TextBox In {msTxt, ybtxt, cyTxt, fdtxt, fctxt}
            Box.Enabled = True
        Next
        LoadPos()
        EvenShares()
    End Sub

    '不试卡时不用试卡金额
    Private Sub chkCard_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCard.SelectedIndexChanged
        ' Index 1 means no test swipe, so both test amount boxes are disabled.
        ChkPrice1.Enabled = chkCard.SelectedIndex <> 1
        ChkPrice2.Enabled = chkCard.SelectedIndex <> 1
    End Sub

    Private Sub Dayskbs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dayskbs.SelectedIndexChanged, hkzsws.SelectedIndexChanged
        ' For example, 4 repayments with 3 swipes each gives 12 swipes.
        LabelX32.Text = "共还款 " & Val(hkzsws.Text) & " 笔，刷卡 " & Val(hkzsws.Text) * Val(Dayskbs.Text) & " 笔"
    End Sub

    '打开后读取模板；没有机器的类别不可用后，分配比合计不是 100 时平均分配
    Private Sub TradingAP_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        TradAP1.LoadTemplates(TempLateList)
        ' A template whose shares already total 100 is kept as loaded.
        If SharesTotal() <> 100 Then EvenShares()
    End Sub

    ''' <summary>
    ''' One generator per form, so cards planned in one run get successive draws.
    ''' </summary>
    Dim PlanRandom As New Random

    ''' <summary>
    ''' 本窗体的选项，按 TradAP1.Options 的格式（还款笔数|刷卡笔数|先行还款|五类分配比|周五周六|今天）：
    ''' 先行还款为提前还款，WithTest 时再加上试卡金额中的一个数（试卡都在第一个还款日）。
    ''' </summary>
    Private Function PlanOptions(ByVal WithTest As Boolean) As String
        ' The advance repayment counts only when SwitchButton1 is on; otherwise it is 0.
        Dim First As Double = If(SwitchButton1.Checked, Val(TextBoxX1.Text), 0)
        ' Random.Next excludes its upper bound, so the +1 makes ChkPrice2 reachable; 1 and 5 give
        ' 1 to 5.
        If WithTest AndAlso chkCard.SelectedIndex <> 1 Then First += PlanRandom.Next(Val(ChkPrice1.Text), Val(ChkPrice2.Text) + 1)
        ' A checked box converts to -1 with CInt, and ButtonItem4 only tests for "0", so -1 reads
        ' back as checked.
        Return Join({hkzsws.Text, Val(hkzsws.Text) * Val(Dayskbs.Text), First, msTxt.Text, ybtxt.Text, cyTxt.Text, fdtxt.Text, fctxt.Text, CInt(CheckBoxX1.Checked), CInt(CheckBoxX2.Checked)}, "|")
    End Function

    ''' <summary>用 TradAP1 的安排为卡片安排当月</summary>
    Private Function PlanCard(ByVal Trad As TradProperties) As DevComponents.AdvTree.Node
        ' A TradAP1 is made for each card and disposed after MakePlan returns, even though the
        ' Return sits inside Using.
        Using Planner As New TradAP1
            Return Planner.MakePlan(Trad.CardID, YearMonth, PlanOptions(True))
        End Using
    End Function

    Private Function SelectedCard() As TradProperties
        ' TryCast gives Nothing for nodes whose Tag is not a TradProperties, and every caller
        ' treats that as no selection.
        If AdvTree1.SelectedNode Is Nothing Then Return Nothing
        Return TryCast(AdvTree1.SelectedNode.Tag, TradProperties)
    End Function

    '安排选中的卡片
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click, ButtonItem8.Click
        ' Both the button and the menu item run this handler.
        Dim Trad As TradProperties = SelectedCard()
        If Trad Is Nothing Then
            MsgBox("请先选择卡片")
            Exit Sub
        End If
        AdvTree2.Nodes.Clear()
        Dim Plan As DevComponents.AdvTree.Node = PlanCard(Trad)
        ' A Nothing plan leaves the result tree empty.
        If Plan IsNot Nothing Then AdvTree2.Nodes.Add(Plan) : Plan.Expand()
    End Sub

    '安排列出的全部卡片，余额小于 xybx 的不安排
    Private Sub ButtonX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX7.Click
        ' The 100% check runs only here, not when planning a single card.
        If SharesTotal() <> 100 Then
            MsgBox("机器分配比加起来必须等于100%")
            Exit Sub
        End If
        ButtonX7.Enabled = False
        PanelEx2.Visible = True
        PanelEx2.BringToFront()
        LabelX28.Visible = True
        ProgressBarX1.Visible = True
        ' A maximum of at least 1 keeps the bar valid when no cards are listed.
        ProgressBarX1.Maximum = Math.Max(1, AdvTree1.Nodes.Count)
        ProgressBarX1.Value = 0
        AdvTree2.Nodes.Clear()
        Dim Count As Integer = 0
        For Each n As DevComponents.AdvTree.Node In AdvTree1.Nodes
            ' Every top-level node in AdvTree1 is expected to carry a TradProperties in Tag.
            Dim Trad As TradProperties = n.Tag
            LabelX28.Text = "正在安排 " & NumberFilt.NumFilt(Trad.CardID, " ")
            ' DoEvents repaints the label and bar during the loop; ButtonX7 is disabled first so
            ' the loop cannot be started again inside itself.
            Application.DoEvents()
            ' Cards are skipped when their month ApMoney is below xybx, so 800 against 1000 is
            ' skipped; an empty box reads as 0 and lets every card through.
            If New CardInfo().Gets(Trad.CardID, YearMonth).ApMoney >= Val(xybx.Text) Then
                Dim Plan As DevComponents.AdvTree.Node = PlanCard(Trad)
                ' Only plans that came back count toward the total shown at the end.
                If Plan IsNot Nothing Then AdvTree2.Nodes.Add(Plan) : Count += 1
            End If
            ProgressBarX1.Value += 1
        Next
        LabelX28.Text = "已安排 " & Count & " 张卡片，共 " & AdvTree1.Nodes.Count & " 张"
    End Sub

    '复制安排的文字
    Private Sub ButtonX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX4.Click
        If AdvTree2.Nodes.Count = 0 Then Exit Sub
        Dim Text As New System.Text.StringBuilder
        For Each Card As TreeNode In AdvTree2.Nodes
            Text.AppendLine(Card.Text)
            For Each Day As TreeNode In Card.Nodes
                ' Days with no entries are left out; day lines are indented two spaces and entry
                ' lines four.
                If Day.Nodes.Count = 0 Then Continue For
                Text.AppendLine("  " & Day.Text)
                For Each Line As TreeNode In Day.Nodes
                    Text.AppendLine("    " & Line.Text)
                Next
            Next
        Next
        Clipboard.SetText(Text.ToString)
    End Sub

    Private Sub ButtonX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX5.Click
        AdvTree2.Nodes.Clear()
    End Sub

    '为选中的卡片在所选机器上刷卡
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Dim Trad As TradProperties = SelectedCard()
        ' Both a card and a machine are needed before swiping.
        If Trad Is Nothing OrElse PosComboxList.SelectedValue Is Nothing Then
            MsgBox("请先选择卡片和机器")
            Exit Sub
        End If
        If IntegerInput1.Value <= 0 Then
            MsgBox("刷卡金额必须大于0")
            Exit Sub
        End If
        ' The swipe is recorded at once, dated today and booked to this form's month, with the
        ' card read again by its number.
        CardTradManage.RecordTrad(New CardInfo().Gets(Trad.CardID), YearMonth, "刷卡", IntegerInput1.Value, PosComboxList.SelectedValue, Today, "")
        LabelX25.Text = NumberFilt.NumFilt(Trad.CardID, " ") & " 已刷卡 " & IntegerInput1.Value & " 元"
        IntegerInput1.Value = 0
    End Sub

    '保存为模板
    Private Sub ButtonX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX6.Click
        ' False leaves out the random test amount, so the template keeps only the advance
        ' repayment.
        TradAP1.SaveTemplate(TempLateList, PlanOptions(False))
    End Sub

    '使用所选模板
    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Dim Values As String = TradAP1.TemplateOptions(TempLateList)
        ' Nothing means there are no options to apply, and the form is left as it is.
        If Values Is Nothing Then Exit Sub
        Dim v() As String = Split(Values, "|")
        hkzsws.SelectedIndex = hkzsws.FindStringExact(v(0))
        ' Swipes per repayment are recovered as total swipes divided by repayments, so "4|12"
        ' gives 3; Max(1, ...) avoids dividing by zero.
        Dayskbs.SelectedIndex = Dayskbs.FindStringExact(Val(v(1)) \ Math.Max(1, Val(v(0))))
        ' The advance switch is turned on only when the stored amount is positive.
        SwitchButton1.Checked = Val(v(2)) > 0
        TextBoxX1.Text = v(2)
        Dim Boxes() As TextBox = {msTxt, ybtxt, cyTxt, fdtxt, fctxt}
        ' Parts 3 to 7 are the five shares in the order PlanOptions writes them.
        For i As Integer = 0 To 4
            Boxes(i).Text = v(3 + i)
        Next
        CheckBoxX1.Checked = v(8) <> "0"
        CheckBoxX2.Checked = v(9) <> "0"
    End Sub

    Private Sub ButtonItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click
        TradAP1.DeleteTemplate(TempLateList)
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        AdvTree2.ExpandAll()
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        AdvTree2.CollapseAll()
    End Sub

    '删除安排中选中的一项
    Private Sub ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        ' Removes whichever node is selected, whether a card, a day or an entry, together with its
        ' children.
        If AdvTree2.SelectedNode IsNot Nothing Then AdvTree2.SelectedNode.Remove()
    End Sub

    '打开选中卡片的交易管理
    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        Dim Trad As TradProperties = SelectedCard()
        If Trad Is Nothing Then Exit Sub
        Dim f As New CardTradManage(Trad.CardID)
        f.Show()
    End Sub

    Private Sub ButtonItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem11.Click
        ' Runs ButtonX1's Click handlers as if the button were clicked.
        ButtonX1.PerformClick()
    End Sub

End Class
