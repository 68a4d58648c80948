' Shows one customer's cards in a grid and keeps the database in step with it. Edits made in the
' grid are written back one cell at a time, and cards can be added from the input boxes or deleted
' from the grid; both change the customer's card count and total limit in 卡主列表. On load the form
' copies the customer ID, customer name and salesperson from Parm, fills the bank list, then fills
' the grid. LoadCardList and CellValueChanged share the LoadComplete flag so that filling the grid
' is not saved back as a user edit. Each grid row's Tag holds the card's CID, which the update and
' delete handlers use to find the record.
Imports System.ComponentModel
Imports System.Globalization
Public Class CardManage

    ''' <summary>
    ''' Copied from Parm.CMID on load; it filters the card query, the duplicate check and the 卡主列表
    ''' summary updates.
    ''' </summary>
    Dim CMID As Integer = 0  '客户ID
    ''' <summary>
    ''' Stays False while LoadCardList rebuilds the grid, so CellValueChanged ignores values set
    ''' during loading.
    ''' </summary>
    Dim LoadComplete As Boolean = False  '设置是否加载完毕
    Dim SalesName As String = String.Empty  '业务员名称
    '银行列表，CardMaster 增加卡片时也用
    Friend Const BankNames As String = "招商银行、建设银行、中国银行、农业银行、工商银行、民生银行、平安银行、兴业银行、交通银行、光大银行、中信银行、华夏银行、邮政储蓄银行、浦东发展银行、深圳发展银行、广发银行、北京银行、南京银行、重庆银行、大连银行、广州银行、宁波银行、杭州银行、上海银行、温州银行"
 

    Private Sub CardManage_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Turns off the cross-thread check for this form's controls.
        CheckForIllegalCrossThreadCalls = False
        DataGridViewX1.Font = New Font("宋体", 10)
        DataGridViewX1.BackgroundColor = System.Drawing.Color.White
        Me.Text = Parm.CMCname & " 的卡片列表"
        CMID = Parm.CMID
        SalesName = Parm.SalesName
        '卡有效期的年份月份加载
        Me.yxqYear.SelectedIndex = 0
        Me.yxqMonth.SelectedIndex = 0
        LoadBank()
        LoadCardList()
    End Sub

    Private Sub LoadBank()
        ' The placeholder sits at index 0. ButtonX1_Click refuses to save while the combo text
        ' still equals it.
        BankComList.Items.Add("填写或选择")
        Dim Bank As String
        ' Splitting on 、 adds one item per bank, in the order given in BankNames.
        For Each Bank In Split(BankNames, "、")
            BankComList.Items.Add(Bank)
        Next
        BankComList.SelectedIndex = 0
    End Sub

    Private Sub LoadCardList()
        ' Cleared first so that the refresh button, and the reload after an insert, do not add the
        ' rows twice.
        DataGridViewX1.Rows.Clear()
        LoadComplete = False
        Dim DV As DataView
        Dim x As Integer = 0
        Dim CardAmount As Double = 0
        Dim db As New SqlitDataBase   '访问数据库
 
        x = 0
        DV = db.SelectSql("Select * from 卡片列表 where 客户ID=" & CMID)
        For Each DR In DV
            ' Values are passed in the grid's column order; the first cell, x+1, is the row's
            ' sequence number. The card number is formatted through NumFilt with a space, and the
            ' expiry through NumToDate.
            DataGridViewX1.Rows.Insert(x, x + 1, NumberFilt.NumFilt(DR("卡号"), " "), DR("密码"), DR("卡片额度"), DR("临时额度"), DR("还款额度"), DR("帐单日"), DR("还款日"), DR("CVV码"), FormatDate.NumToDate(DR("EffectiveDate"), 7), DR("所属银行"))
            ' The CID in Tag is the key that the edit and delete handlers use.
            DataGridViewX1.Rows(x).Tag = DR("CID")
            ' Running total for the title. For example, limits of 10000 and 20000 give 30000,
            ' which is then formatted by NumFilt with ",".
            CardAmount = CardAmount + DR("卡片额度")
            x = x + 1
        Next
        db.Close()
        db.Dispose()
        '先将第一列排序
        DataGridViewX1.Sort(序号, ListSortDirection.Ascending)
        '将加载标识设置为True完成，在此之前为False，DataViewX有多个需要处理事件CellValueChanged的，在更新DataViewX前将其设置为False，
        '并在没加载完成时，优先加载数据。避免效率。
        LoadComplete = True
        Me.Text = Parm.CMCname & " 的卡片列表（总额度：" & NumberFilt.NumFilt(CardAmount, ",") & "）"
    End Sub

    Private Sub ButtonItem8_Click(sender As Object, e As EventArgs) Handles ButtonItem8.Click
        LoadCardList()
    End Sub

    Private Sub ButtonItem9_Click(sender As Object, e As EventArgs) Handles ButtonItem9.Click
        ' Shrinks the grid by 120 and moves it down by 120, so its bottom edge stays put.
        ' ButtonX2_Click does the reverse.
        DataGridViewX1.Size = New Point(DataGridViewX1.Size.Width, DataGridViewX1.Size.Height - 120)
        DataGridViewX1.Location = New Point(0, DataGridViewX1.Location.Y + 120)
    End Sub

    Private Sub DataGridViewX1_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridViewX1.CellMouseDown
        '鼠标右键选择行
        If (e.Button = Windows.Forms.MouseButtons.Right AndAlso e.RowIndex > -1 AndAlso e.ColumnIndex > -1) Then
            ' Right-clicking selects the row, so the delete button, which reads SelectedRows(0),
            ' acts on the row that was clicked.
            Me.DataGridViewX1.Rows(e.RowIndex).Selected = True
        End If
    End Sub

    '更新单元格到数据库
    Private Sub DataGridViewX1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewX1.CellValueChanged
        ' Ignores header cells and the grid's new-row placeholder.
        If e.RowIndex >= 0 AndAlso e.RowIndex <> -1 AndAlso Not DataGridViewX1.Rows(e.RowIndex).IsNewRow Then
            '如果数据没加载完毕，则直接退出，不处理
            If LoadComplete = False Then Exit Sub
            '如果行的标识为空，则不更新
            If Not IsNumeric(DataGridViewX1.CurrentRow.Tag) Then
                Exit Sub
            End If
            '如果是只读的则不更新到数据库
            If DataGridViewX1(e.ColumnIndex, e.RowIndex).ReadOnly Then
                '启用只读后，ReadOnly是True,不更新到数据库
                Exit Sub
            End If
            Dim DataAccess As New DAL
            ' Uses the column Name as the field name, so each editable column's Name must match a
            ' 卡片列表 field. The column's ToolTipText is passed along, and the record is picked by
            ' CID. A non-empty return text is shown to the user.
            Dim TipsStr As String = DataAccess.UpDataDB("卡片列表", DataGridViewX1.Columns(e.ColumnIndex).Name, DataGridViewX1(e.ColumnIndex, e.RowIndex).Value, DataGridViewX1.Columns(e.ColumnIndex).ToolTipText, "CID=" & DataGridViewX1.CurrentRow.Tag)
            DataAccess = Nothing
            If TipsStr <> "" Then
                MsgBox(TipsStr)
            End If
        End If
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            ' Turns Enter into a Right-arrow key press, so Enter moves to the next cell. Returning
            ' True stops Enter's normal handling; other keys return False.
            Case Keys.Enter  '回车事件
                SendKeys.Send("{RIGHT}")
                Return True
        End Select
        Return False
    End Function


    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Try
            '卡号为必填
            If Not IsNumeric(CardBox.Text) Then
                MsgBox("卡号必须填写")
                Exit Sub
            End If

            '密码非必填
            If PwdBox.Text = "" Then
                PwdBox.Text = "0"
            End If
            '临时额度非必填
            If Not IsNumeric(leBox.Text) Then
                leBox.Text = 0
            End If

            '信用额度为必填
            If Not IsNumeric(edBox.Text) Then
                MsgBox("信用额度必须填写，且为数字")
                Exit Sub
            End If

            '账单日为必填
            If Not IsNumeric(zdBox.Text) Then
                MsgBox("帐单日必须填写，且为数字")
                Exit Sub
            Else
                ' Zero passes the IsNumeric test but is still rejected, because a billing day of 0
                ' is not accepted.
                If zdBox.Text = 0 Then
                    MsgBox("帐单日必须填写，且为数字")
                    Exit Sub
                End If
            End If

            '还款日为必填
            If Not IsNumeric(hkBox.Text) Then
                MsgBox("还款日必须填写，且为数字")
                Exit Sub
            Else
                If hkBox.Text = 0 Then
                    MsgBox("还款日必须填写，且为数字")
                    Exit Sub
                End If
            End If

            '还款额度为必填
            If Not IsNumeric(hkedBox.Text) Then
                MsgBox("还款金额必须填写，且为数字")
                Exit Sub
            End If

            'CVV为不必填
            If CVVBox.Text = "" Then
                CVVBox.Text = 0
            End If

            '银行列表内容，非空，且不是默认值
            If BankComList.Text = "填写或选择" Then
                MsgBox("银行必须填写或选择")
                Exit Sub
            End If

            '添加数据，如果存在，则更新
            Dim Search As New SearchClass
            ' The agent ID is looked up from the salesperson's name and stored with the card.
            Dim Aid As Integer = Search.SearchAgentID(SalesName)
            Search = Nothing

            ' The card number is held as a Decimal and written with InvariantCulture, so the SQL
            ' text does not depend on the user's number format. A CInt/CLng value out of range
            ' throws and is shown by the Catch.
            Dim CardNo As Decimal = CDec(CardBox.Text)
            Dim BillDay As Integer = CInt(zdBox.Text)
            Dim RepayDay As Integer = CInt(hkBox.Text)
            Dim CvvNo As Long = CLng(CVVBox.Text)
            Dim CreditLimit As Integer = CInt(edBox.Text)
            Dim TempLimit As Integer = CInt(leBox.Text)
            Dim RepayAmount As Integer = CInt(hkedBox.Text)

            Dim db As New SqlitDataBase
            Dim DV As DataView
            ' Duplicates are checked per customer only: the same card number under another
            ' customer is allowed.
            DV = db.SelectSql("SELECT cid FROM 卡片列表 where 卡号=" & CardNo.ToString(CultureInfo.InvariantCulture) & " and 客户ID=" & CMID)
            '如果数据已存在，则提示不更新
            If DV.Count > 0 Then
                MsgBox("此卡号已存在！")
            Else
                ' The expiry is always the first of the month. For example, 2027 and 05 become
                ' 2027-05-01, converted implicitly to a Date.
                Dim EDate As Date = yxqYear.Text & "-" & yxqMonth.Text & "-01"  '拼接成卡有效期的日期
                ' Quotes in the text fields are doubled. The customer and salesperson names go in
                ' as @p0 and @p1, and 增加日期 stores Now as text.
                db.UpdateSql("INSERT INTO 卡片列表(卡号,密码,帐单日,还款日,CVV码,EffectiveDate,卡片额度,临时额度,还款额度,所属银行,客户ID,代理ID,客户名字,代理名字,PostDate,备注,增加日期) values ('" & CardBox.Text.Replace("'", "''") & "','" & PwdBox.Text.Replace("'", "''") & "'," & BillDay & "," & RepayDay & "," & CvvNo & "," & FormatDate.DateNum(EDate) & "," & CreditLimit & "," & TempLimit & "," & RepayAmount & ",'" & BankComList.Text.Replace("'", "''") & "'," & CMID & "," & Aid & ",@p0,@p1," & FormatDate.DateNum(Now) & ",'" & MarkBox.Text.Replace("'", "''") & "','" & Now & "')", Parm.CMCname, SalesName)
                ' Keeps the customer's summary in step with the insert: one more card, and the new
                ' credit limit added to the total.
                db.UpdateSql("Update 卡主列表 set 卡数量=卡数量+1,卡片总额=卡片总额+" & CreditLimit & " where ID=" & CMID)

                '在卡片列表处添加新增的卡
                LoadCardList()
            End If

            DV.Dispose()
            db.Close()
            db.Dispose()
            '清空内容
            CardBox.Text = ""
            PwdBox.Text = "0"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButtonItem12_Click(sender As Object, e As EventArgs) Handles ButtonItem12.Click
        If DataGridViewX1.SelectedRows.Count = 0 Then
            Exit Sub
        End If

        If MsgBox("是否确定删除卡号为 " & DataGridViewX1.SelectedRows(0).Cells(卡号.Index).Value & " 的卡片?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            If IsNumeric(DataGridViewX1.SelectedRows(0).Tag) Then
                ' The CID comes from the row Tag that LoadCardList set.
                Dim RowCid As Long = CLng(DataGridViewX1.SelectedRows(0).Tag)
                Dim CardLimit As Object = DataGridViewX1.SelectedRows(0).Cells(卡片额度.Index).Value
                Dim db As New SqlitDataBase
                db.UpdateSql("Delete from 卡片列表 where CID=" & RowCid)
                '更新客户列表的汇总数据
                If IsNumeric(CardLimit) Then
                    db.UpdateSql("Update 卡主列表 set 卡数量=卡数量-1,卡片总额=卡片总额-" & CDbl(CardLimit).ToString(CultureInfo.InvariantCulture) & " where ID=" & CMID)
                End If
                db.Close()
                db.Dispose()
                ' The row is removed without reloading, so the remaining sequence numbers and the
                ' total in the title are not recalculated.
                DataGridViewX1.Rows.Remove(DataGridViewX1.SelectedRows(0))
            End If
        End If

    End Sub

    Private Sub GroupPanel1_Click(sender As Object, e As EventArgs) Handles GroupPanel1.Click

    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        ' Undoes ButtonItem9_Click: grows the grid by 120 and moves it up by 120.
        DataGridViewX1.Size = New Point(DataGridViewX1.Size.Width, DataGridViewX1.Size.Height + 120)
        DataGridViewX1.Location = New Point(0, DataGridViewX1.Location.Y - 120)
    End Sub
End Class
