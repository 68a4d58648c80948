Imports System.Windows.Forms
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar
Imports System.Linq
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.Editors

Partial Public Class CardMaster
    Inherits DevComponents.DotNetBar.OfficeForm

    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX

    ''' <summary>
    ''' Signature matches ShowMasterList, so the background load in CardMaster_Load can hand its
    ''' DataView to the UI thread through Me.Invoke.
    ''' </summary>
    Private Delegate Sub MyInvoke(ByVal dt As DataView)


    ''' <summary>
    ''' Copies the Excel template to a file named with today's date under Xls, opens it through the
    ''' ACE OLEDB provider, and appends one sheet row per record in 卡片列表. It then opens the finished
    ''' file. The button is disabled while this runs.
    ''' </summary>
    Private Sub ButtonX7_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX7.Click
        ButtonX7.Enabled = False
        ButtonX7.Text = "导出中.."
        Try
            ' Overwrite is on, so a second export on the same day replaces that day's file instead
            ' of failing.
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\客户登记信息表.xlsx", Application.StartupPath + "\Xls\客户登记信息表-" + Format(Today(), "yyyyMMdd") + ".xlsx", True)

            ' The template's first row of Sheet1 holds the column headers that the generated
            ' INSERT statements refer to.
            Dim ConnectionString As String = " Provider = Microsoft.ACE.OLEDB.12.0 ; Data Source =" + Application.StartupPath + "\Xls\客户登记信息表-" + Format(Today(), "yyyyMMdd") + ".xlsx;Extended Properties=Excel 12.0 Xml"
            Dim Imp_xls As New OleDb.OleDbConnection(ConnectionString)
            Dim oledbstr As String
            oledbstr = "select * from [Sheet1$]"
            Imp_xls.Open()
            Dim OleDB_Da As New OleDb.OleDbDataAdapter(oledbstr, Imp_xls)
            ' The builder derives INSERT commands from the select, and the brackets quote the
            ' template's header names.
            Dim OleDB_Da_Insert As New OleDb.OleDbCommandBuilder(OleDB_Da)
            OleDB_Da_Insert.QuotePrefix = "["  '插入语句中列标题前缀
            OleDB_Da_Insert.QuoteSuffix = "]"   '插入语句中列标题后缀
            Dim ds As New DataSet
            ' Filling first gives the DataTable the sheet's column layout, so NewRow below yields
            ' rows with the template's columns.
            OleDB_Da.Fill(ds, "Table1")

            Dim sqlite As New SqlitDataBase
            ' Rows come out grouped by customer and then by agent, and are appended to the sheet
            ' in that order.
            Dim dv1 As DataView = sqlite.SelectSql("select *  from 卡片列表 order by 客户ID asc,代理ID asc")
            For Each dr As Object In dv1
                Dim drset As DataRow
                ' Columns are filled by position, so the template's first nine columns must follow
                ' this order.
                drset = ds.Tables("Table1").NewRow()
                drset(0) = dr("代理名字")
                drset(1) = dr("客户名字")
                drset(2) = dr("卡号")
                drset(3) = dr("所属银行")
                drset(4) = dr("卡片额度")
                drset(5) = dr("还款额度")
                drset(6) = dr("帐单日")
                drset(7) = dr("还款日")
                drset(8) = dr("EffectiveDate")
                ds.Tables("Table1").Rows.Add(drset)
            Next
            dv1 = Nothing
            ' The SQLite connection is released before the Excel write, because every needed value
            ' has already been copied into ds.
            sqlite.Close()
            sqlite.Dispose()
            ' Only rows added above are written, appended below the template's existing rows.
            OleDB_Da.Update(ds, "Table1") '更新DATASET数据集的中的数据
            Imp_xls.Close()
            Imp_xls = Nothing

            ' Process.Start opens the saved workbook with whatever application the system
            ' associates with .xlsx.
            Process.Start(Application.StartupPath + "\Xls\客户登记信息表-" + Format(Today(), "yyyyMMdd") + ".xlsx")
        Catch ex As Exception
            ' An error text naming ACE is treated as the Excel provider being missing.
            If InStr(ex.Message, "ACE") > 0 Then
                MsgBox("请安装office2007才能导出Excel表格" + ex.Message)
            Else
                MsgBox("导出错误，原因：" + ex.Message)
            End If
        End Try
        ' This runs after the Try block, so the button is re-enabled and its caption restored
        ' whether the export succeeded or failed.
        ButtonX7.Enabled = True
        ButtonX7.Text = "导出客户及卡片"
    End Sub

    ''' <summary>
    ''' Sets default selections and binds the agent combo to ShowSalse().List, with Text shown and
    ''' Key as the value. It fills the bank list by splitting CardManage.BankNames on "、".
    ''' </summary>
    Private Sub CardMaster_Load(sender As Object, e As EventArgs) Handles Me.Load
        ComboBoxEx2.SelectedIndex = 0
        ComboBoxEx3.DataSource = New ShowSalse().List
        ComboBoxEx3.DisplayMember = "Text"
        ComboBoxEx3.ValueMember = "Key"
        For Each Bank As String In Split(CardManage.BankNames, "、")
            BankComList.Items.Add(Bank)
        Next
        BankComList.SelectedIndex = 0
        yxqYear.SelectedIndex = 0
        yxqMonth.SelectedIndex = 0
        '打开时在另一线程读取客户列表，读完交给界面线程显示
        Dim T As New Threading.Thread(
            Sub()
                ' The query runs on the worker thread. The grid is only touched through Invoke,
                ' and the call is skipped if the form was already closed.
                Dim dv As DataView = QueryMasterList("")
                If Not IsDisposed Then Me.Invoke(New MyInvoke(AddressOf ShowMasterList), dv)
            End Sub)
        T.Start()
    End Sub

    ''' <summary>读取客户列表，Where 为空时读取全部</summary>
    Private Function QueryMasterList(ByVal Where As String, ByVal ParamArray Values() As Object) As DataView
        Dim db As New SqlitDataBase
        ' Where is pasted into the SQL text and Values are bound as @p0, @p1 and so on. Callers
        ' pass fixed fragments with placeholders only. The LEFT JOIN keeps customers with no
        ' matching agent, whose 销售 is then null.
        Dim dv As DataView = db.SelectSql("SELECT A.ID,A.姓名,A.电话,B.姓名 销售,A.卡数量,A.卡片总额,A.备注,A.代理ID FROM 卡主列表 A LEFT JOIN 销售列表 B ON A.代理ID=B.ID " & Where & " ORDER BY A.ID", Values)
        db.Close()
        db.Dispose()
        UpCardDataTable.Update(TableName.CardManageTable)
        Return dv
    End Function

    Private Sub LoadMasterList(ByVal Where As String, ByVal ParamArray Values() As Object)
        ' This is the synchronous counterpart of the startup load. It runs entirely on the UI
        ' thread and is used after every edit or search.
        ShowMasterList(QueryMasterList(Where, Values))
    End Sub

    Private Sub ShowMasterList(ByVal dv As DataView)
        ' Adds a computed column to the loaded table. Each row's value is the CardPriceCount that
        ' DAL_MasterCount.Count returns for that customer ID.
        dv.Table.Columns.Add("还款总额", GetType(Double))
        Dim Count As New DAL_MasterCount
        For Each r As DataRowView In dv
            r("还款总额") = Count.Count(r("ID")).CardPriceCount
        Next
        ' The current ID is read before rebinding so the same customer can be reselected
        ' afterwards. On the first load nothing is selected, so KeepID is 0.
        Dim KeepID As Object = SelectedMaster("ID")
        SuperDataGrid.DataSource = dv
        SuperDataGrid.Columns("代理ID").Visible = False
        '重新读取后仍选中原来的客户
        For Each r As DataGridViewRow In SuperDataGrid.Rows
            ' The comparison is late-bound on Object values. A customer whose ID no longer
            ' appears, for example after a filtered search, simply leaves the grid's default
            ' selection.
            If r.Cells("ID").Value = KeepID Then SuperDataGrid.CurrentCell = r.Cells("姓名")
        Next
        ' Refreshes the card grid for whichever customer is current after rebinding.
        ShowCardList()
    End Sub

    ''' <summary>选中客户的卡片</summary>
    Private Sub ShowCardList()
        Dim db As New SqlitDataBase
        ' With no customer selected, SelectedMaster returns 0, so the query asks for 客户ID=0.
        SuperGridControl1.DataSource = db.SelectSql("SELECT CID,卡号,卡片额度,还款额度,帐单日,还款日,EffectiveDate 有效期,所属银行,备注 FROM 卡片列表 WHERE 客户ID=@p0 ORDER BY CID", SelectedMaster("ID"))
        db.Close()
        db.Dispose()
        LabelX15.Text = "为选中的客户增加卡片：" & SelectedMaster("姓名")
    End Sub

    ''' <summary>选中客户的一个字段，没有选中时为 0</summary>
    Private Function SelectedMaster(ByVal Field As String) As Object
        ' Returns 0 rather than Nothing, so callers can bind it as a parameter or concatenate it
        ' into text without a null check.
        If SuperDataGrid.CurrentRow Is Nothing Then Return 0
        Return SuperDataGrid.CurrentRow.Cells(Field).Value
    End Function

    '有效期显示为 yyyy-MM，与 CardManage 相同
    Private Sub SuperGridControl1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles SuperGridControl1.CellFormatting
        ' DBNull cells are left as they are. Setting FormattingApplied stops the grid from
        ' formatting the value again.
        If SuperGridControl1.Columns(e.ColumnIndex).Name = "有效期" AndAlso Not IsDBNull(e.Value) Then e.Value = FormatDate.NumToDate(e.Value, 7) : e.FormattingApplied = True
    End Sub

    Private Sub SuperDataGrid_SelectionChanged(sender As Object, e As EventArgs) Handles SuperDataGrid.SelectionChanged
        ' The DataSource check skips selection events raised before the first list is bound.
        If SuperDataGrid.DataSource IsNot Nothing Then ShowCardList()
    End Sub

    '增加客户
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' Only the name is required. Phone and remark may be empty, and the name is stored
        ' trimmed.
        If Trim(TextBoxX1.Text) = "" Then
            MsgBox("客户姓名必须填写")
            Exit Sub
        End If
        Dim db As New SqlitDataBase
        ' The agent ID comes from the combo's Key value.
        db.UpdateSql("INSERT INTO 卡主列表(姓名,电话,备注,代理ID) VALUES (@p0,@p1,@p2,@p3)", Trim(TextBoxX1.Text), TextBoxX2.Text, TextBoxX3.Text, ComboBoxEx3.SelectedValue)
        db.Close()
        db.Dispose()
        TextBoxX1.Text = ""
        TextBoxX2.Text = ""
        TextBoxX3.Text = ""
        ' Reloading with an empty Where also discards any search filter that was showing.
        LoadMasterList("")
    End Sub

    '按客户姓名或卡号查找
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        If ComboBoxEx2.SelectedIndex = 0 Then
            ' Index 0 means search by name. The trimmed keyword is wrapped in % for a substring
            ' match.
            LoadMasterList("WHERE A.姓名 LIKE @p0", "%" & Trim(KeyWord.Text) & "%")
        Else
            ' Spaces are removed from the card number typed in. The search then matches every
            ' customer who owns any card containing the digits.
            LoadMasterList("WHERE A.ID IN (SELECT 客户ID FROM 卡片列表 WHERE 卡号 LIKE @p0)", "%" & Replace(KeyWord.Text, " ", "") & "%")
        End If
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        KeyWord.Text = ""
        LoadMasterList("")
    End Sub

    '为选中的客户增加卡片，与 CardManage 增加的卡片相同
    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        If SuperDataGrid.CurrentRow Is Nothing Then
            MsgBox("请先选择客户")
            Exit Sub
        End If
        If Not IsNumeric(CardBox.Text) Then
            MsgBox("卡号必须填写")
            Exit Sub
        End If
        ' Val gives 0 for text that does not begin with a number, so blank or non-numeric day
        ' fields are rejected here.
        If Val(zdBox.Text) = 0 OrElse Val(hkBox.Text) = 0 Then
            MsgBox("帐单日和还款日必须填写，且为数字")
            Exit Sub
        End If
        If Not IsNumeric(edBox.Text) Then
            MsgBox("信用额度必须填写，且为数字")
            Exit Sub
        End If
        If Not IsNumeric(hkedBox.Text) Then
            MsgBox("还款金额必须填写，且为数字")
            Exit Sub
        End If
        Dim db As New SqlitDataBase
        ' Duplicates are checked per customer, so the same card number may exist under a different
        ' customer.
        If db.SelectSql("SELECT CID FROM 卡片列表 WHERE 卡号=@p0 AND 客户ID=@p1", CDec(CardBox.Text), SelectedMaster("ID")).Count > 0 Then
            MsgBox("此卡号已存在！")
        Else
            ' Builds the first day of the chosen month from the two combos. For example, 2026 and
            ' 03 give 2026-03-01, which is then stored through FormatDate.DateNum.
            Dim EDate As Date = yxqYear.Text & "-" & yxqMonth.Text & "-01"
            ' Password, CVV and temporary limit start at fixed defaults. Customer and agent names
            ' are copied onto the card, and & "" turns a null 销售 into an empty string.
            db.UpdateSql("INSERT INTO 卡片列表(卡号,密码,帐单日,还款日,CVV码,EffectiveDate,卡片额度,临时额度,还款额度,所属银行,客户ID,代理ID,客户名字,代理名字,PostDate,备注,增加日期) VALUES (@p0,'0',@p1,@p2,0,@p3,@p4,0,@p5,@p6,@p7,@p8,@p9,@p10,@p11,'',@p12)",
                         CDec(CardBox.Text), CInt(zdBox.Text), CInt(hkBox.Text), FormatDate.DateNum(EDate), CInt(edBox.Text), CInt(hkedBox.Text), BankComList.Text, SelectedMaster("ID"), SelectedMaster("代理ID"), SelectedMaster("姓名"), SelectedMaster("销售") & "", FormatDate.DateNum(Now), Now.ToString)
            ' Keeps the customer's card count and limit total in step with the insert. DeleteCard
            ' reverses exactly this change.
            db.UpdateSql("UPDATE 卡主列表 SET 卡数量=卡数量+1,卡片总额=卡片总额+@p0 WHERE ID=@p1", CInt(edBox.Text), SelectedMaster("ID"))
            CardBox.Text = ""
            ' Only the card number is cleared, so the other fields stay filled for entering the
            ' next card.
            LoadMasterList("")
        End If
        db.Close()
        db.Dispose()
    End Sub

    '打开选中客户的卡片管理
    Private Sub ButtonItem2_Click(sender As Object, e As EventArgs) Handles ButtonItem2.Click
        If SuperDataGrid.CurrentRow Is Nothing Then Exit Sub
        ' CardManage receives its customer through the shared Parm values, so they must be set
        ' before the form is created.
        Parm.CMID = SelectedMaster("ID")
        Parm.CMCname = SelectedMaster("姓名")
        Parm.SalesName = SelectedMaster("销售") & ""
        Dim f As New CardManage
        ' Reloads when the child form closes, so card changes made there show up here, unless this
        ' form has already closed.
        AddHandler f.FormClosed, Sub() If Not IsDisposed Then LoadMasterList("")
        f.Show()
    End Sub

    '删除没有卡片的客户
    Private Sub ButtonItem4_Click(sender As Object, e As EventArgs) Handles ButtonItem4.Click
        If SuperDataGrid.CurrentRow Is Nothing Then Exit Sub
        ' The card grid always shows the current customer's cards, so any row means the customer
        ' still has cards.
        If SuperGridControl1.Rows.Count > 0 Then
            MsgBox("请先删除该客户的卡片")
        ElseIf MsgBox("是否确定删除客户 " & SelectedMaster("姓名") & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim db As New SqlitDataBase
            db.UpdateSql("DELETE FROM 卡主列表 WHERE ID=@p0", SelectedMaster("ID"))
            db.Close()
            db.Dispose()
            LoadMasterList("")
        End If
    End Sub

    '打开选中卡片的交易管理
    Private Sub ButtonItem5_Click(sender As Object, e As EventArgs) Handles ButtonItem5.Click
        If SuperGridControl1.CurrentRow Is Nothing Then Exit Sub
        ' The card number from the selected row is passed straight to the transaction form's
        ' constructor.
        Dim f As New CardTradManage(SuperGridControl1.CurrentRow.Cells("卡号").Value)
        AddHandler f.FormClosed, Sub() If Not IsDisposed Then LoadMasterList("")
        f.Show()
    End Sub

    Private Sub ButtonItem6_Click(sender As Object, e As EventArgs) Handles ButtonItem6.Click
        If SuperGridControl1.CurrentRow Is Nothing Then Exit Sub
        Dim Card As DataGridViewRow = SuperGridControl1.CurrentRow
        If MsgBox("是否确定删除卡号为 " & NumberFilt.NumFilt(Card.Cells("卡号").Value, " ") & " 的卡片?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Passes the card's own 卡片额度, so the subtraction in DeleteCard mirrors the amount
            ' added in ButtonX5_Click.
            DeleteCard(Card.Cells("CID").Value, Card.Cells("卡片额度").Value, SelectedMaster("ID"))
            LoadMasterList("")
        End If
    End Sub

    ''' <summary>删除卡片，并同步客户的卡数量与卡片总额</summary>
    Friend Shared Sub DeleteCard(ByVal CID As Long, ByVal CardLimit As Double, ByVal MasterID As Integer)
        Dim db As New SqlitDataBase
        db.UpdateSql("DELETE FROM 卡片列表 WHERE CID=@p0", CID)
        db.UpdateSql("UPDATE 卡主列表 SET 卡数量=卡数量-1,卡片总额=卡片总额-@p0 WHERE ID=@p1", CardLimit, MasterID)
        db.Close()
        db.Dispose()
    End Sub

    Private Sub SuperGridControl1_Click(sender As System.Object, e As System.EventArgs) Handles SuperGridControl1.Click

    End Sub
End Class
