Partial Class TradingAP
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
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.chkCard = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.首笔试卡 = New DevComponents.Editors.ComboItem()
        Me.不试卡 = New DevComponents.Editors.ComboItem()
        Me.每天试卡 = New DevComponents.Editors.ComboItem()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.ChkPrice1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.ChkPrice2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.hkzsws = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.Dayskbs = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.xybx = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.SwitchButton1 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.Dayhkbs = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.mthkbfb = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ComboItem15 = New DevComponents.Editors.ComboItem()
        Me.ComboItem16 = New DevComponents.Editors.ComboItem()
        Me.ComboItem17 = New DevComponents.Editors.ComboItem()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.mtdbhkbfb = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem18 = New DevComponents.Editors.ComboItem()
        Me.ComboItem19 = New DevComponents.Editors.ComboItem()
        Me.ComboItem20 = New DevComponents.Editors.ComboItem()
        Me.ComboItem21 = New DevComponents.Editors.ComboItem()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.dbskbfb = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem22 = New DevComponents.Editors.ComboItem()
        Me.ComboItem23 = New DevComponents.Editors.ComboItem()
        Me.ComboItem24 = New DevComponents.Editors.ComboItem()
        Me.ComboItem25 = New DevComponents.Editors.ComboItem()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.ydy1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.ydy2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.msTxt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.ybtxt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.cyTxt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.fdtxt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.fctxt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.PosComboxList = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.IntegerInput1 = New DevComponents.Editors.IntegerInput()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.AdvTree2 = New DevComponents.AdvTree.AdvTree()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.TempLateList = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.ProgressBarX1 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.NoTradStyle = New DevComponents.DotNetBar.ElementStyle()
        Me.YesTradStyle = New DevComponents.DotNetBar.ElementStyle()
        Me.NoAp = New DevComponents.DotNetBar.ElementStyle()
        Me.red = New DevComponents.DotNetBar.ElementStyle()
        Me.gq = New DevComponents.DotNetBar.ElementStyle()
        Me.AllowAp = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle1 = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle2 = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle3 = New DevComponents.DotNetBar.ElementStyle()
        Me.CardWap = New DevComponents.DotNetBar.ElementStyle()
        Me.Cardyap = New DevComponents.DotNetBar.ElementStyle()
        Me.NodeConnector1 = New DevComponents.AdvTree.NodeConnector()
        Me.NodeConnector2 = New DevComponents.AdvTree.NodeConnector()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenuBar1 = New DevComponents.DotNetBar.ContextMenuBar()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.ContextMenuBar2 = New DevComponents.DotNetBar.ContextMenuBar()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ContextMenuBar3 = New DevComponents.DotNetBar.ContextMenuBar()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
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
        Me.AdvTree1.ImageList = Me.ImageList1
        Me.AdvTree1.NodesConnector = Me.NodeConnector1
        Me.AdvTree1.PathSeparator = ";"
        Me.AdvTree1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'PanelEx1
        '
        Me.PanelEx1.Location = New System.Drawing.Point(390, 3)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(805, 712)
        Me.PanelEx1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEx1.Controls.Add(Me.GroupPanel1)
        Me.PanelEx1.Controls.Add(Me.GroupPanel4)
        Me.PanelEx1.Controls.Add(Me.GroupPanel2)
        Me.PanelEx1.Controls.Add(Me.LabelX3)
        Me.PanelEx1.Controls.Add(Me.AdvTree2)
        Me.PanelEx1.Controls.Add(Me.ButtonX2)
        Me.PanelEx1.Controls.Add(Me.ButtonX7)
        Me.PanelEx1.Controls.Add(Me.ButtonX4)
        Me.PanelEx1.Controls.Add(Me.ButtonX5)
        Me.PanelEx1.Controls.Add(Me.TempLateList)
        Me.PanelEx1.Controls.Add(Me.ButtonX6)
        Me.PanelEx1.Controls.Add(Me.Line1)
        Me.PanelEx1.Controls.Add(Me.PanelEx2)
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(520, 205)
        Me.GroupPanel1.Text = "安排选项"
        Me.GroupPanel1.Controls.Add(Me.LabelX5)
        Me.GroupPanel1.Controls.Add(Me.chkCard)
        Me.GroupPanel1.Controls.Add(Me.LabelX4)
        Me.GroupPanel1.Controls.Add(Me.ChkPrice1)
        Me.GroupPanel1.Controls.Add(Me.LabelX12)
        Me.GroupPanel1.Controls.Add(Me.ChkPrice2)
        Me.GroupPanel1.Controls.Add(Me.LabelX10)
        Me.GroupPanel1.Controls.Add(Me.hkzsws)
        Me.GroupPanel1.Controls.Add(Me.LabelX7)
        Me.GroupPanel1.Controls.Add(Me.Dayhkbs)
        Me.GroupPanel1.Controls.Add(Me.LabelX16)
        Me.GroupPanel1.Controls.Add(Me.Dayskbs)
        Me.GroupPanel1.Controls.Add(Me.LabelX17)
        Me.GroupPanel1.Controls.Add(Me.mthkbfb)
        Me.GroupPanel1.Controls.Add(Me.LabelX18)
        Me.GroupPanel1.Controls.Add(Me.mtdbhkbfb)
        Me.GroupPanel1.Controls.Add(Me.LabelX20)
        Me.GroupPanel1.Controls.Add(Me.dbskbfb)
        Me.GroupPanel1.Controls.Add(Me.LabelX21)
        Me.GroupPanel1.Controls.Add(Me.ydy1)
        Me.GroupPanel1.Controls.Add(Me.LabelX22)
        Me.GroupPanel1.Controls.Add(Me.ydy2)
        Me.GroupPanel1.Controls.Add(Me.LabelX26)
        Me.GroupPanel1.Controls.Add(Me.xybx)
        Me.GroupPanel1.Controls.Add(Me.LabelX27)
        Me.GroupPanel1.Controls.Add(Me.LabelX29)
        Me.GroupPanel1.Controls.Add(Me.SwitchButton1)
        Me.GroupPanel1.Controls.Add(Me.LabelX30)
        Me.GroupPanel1.Controls.Add(Me.TextBoxX1)
        Me.GroupPanel1.Controls.Add(Me.LabelX31)
        Me.GroupPanel1.Controls.Add(Me.LabelX32)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxX1)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxX2)
        Me.GroupPanel1.Controls.Add(Me.LabelX6)
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(10, 22)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(75, 23)
        Me.LabelX5.Text = "试卡方式："
        '
        'chkCard
        '
        Me.chkCard.Location = New System.Drawing.Point(85, 22)
        Me.chkCard.Name = "chkCard"
        Me.chkCard.Size = New System.Drawing.Size(95, 23)
        Me.chkCard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.chkCard.Items.AddRange(New Object() {Me.首笔试卡, Me.不试卡, Me.每天试卡})
        '
        '首笔试卡
        '
        Me.首笔试卡.Text = "首笔试卡"
        '
        '不试卡
        '
        Me.不试卡.Text = "不试卡"
        '
        '每天试卡
        '
        Me.每天试卡.Text = "每天试卡"
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(190, 22)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(75, 23)
        Me.LabelX4.Text = "试卡金额："
        '
        'ChkPrice1
        '
        Me.ChkPrice1.Location = New System.Drawing.Point(265, 22)
        Me.ChkPrice1.Name = "ChkPrice1"
        Me.ChkPrice1.Size = New System.Drawing.Size(50, 23)
        Me.ChkPrice1.Text = "100"
        '
        'LabelX12
        '
        Me.LabelX12.Location = New System.Drawing.Point(318, 22)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(20, 23)
        Me.LabelX12.Text = "至"
        '
        'ChkPrice2
        '
        Me.ChkPrice2.Location = New System.Drawing.Point(340, 22)
        Me.ChkPrice2.Name = "ChkPrice2"
        Me.ChkPrice2.Size = New System.Drawing.Size(50, 23)
        Me.ChkPrice2.Text = "200"
        '
        'LabelX10
        '
        Me.LabelX10.Location = New System.Drawing.Point(10, 50)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(75, 23)
        Me.LabelX10.Text = "还款笔数："
        '
        'hkzsws
        '
        Me.hkzsws.Location = New System.Drawing.Point(85, 50)
        Me.hkzsws.Name = "hkzsws"
        Me.hkzsws.Size = New System.Drawing.Size(95, 23)
        Me.hkzsws.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.hkzsws.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5})
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "2"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "3"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "4"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "5"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "6"
        '
        'LabelX16
        '
        Me.LabelX16.Location = New System.Drawing.Point(190, 50)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(110, 23)
        Me.LabelX16.Text = "每笔还款刷卡数："
        '
        'Dayskbs
        '
        Me.Dayskbs.Location = New System.Drawing.Point(300, 50)
        Me.Dayskbs.Name = "Dayskbs"
        Me.Dayskbs.Size = New System.Drawing.Size(60, 23)
        Me.Dayskbs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Dayskbs.Items.AddRange(New Object() {Me.ComboItem8, Me.ComboItem11, Me.ComboItem12, Me.ComboItem13, Me.ComboItem14})
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "1"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "2"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "3"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "4"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "5"
        '
        'LabelX32
        '
        Me.LabelX32.Location = New System.Drawing.Point(370, 50)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(140, 23)
        Me.LabelX32.Text = ""
        '
        'LabelX26
        '
        Me.LabelX26.Location = New System.Drawing.Point(10, 78)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(75, 23)
        Me.LabelX26.Text = "余额小于："
        '
        'xybx
        '
        Me.xybx.Location = New System.Drawing.Point(85, 78)
        Me.xybx.Name = "xybx"
        Me.xybx.Size = New System.Drawing.Size(60, 23)
        Me.xybx.Text = "1000"
        '
        'LabelX27
        '
        Me.LabelX27.Location = New System.Drawing.Point(148, 78)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(150, 23)
        Me.LabelX27.Text = "元的卡片不安排"
        '
        'LabelX29
        '
        Me.LabelX29.Location = New System.Drawing.Point(10, 106)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(75, 23)
        Me.LabelX29.Text = "提前还款："
        '
        'SwitchButton1
        '
        Me.SwitchButton1.Location = New System.Drawing.Point(85, 106)
        Me.SwitchButton1.Name = "SwitchButton1"
        Me.SwitchButton1.Size = New System.Drawing.Size(60, 23)
        '
        'LabelX30
        '
        Me.LabelX30.Location = New System.Drawing.Point(150, 106)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(75, 23)
        Me.LabelX30.Text = "还款金额："
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Location = New System.Drawing.Point(225, 106)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(70, 23)
        Me.TextBoxX1.Text = "0"
        '
        'LabelX31
        '
        Me.LabelX31.Location = New System.Drawing.Point(298, 106)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(20, 23)
        Me.LabelX31.Text = "元"
        '
        'CheckBoxX1
        '
        Me.CheckBoxX1.Location = New System.Drawing.Point(10, 137)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(170, 23)
        Me.CheckBoxX1.Text = "周五、周六不还款"
        '
        'CheckBoxX2
        '
        Me.CheckBoxX2.Location = New System.Drawing.Point(190, 137)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(150, 23)
        Me.CheckBoxX2.Text = "今天不还款"
        '
        'LabelX6
        '
        Me.LabelX6.Location = New System.Drawing.Point(400, 137)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(110, 23)
        Me.LabelX6.Text = "金额单位：元"
        '
        'LabelX7
        '
        Me.LabelX7.Location = New System.Drawing.Point(10, 165)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(10, 10)
        Me.LabelX7.Text = ""
        Me.LabelX7.Visible = False
        '
        'Dayhkbs
        '
        Me.Dayhkbs.Location = New System.Drawing.Point(20, 165)
        Me.Dayhkbs.Name = "Dayhkbs"
        Me.Dayhkbs.Size = New System.Drawing.Size(10, 10)
        Me.Dayhkbs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Dayhkbs.Visible = False
        Me.Dayhkbs.Items.AddRange(New Object() {Me.ComboItem7, Me.ComboItem9, Me.ComboItem10})
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "1"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "2"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "3"
        '
        'LabelX17
        '
        Me.LabelX17.Location = New System.Drawing.Point(30, 165)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(10, 10)
        Me.LabelX17.Text = ""
        Me.LabelX17.Visible = False
        '
        'mthkbfb
        '
        Me.mthkbfb.Location = New System.Drawing.Point(40, 165)
        Me.mthkbfb.Name = "mthkbfb"
        Me.mthkbfb.Size = New System.Drawing.Size(10, 10)
        Me.mthkbfb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mthkbfb.Visible = False
        Me.mthkbfb.Items.AddRange(New Object() {Me.ComboItem6, Me.ComboItem15, Me.ComboItem16, Me.ComboItem17})
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "70%"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "80%"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "90%"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "100%"
        '
        'LabelX18
        '
        Me.LabelX18.Location = New System.Drawing.Point(50, 165)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(10, 10)
        Me.LabelX18.Text = ""
        Me.LabelX18.Visible = False
        '
        'mtdbhkbfb
        '
        Me.mtdbhkbfb.Location = New System.Drawing.Point(60, 165)
        Me.mtdbhkbfb.Name = "mtdbhkbfb"
        Me.mtdbhkbfb.Size = New System.Drawing.Size(10, 10)
        Me.mtdbhkbfb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mtdbhkbfb.Visible = False
        Me.mtdbhkbfb.Items.AddRange(New Object() {Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21})
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "70%"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "80%"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "90%"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "100%"
        '
        'LabelX20
        '
        Me.LabelX20.Location = New System.Drawing.Point(70, 165)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(10, 10)
        Me.LabelX20.Text = ""
        Me.LabelX20.Visible = False
        '
        'dbskbfb
        '
        Me.dbskbfb.Location = New System.Drawing.Point(80, 165)
        Me.dbskbfb.Name = "dbskbfb"
        Me.dbskbfb.Size = New System.Drawing.Size(10, 10)
        Me.dbskbfb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dbskbfb.Visible = False
        Me.dbskbfb.Items.AddRange(New Object() {Me.ComboItem22, Me.ComboItem23, Me.ComboItem24, Me.ComboItem25})
        '
        'ComboItem22
        '
        Me.ComboItem22.Text = "95%"
        '
        'ComboItem23
        '
        Me.ComboItem23.Text = "97%"
        '
        'ComboItem24
        '
        Me.ComboItem24.Text = "98%"
        '
        'ComboItem25
        '
        Me.ComboItem25.Text = "99%"
        '
        'LabelX21
        '
        Me.LabelX21.Location = New System.Drawing.Point(90, 165)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(10, 10)
        Me.LabelX21.Text = ""
        Me.LabelX21.Visible = False
        '
        'ydy1
        '
        Me.ydy1.Location = New System.Drawing.Point(100, 165)
        Me.ydy1.Name = "ydy1"
        Me.ydy1.Size = New System.Drawing.Size(10, 10)
        Me.ydy1.Text = ""
        Me.ydy1.Visible = False
        '
        'LabelX22
        '
        Me.LabelX22.Location = New System.Drawing.Point(110, 165)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(10, 10)
        Me.LabelX22.Text = ""
        Me.LabelX22.Visible = False
        '
        'ydy2
        '
        Me.ydy2.Location = New System.Drawing.Point(120, 165)
        Me.ydy2.Name = "ydy2"
        Me.ydy2.Size = New System.Drawing.Size(10, 10)
        Me.ydy2.Text = ""
        Me.ydy2.Visible = False
        '
        'GroupPanel4
        '
        Me.GroupPanel4.Location = New System.Drawing.Point(530, 3)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(270, 205)
        Me.GroupPanel4.Text = "机器分配比（%）"
        Me.GroupPanel4.Controls.Add(Me.LabelX8)
        Me.GroupPanel4.Controls.Add(Me.msTxt)
        Me.GroupPanel4.Controls.Add(Me.LabelX9)
        Me.GroupPanel4.Controls.Add(Me.ybtxt)
        Me.GroupPanel4.Controls.Add(Me.LabelX11)
        Me.GroupPanel4.Controls.Add(Me.cyTxt)
        Me.GroupPanel4.Controls.Add(Me.LabelX13)
        Me.GroupPanel4.Controls.Add(Me.fdtxt)
        Me.GroupPanel4.Controls.Add(Me.LabelX14)
        Me.GroupPanel4.Controls.Add(Me.fctxt)
        Me.GroupPanel4.Controls.Add(Me.LabelX15)
        Me.GroupPanel4.Controls.Add(Me.LabelX19)
        '
        'LabelX8
        '
        Me.LabelX8.Location = New System.Drawing.Point(15, 22)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(40, 23)
        Me.LabelX8.Text = "ms："
        '
        'msTxt
        '
        Me.msTxt.Location = New System.Drawing.Point(55, 22)
        Me.msTxt.Name = "msTxt"
        Me.msTxt.Size = New System.Drawing.Size(60, 23)
        Me.msTxt.Text = "40"
        '
        'LabelX9
        '
        Me.LabelX9.Location = New System.Drawing.Point(15, 50)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(40, 23)
        Me.LabelX9.Text = "yb："
        '
        'ybtxt
        '
        Me.ybtxt.Location = New System.Drawing.Point(55, 50)
        Me.ybtxt.Name = "ybtxt"
        Me.ybtxt.Size = New System.Drawing.Size(60, 23)
        Me.ybtxt.Text = "30"
        '
        'LabelX11
        '
        Me.LabelX11.Location = New System.Drawing.Point(15, 78)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(40, 23)
        Me.LabelX11.Text = "cy："
        '
        'cyTxt
        '
        Me.cyTxt.Location = New System.Drawing.Point(55, 78)
        Me.cyTxt.Name = "cyTxt"
        Me.cyTxt.Size = New System.Drawing.Size(60, 23)
        Me.cyTxt.Text = "10"
        '
        'LabelX13
        '
        Me.LabelX13.Location = New System.Drawing.Point(15, 106)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(40, 23)
        Me.LabelX13.Text = "fd："
        '
        'fdtxt
        '
        Me.fdtxt.Location = New System.Drawing.Point(55, 106)
        Me.fdtxt.Name = "fdtxt"
        Me.fdtxt.Size = New System.Drawing.Size(60, 23)
        Me.fdtxt.Text = "10"
        '
        'LabelX14
        '
        Me.LabelX14.Location = New System.Drawing.Point(15, 134)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(40, 23)
        Me.LabelX14.Text = "fc："
        '
        'fctxt
        '
        Me.fctxt.Location = New System.Drawing.Point(55, 134)
        Me.fctxt.Name = "fctxt"
        Me.fctxt.Size = New System.Drawing.Size(60, 23)
        Me.fctxt.Text = "10"
        '
        'LabelX15
        '
        Me.LabelX15.Location = New System.Drawing.Point(125, 22)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(140, 23)
        Me.LabelX15.Text = "合计须等于 100"
        '
        'LabelX19
        '
        Me.LabelX19.Location = New System.Drawing.Point(125, 50)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(140, 60)
        Me.LabelX19.Text = "无此类机器的框不可用；点击本框内的空白处按机器平均分配"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Location = New System.Drawing.Point(3, 212)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(797, 60)
        Me.GroupPanel2.Text = "机器"
        Me.GroupPanel2.Controls.Add(Me.LabelX23)
        Me.GroupPanel2.Controls.Add(Me.PosComboxList)
        Me.GroupPanel2.Controls.Add(Me.PictureBox1)
        Me.GroupPanel2.Controls.Add(Me.LabelX24)
        Me.GroupPanel2.Controls.Add(Me.IntegerInput1)
        Me.GroupPanel2.Controls.Add(Me.LabelX25)
        Me.GroupPanel2.Controls.Add(Me.ButtonX3)
        '
        'LabelX23
        '
        Me.LabelX23.Location = New System.Drawing.Point(10, 22)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(45, 23)
        Me.LabelX23.Text = "机器："
        '
        'PosComboxList
        '
        Me.PosComboxList.Location = New System.Drawing.Point(55, 22)
        Me.PosComboxList.Name = "PosComboxList"
        Me.PosComboxList.Size = New System.Drawing.Size(200, 23)
        Me.PosComboxList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(260, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(23, 23)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        '
        'LabelX24
        '
        Me.LabelX24.Location = New System.Drawing.Point(300, 22)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(45, 23)
        Me.LabelX24.Text = "金额："
        '
        'IntegerInput1
        '
        Me.IntegerInput1.Location = New System.Drawing.Point(345, 22)
        Me.IntegerInput1.Name = "IntegerInput1"
        Me.IntegerInput1.Size = New System.Drawing.Size(100, 23)
        '
        'LabelX25
        '
        Me.LabelX25.Location = New System.Drawing.Point(450, 22)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(230, 23)
        Me.LabelX25.Text = "为选中的卡片刷卡"
        '
        'ButtonX3
        '
        Me.ButtonX3.Location = New System.Drawing.Point(690, 18)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(95, 27)
        Me.ButtonX3.Text = "刷 卡"
        '
        'Line1
        '
        Me.Line1.Location = New System.Drawing.Point(3, 276)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(797, 5)
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(3, 284)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(300, 23)
        Me.LabelX3.Text = "还款安排"
        '
        'AdvTree2
        '
        Me.AdvTree2.Location = New System.Drawing.Point(3, 310)
        Me.AdvTree2.Name = "AdvTree2"
        Me.AdvTree2.Size = New System.Drawing.Size(797, 350)
        Me.AdvTree2.NodesConnector = Me.NodeConnector2
        Me.AdvTree2.PathSeparator = ";"
        Me.AdvTree2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'ButtonX2
        '
        Me.ButtonX2.Location = New System.Drawing.Point(3, 668)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(110, 35)
        Me.ButtonX2.Text = "安排选中卡片"
        Me.ButtonX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'ButtonX7
        '
        Me.ButtonX7.Location = New System.Drawing.Point(118, 668)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(110, 35)
        Me.ButtonX7.Text = "安排全部卡片"
        Me.ButtonX7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'ButtonX4
        '
        Me.ButtonX4.Location = New System.Drawing.Point(233, 668)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(110, 35)
        Me.ButtonX4.Text = "复制安排"
        Me.ButtonX4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'ButtonX5
        '
        Me.ButtonX5.Location = New System.Drawing.Point(348, 668)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(110, 35)
        Me.ButtonX5.Text = "清除安排"
        Me.ButtonX5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'TempLateList
        '
        Me.TempLateList.Location = New System.Drawing.Point(470, 674)
        Me.TempLateList.Name = "TempLateList"
        Me.TempLateList.Size = New System.Drawing.Size(150, 23)
        Me.TempLateList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'ButtonX6
        '
        Me.ButtonX6.Location = New System.Drawing.Point(625, 668)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(110, 35)
        Me.ButtonX6.Text = "保存为模板"
        Me.ButtonX6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        'PanelEx2
        '
        Me.PanelEx2.Location = New System.Drawing.Point(150, 400)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(500, 110)
        Me.PanelEx2.Visible = False
        Me.PanelEx2.Controls.Add(Me.LabelX28)
        Me.PanelEx2.Controls.Add(Me.ProgressBarX1)
        Me.PanelEx2.Controls.Add(Me.ButtonX8)
        '
        'LabelX28
        '
        Me.LabelX28.Location = New System.Drawing.Point(10, 10)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(480, 23)
        Me.LabelX28.Text = ""
        '
        'ProgressBarX1
        '
        Me.ProgressBarX1.Location = New System.Drawing.Point(10, 40)
        Me.ProgressBarX1.Name = "ProgressBarX1"
        Me.ProgressBarX1.Size = New System.Drawing.Size(480, 23)
        '
        'ButtonX8
        '
        Me.ButtonX8.Location = New System.Drawing.Point(400, 72)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(90, 28)
        Me.ButtonX8.Text = "关 闭"
        '
        'NoTradStyle
        '
        Me.NoTradStyle.Name = "NoTradStyle"
        '
        'YesTradStyle
        '
        Me.YesTradStyle.Name = "YesTradStyle"
        '
        'NoAp
        '
        Me.NoAp.Name = "NoAp"
        '
        'red
        '
        Me.red.Name = "red"
        '
        'gq
        '
        Me.gq.Name = "gq"
        '
        'AllowAp
        '
        Me.AllowAp.Name = "AllowAp"
        '
        'ElementStyle1
        '
        Me.ElementStyle1.Name = "ElementStyle1"
        '
        'ElementStyle2
        '
        Me.ElementStyle2.Name = "ElementStyle2"
        '
        'ElementStyle3
        '
        Me.ElementStyle3.Name = "ElementStyle3"
        '
        'CardWap
        '
        Me.CardWap.Name = "CardWap"
        '
        'Cardyap
        '
        Me.Cardyap.Name = "Cardyap"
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
        'ContextMenuBar1
        '
        Me.ContextMenuBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem6})
        Me.ContextMenuBar1.Name = "ContextMenuBar1"
        Me.ButtonItem6.AutoExpandOnClick = True
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem8, Me.ButtonItem10, Me.ButtonItem11, Me.ButtonItem9})
        Me.ButtonItem6.Text = "菜单"
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "安排此卡"
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Text = "交易管理"
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.Text = "刷新"
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Text = ""
        Me.ButtonItem9.Visible = False
        Me.ContextMenuBar1.SetContextMenuEx(Me.AdvTree1, Me.ButtonItem6)
        '
        'ContextMenuBar2
        '
        Me.ContextMenuBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem7})
        Me.ContextMenuBar2.Name = "ContextMenuBar2"
        Me.ButtonItem7.AutoExpandOnClick = True
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1, Me.ButtonItem2, Me.ButtonItem5})
        Me.ButtonItem7.Text = "菜单"
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "展开全部"
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "收起全部"
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "删除此项"
        Me.ContextMenuBar2.SetContextMenuEx(Me.AdvTree2, Me.ButtonItem7)
        '
        'ContextMenuBar3
        '
        Me.ContextMenuBar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem3})
        Me.ContextMenuBar3.Name = "ContextMenuBar3"
        Me.ButtonItem3.AutoExpandOnClick = True
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem4, Me.ButtonItem12})
        Me.ButtonItem3.Text = "菜单"
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "使用模板"
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.Text = "删除模板"
        Me.ContextMenuBar3.SetContextMenuEx(Me.TempLateList, Me.ButtonItem3)
        '
        'TradingAP
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.GroupPanel3)
        Me.Controls.Add(Me.AdvTree1)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.ContextMenuBar1)
        Me.Controls.Add(Me.ContextMenuBar2)
        Me.Controls.Add(Me.ContextMenuBar3)
        Me.Name = "TradingAP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "当月还款安排"
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents 首笔试卡 As DevComponents.Editors.ComboItem
    Friend WithEvents 不试卡 As DevComponents.Editors.ComboItem
    Private WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Private WithEvents chkCard As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents 每天试卡 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Private WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Private WithEvents hkzsws As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem10 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem9 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
    Private WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Private WithEvents Dayhkbs As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem8 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem14 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem13 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem12 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem11 As DevComponents.Editors.ComboItem
    Private WithEvents Dayskbs As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents NoTradStyle As DevComponents.DotNetBar.ElementStyle
    Private WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Private WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Private WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Private WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Private WithEvents fctxt As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Private WithEvents fdtxt As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Private WithEvents cyTxt As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Private WithEvents ybtxt As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Private WithEvents msTxt As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Private WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents YesTradStyle As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents NoAp As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents red As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents gq As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents AllowAp As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents NodeConnector2 As DevComponents.AdvTree.NodeConnector
    Private WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ContextMenuBar2 As DevComponents.DotNetBar.ContextMenuBar
    Private WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Private WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Private WithEvents AdvTree1 As DevComponents.AdvTree.AdvTree
    Private WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ProgressBarX1 As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Private WithEvents ContextMenuBar3 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle3 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ElementStyle2 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents CardWap As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents Cardyap As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Private WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Private WithEvents PosComboxList As DevComponents.DotNetBar.Controls.ComboBoxEx
    Private WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Private WithEvents IntegerInput1 As DevComponents.Editors.IntegerInput
    Private WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Line1 As DevComponents.DotNetBar.Controls.Line
End Class
