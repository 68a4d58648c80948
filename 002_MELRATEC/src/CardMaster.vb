Imports System.Windows.Forms
Imports MELRATEC.OfficeExcel
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar
Imports System.Linq
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.Editors

Partial Public Class CardMaster
    Inherits DevComponents.DotNetBar.OfficeForm

    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX

    Private Delegate Sub MyInvoke(ByVal dt As DataView)


    Private Sub ButtonX7_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX7.Click
        ButtonX7.Enabled = False
        ButtonX7.Text = "导出中.."
        Try
            ' Overwrite is on, so a second export on the same day replaces that day's file instead
            ' of failing.
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\客户登记信息表.xlsx", Application.StartupPath + "\Xls\客户登记信息表-" + Format(Today(), "yyyyMMdd") + ".xlsx", True)

            ' The template's first row of Sheet1 holds the column headers that the generated
            ' INSERT statements refer to.
            Dim ConnectionString As String = " Provider = Microsoft.ACE.OLEDB.12.0 ; Data Source =" + Application.StartupPath + "\Xls\客户登记信息表-" + Format(Today(), "yyyyMMdd") + ".xlsx;Extended Properties=Excel 8.0"
            Dim Imp_xls As New OleDb.OleDbConnection(ConnectionString)
            Dim oledbstr As String
            oledbstr = "select * from [Sheet1$]"
            Imp_xls.Open()
            Dim OleDB_Da_str As New OleDb.OleDbDataAdapter(oledbstr, Imp_xls)
            ' The builder derives INSERT commands from the select, and the brackets quote the
            ' template's header names.
            Dim OleDB_Da_Insert As New OleDb.OleDbCommandBuilder(OleDB_Da_str)
            OleDB_Da_Insert.QuotePrefix = "["  '插入语句中列标题前缀
            OleDB_Da_Insert.QuoteSuffix = "]"   '插入语句中列标题后缀
            Dim ds As New DataSet
            OleDB_Da_str.Fill(ds, "Table1")

            Dim sqlite As New SqlitDataBase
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
            sqlite.Close()
            sqlite.Dispose()
            ' Only rows added above are written, appended below the template's existing rows.
            OleDB_Da_str.Update(ds, "Table1") '更新DATASET数据集的中的数据
            Imp_xls.Close()
            Imp_xls = Nothing

            Process.Start(Application.StartupPath + "\Xls\客户登记信息表-" + Format(Today(), "yyyyMMdd") + ".xlsx")
        Catch ex As Exception
            ' An error text naming ACE is treated as the Excel provider being missing.
            If InStr(ex.Message, "ACE") > 0 Then
                MsgBox("请安装office2007才能导出Excel表格" + ex.Message)
            Else
                MsgBox("导出错误，原因：" + ex.Message)
            End If
        End Try
        ButtonX7.Enabled = True
        ButtonX7.Text = "导出客户及卡片"
    End Sub

    Private Sub SuperGridControl1_Click(sender As System.Object, e As System.EventArgs) Handles SuperGridControl1.Click

    End Sub
End Class
