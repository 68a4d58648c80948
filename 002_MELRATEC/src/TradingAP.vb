' Shows, in a tree, the cards of a chosen salesperson's customers with each card's figures for a
' chosen month. On load the form sets default selections in its combo boxes and fills the month,
' salesperson and POS lists. For each POS flag that is zero, it disables the matching amount box
' and sets it to 0. Clicking ButtonX1 stores the chosen month start date, year-month value and
' agent ID in form fields, then starts a worker thread. That thread hands the tree fill back to
' the UI thread through ListCards, which reads those fields as arguments.
Imports System.Threading
Imports System
Imports System.Data.SqlClient
Imports System.Threading.Timer
Imports System.Windows
Imports System.Resources
Imports System.Timers
Imports System.Net.Sockets
Imports System.IO.Ports
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports MELRATEC.MySharedFunctions
Imports System.Data.OleDb
Imports System.Management
Imports System.Runtime.Serialization.Formatters
Imports System.Runtime.Serialization.Formatters.Binary
Imports DevComponents.DotNetBar.SuperGrid

Partial Public Class TradingAP
    Inherits DevComponents.DotNetBar.OfficeForm

    Private WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Private WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Private WithEvents AdvTree2 As DevComponents.AdvTree.AdvTree
    Private WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ComboItem19 As DevComponents.Editors.ComboItem
    Private WithEvents mtdbhkbfb As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem18 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem20 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem21 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem25 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem24 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem23 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem22 As DevComponents.Editors.ComboItem
    Private WithEvents dbskbfb As DevComponents.DotNetBar.Controls.ComboBoxEx
    Private WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Private WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Private WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents mthkbfb As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem15 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem16 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem17 As DevComponents.Editors.ComboItem
    Private WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Private WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Private WithEvents SwitchButton1 As DevComponents.DotNetBar.Controls.SwitchButton
    Private WithEvents xybx As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Private WithEvents ydy2 As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Private WithEvents ydy1 As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Private WithEvents ChkPrice2 As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Private WithEvents ChkPrice1 As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Private WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Private WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Private WithEvents MonthCombox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Private WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Private WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents SalesBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Private WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TempLateList As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX

    Dim MonthData As MonthData
    Dim ShowSalse As ShowSalse
    Dim ShowPos As ShowPos
    Dim PosTypeList As PosTypeList

    Dim comDate As Date
    Dim YearMonth As Integer
    Dim AgentID As Integer

    ''' <summary>
    ''' 初始化
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TradingAP_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Turns off the WinForms check that throws when controls are touched from a non-UI thread;
        ' the card listing itself still goes back to the UI thread through Invoke.
        Control.CheckForIllegalCrossThreadCalls = False
        chkCard.SelectedIndex = 0
        hkzsws.SelectedIndex = 1
        Dayhkbs.SelectedIndex = 0
        Dayskbs.SelectedIndex = 0
        mthkbfb.SelectedIndex = 2
        mtdbhkbfb.SelectedIndex = 2
        dbskbfb.SelectedIndex = 2
        LoadMonthList()
        LoadSalesList()
        LoadPos()
    End Sub

    ''' <summary>
    ''' 加载月份数据
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadMonthList()
        ' A new MonthData is built on every call, and its List becomes the combo's data source;
        ' items show Text and carry Key as the value read later as YearMonth.
        MonthData = New MonthData
        MonthCombox.DataSource = MonthData.List
        MonthCombox.DisplayMember = "Text"
        MonthCombox.ValueMember = "Key"
        ' With an empty list no item is selected; otherwise the last entry is the default.
        If MonthCombox.Items.Count > 0 Then
            MonthCombox.SelectedIndex = MonthCombox.Items.Count - 1
        End If
    End Sub

    ''' <summary>
    ''' 加载销售员数据
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadSalesList()
        ShowSalse = New ShowSalse
        SalesBox.DataSource = ShowSalse.ListWithFee
        SalesBox.DisplayMember = "Text"
        ' The strkey value is a "|"-separated string whose first part ButtonX1_Click reads as the
        ' agent ID.
        SalesBox.ValueMember = "strkey"
        If SalesBox.Items.Count > 0 Then
            SalesBox.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' 加载pos机数据
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadPos()
        ' Clears the earlier binding before the new POS list is bound, so the combo never shows a
        ' mix of old and new items.
        PosComboxList.DataSource = Nothing
        ShowPos = New ShowPos
        PosTypeList = ShowPos.List
        PosComboxList.DataSource = PosTypeList.PosArrList
        PosComboxList.DisplayMember = "Text"
        PosComboxList.ValueMember = "Key"
        If PosComboxList.Items.Count > 0 Then
            PosComboxList.SelectedIndex = 0
        End If

        '先判断是支持哪些功能
        If PosTypeList.msType = 0 Then
            msTxt.Enabled = False
            msTxt.Text = 0
        End If
        If PosTypeList.ybType = 0 Then
            ybtxt.Enabled = False
            ybtxt.Text = 0
        End If
        If PosTypeList.cyType = 0 Then
            cyTxt.Enabled = False
            cyTxt.Text = 0
        End If
        If PosTypeList.fdType = 0 Then
            fdtxt.Enabled = False
            fdtxt.Text = 0
        End If
        If PosTypeList.fcType = 0 Then
            fctxt.Enabled = False
            fctxt.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' 连接月份选择获取名单
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click

        ' Turns display text of the form year年month月 into year-month-01, so comDate is the first
        ' day of the selected month.
        comDate = CDate(MonthCombox.GetItemText(MonthCombox.SelectedItem).Replace("年", "-").Replace("月", "-") + "01")
        ' The selected value's text is implicitly converted to Integer, so a non-numeric key
        ' throws here before any thread starts.
        YearMonth = MonthCombox.GetItemText(MonthCombox.SelectedValue)
        ' Takes the part before the first "|" of the salesperson value; a value such as 12|x gives
        ' AgentID 12.
        AgentID = Split(SalesBox.GetItemText(SalesBox.SelectedValue), "|")(0)
        ' All three fields are set before the thread starts, and the worker only reads them, so a
        ' later click that changes them affects only the next listing.
        Dim T As New Thread(AddressOf LoadCardMaster)
        T.Start()

    End Sub

    ''' <summary>
    ''' Runs on the worker thread but does no data work itself. The IsDisposed check skips the
    ''' Invoke once the form is closed, and Invoke blocks this thread until ListCards has finished
    ''' filling AdvTree1 on the UI thread.
    ''' </summary>
    Private Sub LoadCardMaster()
        '列表交给界面线程填写
        If Not IsDisposed Then Me.Invoke(New MethodInvoker(Sub() ListCards(AdvTree1, AgentID, YearMonth, comDate)))
    End Sub

    ''' <summary>
    ''' 在 Tree 中列出销售员客户的卡片及其当月数据（TradAP1 也用），每个节点的 Tag 为卡片的 TradProperties；
    ''' TradInfo.Gets 为没有当月帐的卡建立帐。
    ''' </summary>
    Friend Shared Sub ListCards(ByVal Tree As DevComponents.AdvTree.AdvTree, ByVal AgentID As Integer, ByVal YearMonth As Integer, ByVal comDate As Date)
        Dim db As New SqlitDataBase
        ' Cards are ordered by customer ID, then CID, so cards of the same customer sit next to
        ' each other in the tree.
        Dim dv As DataView = db.SelectSql("SELECT A.卡号 FROM 卡片列表 A JOIN 卡主列表 B ON A.客户ID=B.ID WHERE B.代理ID=@p0 ORDER BY A.客户ID,A.CID", AgentID)
        ' The connection is closed once the card numbers are read; the per-card figures are then
        ' fetched through TradInfo.Gets.
        db.Close()
        db.Dispose()
        Dim TradInfo As New TradInfo
        ' Clearing first means each run replaces the tree contents rather than appending a second
        ' copy of every card.
        Tree.Nodes.Clear()
        For Each r As DataRowView In dv
            ' Called once per card number with the same YearMonth and comDate, so every node
            ' reflects the same month.
            Dim Trad As TradProperties = TradInfo.Gets(r("卡号"), YearMonth, comDate)
            Dim n As New DevComponents.AdvTree.Node
            ' Node Name is the card ID so a node can be found by card, and Tag keeps the whole
            ' TradProperties for code that handles a selected node.
            n.Name = Trad.CardID
            n.Tag = Trad
            ' The label joins the card ID passed through NumberFilt.NumFilt with a space, the
            ' holder and bank names, the repayment amount, the amount already repaid, the amount
            ' already swiped, and the repayment day formatted as yyyy-MM-dd.
            n.Text = NumberFilt.NumFilt(Trad.CardID, " ") & " " & Trad.MasterName & " " & Trad.BankName & "，还款额度：" & Trad.ReturnCount & "，已还：" & Trad.AlreadyReturnCount & "，已刷：" & Trad.ConsumerReturnCount & "，还款日：" & Format(Trad.hkDay, "yyyy-MM-dd")
            Tree.Nodes.Add(n)
        Next
    End Sub
End Class
