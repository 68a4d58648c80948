Partial Class TradAP1
    Inherits DevComponents.DotNetBar.OfficeForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.MonthCombox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.SalesBox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.AdvTree1 = New DevComponents.AdvTree.AdvTree()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ReflectionImage1 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.hkbs = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.skbs = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.ChkPrice = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.ldje = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX4 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.msTxt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.ybtxt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.cyTxt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.fdtxt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.fctxt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.Line2 = New DevComponents.DotNetBar.Controls.Line()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.TemplateList = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.ProgressBarX1 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.jyhkbs = New DevComponents.DotNetBar.LabelX()
        Me.AdvTree2 = New DevComponents.AdvTree.AdvTree()
        Me.ElementStyle1 = New DevComponents.DotNetBar.ElementStyle()
        Me.Cardyap = New DevComponents.DotNetBar.ElementStyle()
        Me.CardWap = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle2 = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle3 = New DevComponents.DotNetBar.ElementStyle()
        Me.AllowAp = New DevComponents.DotNetBar.ElementStyle()
        Me.gq = New DevComponents.DotNetBar.ElementStyle()
        Me.red = New DevComponents.DotNetBar.ElementStyle()
        Me.NoAp = New DevComponents.DotNetBar.ElementStyle()
        Me.NoTradStyle = New DevComponents.DotNetBar.ElementStyle()
        Me.YesTradStyle = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle4 = New DevComponents.DotNetBar.ElementStyle()
        Me.NodeConnector1 = New DevComponents.AdvTree.NodeConnector()
        Me.NodeConnector2 = New DevComponents.AdvTree.NodeConnector()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenuBar3 = New DevComponents.DotNetBar.ContextMenuBar()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ContextMenuBar2 = New DevComponents.DotNetBar.ContextMenuBar()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.ContextMenuBar1 = New DevComponents.DotNetBar.ContextMenuBar()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.SuspendLayout()
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(380, 92)
        Me.GroupPanel3.Text = "选择月份和销售"
        Me.GroupPanel3.Controls.Add(Me.LabelX1)
        Me.GroupPanel3.Controls.Add(Me.MonthCombox)
        Me.GroupPanel3.Controls.Add(Me.LabelX2)
        Me.GroupPanel3.Controls.Add(Me.SalesBox)
        Me.GroupPanel3.Controls.Add(Me.ButtonX1)
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(10, 25)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(45, 23)
        Me.LabelX1.Text = "月份："
        '
        'MonthCombox
        '
        Me.MonthCombox.Location = New System.Drawing.Point(55, 25)
        Me.MonthCombox.Name = "MonthCombox"
        Me.MonthCombox.Size = New System.Drawing.Size(120, 23)
        Me.MonthCombox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(185, 25)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(45, 23)
        Me.LabelX2.Text = "销售："
        '
        'SalesBox
        '
        Me.SalesBox.Location = New System.Drawing.Point(230, 25)
        Me.SalesBox.Name = "SalesBox"
        Me.SalesBox.Size = New System.Drawing.Size(140, 23)
        Me.SalesBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'ButtonX1
        '
        Me.ButtonX1.Location = New System.Drawing.Point(290, 55)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(80, 28)
        Me.ButtonX1.Text = "确 定"
        '
        'AdvTree1
        '
        Me.AdvTree1.Location = New System.Drawing.Point(3, 100)
        Me.AdvTree1.Name = "AdvTree1"
        Me.AdvTree1.Size = New System.Drawing.Size(380, 615)
        Me.AdvTree1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AdvTree1.ImageList = Me.ImageList1
        Me.AdvTree1.NodesConnector = Me.NodeConnector1
        Me.AdvTree1.HideSelection = False
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.Location = New System.Drawing.Point(390, 3)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(520, 290)
        Me.ExpandablePanel1.TitleText = "安排选项"
        Me.ExpandablePanel1.Controls.Add(Me.ReflectionImage1)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX3)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX5)
        Me.ExpandablePanel1.Controls.Add(Me.hkbs)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX6)
        Me.ExpandablePanel1.Controls.Add(Me.skbs)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX4)
        Me.ExpandablePanel1.Controls.Add(Me.ChkPrice)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX7)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX12)
        Me.ExpandablePanel1.Controls.Add(Me.ldje)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBoxX1)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBoxX2)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBoxX3)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBoxX4)
        Me.ExpandablePanel1.Controls.Add(Me.Line1)
        Me.ExpandablePanel1.Controls.Add(Me.GroupPanel4)
        Me.ExpandablePanel1.Controls.Add(Me.Line2)
        Me.ExpandablePanel1.Controls.Add(Me.ButtonX2)
        Me.ExpandablePanel1.Controls.Add(Me.ButtonX3)
        '
        'ReflectionImage1
        '
        Me.ReflectionImage1.Location = New System.Drawing.Point(470, 3)
        Me.ReflectionImage1.Name = "ReflectionImage1"
        Me.ReflectionImage1.Size = New System.Drawing.Size(40, 24)
        Me.ReflectionImage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReflectionImage1.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(10, 28)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(500, 23)
        Me.LabelX3.Text = "请在左边选择卡片"
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(10, 56)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(75, 23)
        Me.LabelX5.Text = "还款笔数："
        '
        'hkbs
        '
        Me.hkbs.Location = New System.Drawing.Point(85, 56)
        Me.hkbs.Name = "hkbs"
        Me.hkbs.Size = New System.Drawing.Size(50, 23)
        Me.hkbs.Text = "3"
        '
        'LabelX6
        '
        Me.LabelX6.Location = New System.Drawing.Point(145, 56)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(75, 23)
        Me.LabelX6.Text = "刷卡笔数："
        '
        'skbs
        '
        Me.skbs.Location = New System.Drawing.Point(220, 56)
        Me.skbs.Name = "skbs"
        Me.skbs.Size = New System.Drawing.Size(50, 23)
        Me.skbs.Text = "6"
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(280, 56)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(75, 23)
        Me.LabelX4.Text = "先行还款："
        '
        'ChkPrice
        '
        Me.ChkPrice.Location = New System.Drawing.Point(355, 56)
        Me.ChkPrice.Name = "ChkPrice"
        Me.ChkPrice.Size = New System.Drawing.Size(70, 23)
        Me.ChkPrice.Text = "0"
        '
        'LabelX7
        '
        Me.LabelX7.Location = New System.Drawing.Point(428, 56)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(30, 23)
        Me.LabelX7.Text = "元"
        '
        'LabelX12
        '
        Me.LabelX12.Location = New System.Drawing.Point(10, 84)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(75, 23)
        Me.LabelX12.Text = "保留金额："
        Me.LabelX12.Visible = False
        '
        'ldje
        '
        Me.ldje.Location = New System.Drawing.Point(85, 84)
        Me.ldje.Name = "ldje"
        Me.ldje.Size = New System.Drawing.Size(70, 23)
        Me.ldje.Text = "0"
        Me.ldje.Visible = False
        '
        'CheckBoxX1
        '
        Me.CheckBoxX1.Location = New System.Drawing.Point(10, 84)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(170, 23)
        Me.CheckBoxX1.Text = "周五、周六不还款"
        '
        'CheckBoxX2
        '
        Me.CheckBoxX2.Location = New System.Drawing.Point(190, 84)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(130, 23)
        Me.CheckBoxX2.Text = "今天不还款"
        '
        'CheckBoxX3
        '
        Me.CheckBoxX3.Location = New System.Drawing.Point(330, 84)
        Me.CheckBoxX3.Name = "CheckBoxX3"
        Me.CheckBoxX3.Size = New System.Drawing.Size(80, 23)
        Me.CheckBoxX3.Text = ""
        Me.CheckBoxX3.Visible = False
        '
        'CheckBoxX4
        '
        Me.CheckBoxX4.Location = New System.Drawing.Point(420, 84)
        Me.CheckBoxX4.Name = "CheckBoxX4"
        Me.CheckBoxX4.Size = New System.Drawing.Size(80, 23)
        Me.CheckBoxX4.Text = ""
        Me.CheckBoxX4.Visible = False
        '
        'Line1
        '
        Me.Line1.Location = New System.Drawing.Point(10, 110)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(500, 5)
        '
        'GroupPanel4
        '
        Me.GroupPanel4.Location = New System.Drawing.Point(10, 118)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(500, 120)
        Me.GroupPanel4.Text = "机器分配比（%，合计须等于 100）"
        Me.GroupPanel4.Controls.Add(Me.LabelX8)
        Me.GroupPanel4.Controls.Add(Me.msTxt)
        Me.GroupPanel4.Controls.Add(Me.LabelX9)
        Me.GroupPanel4.Controls.Add(Me.ybtxt)
        Me.GroupPanel4.Controls.Add(Me.LabelX10)
        Me.GroupPanel4.Controls.Add(Me.cyTxt)
        Me.GroupPanel4.Controls.Add(Me.LabelX11)
        Me.GroupPanel4.Controls.Add(Me.fdtxt)
        Me.GroupPanel4.Controls.Add(Me.LabelX13)
        Me.GroupPanel4.Controls.Add(Me.fctxt)
        Me.GroupPanel4.Controls.Add(Me.LabelX14)
        Me.GroupPanel4.Controls.Add(Me.LabelX15)
        Me.GroupPanel4.Controls.Add(Me.LabelX16)
        Me.GroupPanel4.Controls.Add(Me.LabelX17)
        Me.GroupPanel4.Controls.Add(Me.LabelX18)
        Me.GroupPanel4.Controls.Add(Me.LabelX19)
        Me.GroupPanel4.Controls.Add(Me.LabelX20)
        Me.GroupPanel4.Controls.Add(Me.LabelX21)
        Me.GroupPanel4.Controls.Add(Me.LabelX22)
        Me.GroupPanel4.Controls.Add(Me.LabelX23)
        '
        'LabelX8
        '
        Me.LabelX8.Location = New System.Drawing.Point(10, 25)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(30, 23)
        Me.LabelX8.Text = "ms："
        '
        'msTxt
        '
        Me.msTxt.Location = New System.Drawing.Point(40, 25)
        Me.msTxt.Name = "msTxt"
        Me.msTxt.Size = New System.Drawing.Size(45, 23)
        Me.msTxt.Text = "0"
        '
        'LabelX14
        '
        Me.LabelX14.Location = New System.Drawing.Point(87, 25)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(15, 23)
        Me.LabelX14.Text = "%"
        '
        'LabelX9
        '
        Me.LabelX9.Location = New System.Drawing.Point(107, 25)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(30, 23)
        Me.LabelX9.Text = "yb："
        '
        'ybtxt
        '
        Me.ybtxt.Location = New System.Drawing.Point(137, 25)
        Me.ybtxt.Name = "ybtxt"
        Me.ybtxt.Size = New System.Drawing.Size(45, 23)
        Me.ybtxt.Text = "0"
        '
        'LabelX15
        '
        Me.LabelX15.Location = New System.Drawing.Point(184, 25)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(15, 23)
        Me.LabelX15.Text = "%"
        '
        'LabelX10
        '
        Me.LabelX10.Location = New System.Drawing.Point(204, 25)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(30, 23)
        Me.LabelX10.Text = "cy："
        '
        'cyTxt
        '
        Me.cyTxt.Location = New System.Drawing.Point(234, 25)
        Me.cyTxt.Name = "cyTxt"
        Me.cyTxt.Size = New System.Drawing.Size(45, 23)
        Me.cyTxt.Text = "0"
        '
        'LabelX16
        '
        Me.LabelX16.Location = New System.Drawing.Point(281, 25)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(15, 23)
        Me.LabelX16.Text = "%"
        '
        'LabelX11
        '
        Me.LabelX11.Location = New System.Drawing.Point(301, 25)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(30, 23)
        Me.LabelX11.Text = "fd："
        '
        'fdtxt
        '
        Me.fdtxt.Location = New System.Drawing.Point(331, 25)
        Me.fdtxt.Name = "fdtxt"
        Me.fdtxt.Size = New System.Drawing.Size(45, 23)
        Me.fdtxt.Text = "0"
        '
        'LabelX17
        '
        Me.LabelX17.Location = New System.Drawing.Point(378, 25)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(15, 23)
        Me.LabelX17.Text = "%"
        '
        'LabelX13
        '
        Me.LabelX13.Location = New System.Drawing.Point(398, 25)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(30, 23)
        Me.LabelX13.Text = "fc："
        '
        'fctxt
        '
        Me.fctxt.Location = New System.Drawing.Point(428, 25)
        Me.fctxt.Name = "fctxt"
        Me.fctxt.Size = New System.Drawing.Size(45, 23)
        Me.fctxt.Text = "0"
        '
        'LabelX18
        '
        Me.LabelX18.Location = New System.Drawing.Point(475, 25)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(15, 23)
        Me.LabelX18.Text = "%"
        '
        'LabelX19
        '
        Me.LabelX19.Location = New System.Drawing.Point(10, 55)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(92, 23)
        Me.LabelX19.Text = ""
        '
        'LabelX20
        '
        Me.LabelX20.Location = New System.Drawing.Point(107, 55)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(92, 23)
        Me.LabelX20.Text = ""
        '
        'LabelX21
        '
        Me.LabelX21.Location = New System.Drawing.Point(204, 55)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(92, 23)
        Me.LabelX21.Text = ""
        '
        'LabelX22
        '
        Me.LabelX22.Location = New System.Drawing.Point(301, 55)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(92, 23)
        Me.LabelX22.Text = ""
        '
        'LabelX23
        '
        Me.LabelX23.Location = New System.Drawing.Point(398, 55)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(92, 23)
        Me.LabelX23.Text = ""
        '
        'Line2
        '
        Me.Line2.Location = New System.Drawing.Point(10, 244)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(500, 5)
        '
        'ButtonX2
        '
        Me.ButtonX2.Location = New System.Drawing.Point(290, 252)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(105, 32)
        Me.ButtonX2.Text = "开始安排"
        '
        'ButtonX3
        '
        Me.ButtonX3.Location = New System.Drawing.Point(400, 252)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(105, 32)
        Me.ButtonX3.Text = "清空安排"
        '
        'ExpandablePanel2
        '
        Me.ExpandablePanel2.Location = New System.Drawing.Point(915, 3)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(280, 290)
        Me.ExpandablePanel2.TitleText = "模板"
        Me.ExpandablePanel2.Controls.Add(Me.LabelX24)
        Me.ExpandablePanel2.Controls.Add(Me.TemplateList)
        Me.ExpandablePanel2.Controls.Add(Me.ButtonX4)
        Me.ExpandablePanel2.Controls.Add(Me.LabelX28)
        Me.ExpandablePanel2.Controls.Add(Me.ProgressBarX1)
        '
        'LabelX24
        '
        Me.LabelX24.Location = New System.Drawing.Point(10, 30)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(260, 23)
        Me.LabelX24.Text = "输入名称后保存当前选项："
        '
        'TemplateList
        '
        Me.TemplateList.Location = New System.Drawing.Point(10, 58)
        Me.TemplateList.Name = "TemplateList"
        Me.TemplateList.Size = New System.Drawing.Size(260, 23)
        '
        'ButtonX4
        '
        Me.ButtonX4.Location = New System.Drawing.Point(170, 88)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(100, 30)
        Me.ButtonX4.Text = "保存为模板"
        '
        'LabelX28
        '
        Me.LabelX28.Location = New System.Drawing.Point(10, 125)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(260, 60)
        Me.LabelX28.Text = "选择模板即使用其选项"
        '
        'ProgressBarX1
        '
        Me.ProgressBarX1.Location = New System.Drawing.Point(10, 190)
        Me.ProgressBarX1.Name = "ProgressBarX1"
        Me.ProgressBarX1.Size = New System.Drawing.Size(260, 20)
        Me.ProgressBarX1.Visible = False
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Location = New System.Drawing.Point(390, 298)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(805, 417)
        Me.GroupPanel1.Text = "还款安排"
        Me.GroupPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel1.Controls.Add(Me.jyhkbs)
        Me.GroupPanel1.Controls.Add(Me.AdvTree2)
        '
        'jyhkbs
        '
        Me.jyhkbs.Location = New System.Drawing.Point(5, 20)
        Me.jyhkbs.Name = "jyhkbs"
        Me.jyhkbs.Size = New System.Drawing.Size(795, 23)
        Me.jyhkbs.Text = ""
        '
        'AdvTree2
        '
        Me.AdvTree2.Location = New System.Drawing.Point(5, 46)
        Me.AdvTree2.Name = "AdvTree2"
        Me.AdvTree2.Size = New System.Drawing.Size(795, 365)
        Me.AdvTree2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AdvTree2.NodesConnector = Me.NodeConnector2
        '
        'ElementStyle1
        '
        Me.ElementStyle1.Name = "ElementStyle1"
        '
        'Cardyap
        '
        Me.Cardyap.Name = "Cardyap"
        '
        'CardWap
        '
        Me.CardWap.Name = "CardWap"
        '
        'ElementStyle2
        '
        Me.ElementStyle2.Name = "ElementStyle2"
        '
        'ElementStyle3
        '
        Me.ElementStyle3.Name = "ElementStyle3"
        '
        'AllowAp
        '
        Me.AllowAp.Name = "AllowAp"
        '
        'gq
        '
        Me.gq.Name = "gq"
        '
        'red
        '
        Me.red.Name = "red"
        '
        'NoAp
        '
        Me.NoAp.Name = "NoAp"
        '
        'NoTradStyle
        '
        Me.NoTradStyle.Name = "NoTradStyle"
        '
        'YesTradStyle
        '
        Me.YesTradStyle.Name = "YesTradStyle"
        '
        'ElementStyle4
        '
        Me.ElementStyle4.Name = "ElementStyle4"
        '
        'NodeConnector1
        '
        '
        'NodeConnector2
        '
        '
        'ImageList1
        '
        '
        'ContextMenuBar3
        '
        Me.ContextMenuBar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1})
        Me.ContextMenuBar3.Name = "ContextMenuBar3"
        Me.ButtonItem1.AutoExpandOnClick = True
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem5, Me.ButtonItem6})
        Me.ButtonItem1.Text = "菜单"
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "安排此卡"
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "刷新卡片"
        Me.ContextMenuBar3.SetContextMenuEx(Me.AdvTree1, Me.ButtonItem1)
        '
        'ContextMenuBar2
        '
        Me.ContextMenuBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem3})
        Me.ContextMenuBar2.Name = "ContextMenuBar2"
        Me.ButtonItem3.AutoExpandOnClick = True
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem4, Me.ButtonItem12})
        Me.ButtonItem3.Text = "菜单"
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "展开全部"
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.Text = "收起全部"
        Me.ContextMenuBar2.SetContextMenuEx(Me.AdvTree2, Me.ButtonItem3)
        '
        'ContextMenuBar1
        '
        Me.ContextMenuBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2})
        Me.ContextMenuBar1.Name = "ContextMenuBar1"
        Me.ButtonItem2.AutoExpandOnClick = True
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem7, Me.ButtonItem8})
        Me.ButtonItem2.Text = "菜单"
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.Text = "删除模板"
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "刷新模板"
        Me.ContextMenuBar1.SetContextMenuEx(Me.TemplateList, Me.ButtonItem2)
        '
        'TradAP1
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.GroupPanel3)
        Me.Controls.Add(Me.AdvTree1)
        Me.Controls.Add(Me.ExpandablePanel1)
        Me.Controls.Add(Me.ExpandablePanel2)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.ContextMenuBar3)
        Me.Controls.Add(Me.ContextMenuBar2)
        Me.Controls.Add(Me.ContextMenuBar1)
        Me.Name = "TradAP1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "单卡还款安排"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents Cardyap As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents CardWap As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ElementStyle2 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ElementStyle3 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Private WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents AdvTree2 As DevComponents.AdvTree.AdvTree
    Private WithEvents ContextMenuBar2 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents NodeConnector2 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents AllowAp As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents gq As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents red As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents NoAp As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents NoTradStyle As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents YesTradStyle As DevComponents.DotNetBar.ElementStyle
    Private WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Private WithEvents AdvTree1 As DevComponents.AdvTree.AdvTree
    Private WithEvents ContextMenuBar3 As DevComponents.DotNetBar.ContextMenuBar
    Private WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Private WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Private WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents SalesBox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Private WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Private WithEvents MonthCombox As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ElementStyle4 As DevComponents.DotNetBar.ElementStyle
    Private WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents ChkPrice As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Private WithEvents skbs As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents hkbs As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Line2 As DevComponents.DotNetBar.Controls.Line
    Private WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Line1 As DevComponents.DotNetBar.Controls.Line
    Private WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Private WithEvents ldje As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Private WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Private WithEvents fctxt As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Private WithEvents fdtxt As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Private WithEvents cyTxt As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Private WithEvents ybtxt As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Private WithEvents msTxt As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Private WithEvents jyhkbs As DevComponents.DotNetBar.LabelX
    Friend WithEvents ProgressBarX1 As DevComponents.DotNetBar.Controls.ProgressBarX
    Private WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Private WithEvents CheckBoxX3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Private WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents TemplateList As DevComponents.DotNetBar.Controls.ComboBoxEx
    Private WithEvents ExpandablePanel2 As DevComponents.DotNetBar.ExpandablePanel
    Private WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Private WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Private WithEvents CheckBoxX4 As DevComponents.DotNetBar.Controls.CheckBoxX
    Private WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ReflectionImage1 As DevComponents.DotNetBar.Controls.ReflectionImage
    Private WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
End Class
