Partial Class CardTradManage
    Inherits DevComponents.DotNetBar.OfficeForm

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
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.DateTimeInput2 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.zdrq = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.hkrq = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.syts = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.skcb = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.whje = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.wsje = New DevComponents.DotNetBar.LabelX()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.hkProBar = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.skProBar = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.SwitchButton1 = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.TradMoney = New DevComponents.Editors.IntegerInput()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.PosList = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.DateTimeInput1 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.TradMark = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.AdvTree2 = New DevComponents.AdvTree.AdvTree()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.类型 = New System.Windows.Forms.ColumnHeader()
        Me.还款 = New System.Windows.Forms.ColumnHeader()
        Me.刷卡 = New System.Windows.Forms.ColumnHeader()
        Me.商户名称 = New System.Windows.Forms.ColumnHeader()
        Me.交易日期 = New System.Windows.Forms.ColumnHeader()
        Me.增加日期 = New System.Windows.Forms.ColumnHeader()
        Me.ListViewEx1 = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ListViewEx2 = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.jysyMoney = New DevComponents.Editors.DoubleInput()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.AllowAp = New DevComponents.DotNetBar.ElementStyle()
        Me.gq = New DevComponents.DotNetBar.ElementStyle()
        Me.red = New DevComponents.DotNetBar.ElementStyle()
        Me.NoAp = New DevComponents.DotNetBar.ElementStyle()
        Me.NoTradStyle = New DevComponents.DotNetBar.ElementStyle()
        Me.YesTradStyle = New DevComponents.DotNetBar.ElementStyle()
        Me.NodeConnector2 = New DevComponents.AdvTree.NodeConnector()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenuBar1 = New DevComponents.DotNetBar.ContextMenuBar()
        Me.TradMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.SuspendLayout()
        '
        'PanelEx1
        '
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(1000, 40)
        Me.PanelEx1.Controls.Add(Me.LabelX19)
        Me.PanelEx1.Controls.Add(Me.DateTimeInput2)
        Me.PanelEx1.Controls.Add(Me.ButtonX2)
        Me.PanelEx1.Controls.Add(Me.ButtonX3)
        Me.PanelEx1.Controls.Add(Me.ButtonX4)
        Me.PanelEx1.Controls.Add(Me.ButtonX5)
        '
        'LabelX19
        '
        Me.LabelX19.Location = New System.Drawing.Point(10, 8)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(45, 23)
        Me.LabelX19.Text = "月份："
        '
        'DateTimeInput2
        '
        Me.DateTimeInput2.Location = New System.Drawing.Point(55, 8)
        Me.DateTimeInput2.Name = "DateTimeInput2"
        Me.DateTimeInput2.Size = New System.Drawing.Size(100, 23)
        Me.DateTimeInput2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeInput2.CustomFormat = "yyyy-MM"
        '
        'ButtonX2
        '
        Me.ButtonX2.Location = New System.Drawing.Point(160, 6)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(70, 27)
        Me.ButtonX2.Text = "查 询"
        '
        'ButtonX3
        '
        Me.ButtonX3.Location = New System.Drawing.Point(240, 6)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(70, 27)
        Me.ButtonX3.Text = "上一月"
        '
        'ButtonX4
        '
        Me.ButtonX4.Location = New System.Drawing.Point(315, 6)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(70, 27)
        Me.ButtonX4.Text = "下一月"
        '
        'ButtonX5
        '
        Me.ButtonX5.Location = New System.Drawing.Point(390, 6)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(70, 27)
        Me.ButtonX5.Text = "本 月"
        '
        'ExpandablePanel2
        '
        Me.ExpandablePanel2.Location = New System.Drawing.Point(5, 45)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(490, 150)
        Me.ExpandablePanel2.TitleText = "本月情况"
        Me.ExpandablePanel2.Controls.Add(Me.LabelX1)
        Me.ExpandablePanel2.Controls.Add(Me.zdrq)
        Me.ExpandablePanel2.Controls.Add(Me.LabelX4)
        Me.ExpandablePanel2.Controls.Add(Me.hkrq)
        Me.ExpandablePanel2.Controls.Add(Me.LabelX6)
        Me.ExpandablePanel2.Controls.Add(Me.syts)
        Me.ExpandablePanel2.Controls.Add(Me.LabelX18)
        Me.ExpandablePanel2.Controls.Add(Me.skcb)
        Me.ExpandablePanel2.Controls.Add(Me.LabelX7)
        Me.ExpandablePanel2.Controls.Add(Me.whje)
        Me.ExpandablePanel2.Controls.Add(Me.LabelX28)
        Me.ExpandablePanel2.Controls.Add(Me.wsje)
        Me.ExpandablePanel2.Controls.Add(Me.LabelX29)
        Me.ExpandablePanel2.Controls.Add(Me.hkProBar)
        Me.ExpandablePanel2.Controls.Add(Me.LabelX30)
        Me.ExpandablePanel2.Controls.Add(Me.skProBar)
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(10, 30)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(70, 23)
        Me.LabelX1.Text = "帐单日期："
        '
        'zdrq
        '
        Me.zdrq.Location = New System.Drawing.Point(80, 30)
        Me.zdrq.Name = "zdrq"
        Me.zdrq.Size = New System.Drawing.Size(150, 23)
        Me.zdrq.Text = ""
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(10, 58)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(70, 23)
        Me.LabelX4.Text = "还款日期："
        '
        'hkrq
        '
        Me.hkrq.Location = New System.Drawing.Point(80, 58)
        Me.hkrq.Name = "hkrq"
        Me.hkrq.Size = New System.Drawing.Size(150, 23)
        Me.hkrq.Text = ""
        '
        'LabelX6
        '
        Me.LabelX6.Location = New System.Drawing.Point(10, 86)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(70, 23)
        Me.LabelX6.Text = "剩余天数："
        '
        'syts
        '
        Me.syts.Location = New System.Drawing.Point(80, 86)
        Me.syts.Name = "syts"
        Me.syts.Size = New System.Drawing.Size(150, 23)
        Me.syts.Text = ""
        '
        'LabelX18
        '
        Me.LabelX18.Location = New System.Drawing.Point(245, 30)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(70, 23)
        Me.LabelX18.Text = "刷卡成本："
        '
        'skcb
        '
        Me.skcb.Location = New System.Drawing.Point(315, 30)
        Me.skcb.Name = "skcb"
        Me.skcb.Size = New System.Drawing.Size(160, 23)
        Me.skcb.Text = ""
        '
        'LabelX7
        '
        Me.LabelX7.Location = New System.Drawing.Point(245, 58)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(70, 23)
        Me.LabelX7.Text = "未还金额："
        '
        'whje
        '
        Me.whje.Location = New System.Drawing.Point(315, 58)
        Me.whje.Name = "whje"
        Me.whje.Size = New System.Drawing.Size(160, 23)
        Me.whje.Text = ""
        '
        'LabelX28
        '
        Me.LabelX28.Location = New System.Drawing.Point(245, 86)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(70, 23)
        Me.LabelX28.Text = "未刷金额："
        '
        'wsje
        '
        Me.wsje.Location = New System.Drawing.Point(315, 86)
        Me.wsje.Name = "wsje"
        Me.wsje.Size = New System.Drawing.Size(160, 23)
        Me.wsje.Text = ""
        '
        'LabelX29
        '
        Me.LabelX29.Location = New System.Drawing.Point(10, 116)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(70, 23)
        Me.LabelX29.Text = "还款进度："
        '
        'hkProBar
        '
        Me.hkProBar.Location = New System.Drawing.Point(80, 116)
        Me.hkProBar.Name = "hkProBar"
        Me.hkProBar.Size = New System.Drawing.Size(150, 20)
        '
        'LabelX30
        '
        Me.LabelX30.Location = New System.Drawing.Point(245, 116)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(70, 23)
        Me.LabelX30.Text = "刷卡进度："
        '
        'skProBar
        '
        Me.skProBar.Location = New System.Drawing.Point(315, 116)
        Me.skProBar.Name = "skProBar"
        Me.skProBar.Size = New System.Drawing.Size(160, 20)
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.Location = New System.Drawing.Point(500, 45)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(495, 150)
        Me.ExpandablePanel1.TitleText = "卡片信息"
        Me.ExpandablePanel1.Controls.Add(Me.LabelX17)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX5)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX8)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX9)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX10)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX11)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX12)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX13)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX14)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX15)
        Me.ExpandablePanel1.Controls.Add(Me.Line1)
        Me.ExpandablePanel1.Controls.Add(Me.ButtonX7)
        Me.ExpandablePanel1.Controls.Add(Me.ButtonX8)
        '
        'LabelX17
        '
        Me.LabelX17.Location = New System.Drawing.Point(10, 26)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(235, 19)
        Me.LabelX17.Text = ""
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(250, 26)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(235, 19)
        Me.LabelX5.Text = ""
        '
        'LabelX8
        '
        Me.LabelX8.Location = New System.Drawing.Point(10, 46)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(235, 19)
        Me.LabelX8.Text = ""
        '
        'LabelX9
        '
        Me.LabelX9.Location = New System.Drawing.Point(250, 46)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(235, 19)
        Me.LabelX9.Text = ""
        '
        'LabelX10
        '
        Me.LabelX10.Location = New System.Drawing.Point(10, 66)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(235, 19)
        Me.LabelX10.Text = ""
        '
        'LabelX11
        '
        Me.LabelX11.Location = New System.Drawing.Point(250, 66)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(235, 19)
        Me.LabelX11.Text = ""
        '
        'LabelX12
        '
        Me.LabelX12.Location = New System.Drawing.Point(10, 86)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(235, 19)
        Me.LabelX12.Text = ""
        '
        'LabelX13
        '
        Me.LabelX13.Location = New System.Drawing.Point(250, 86)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(235, 19)
        Me.LabelX13.Text = ""
        '
        'LabelX14
        '
        Me.LabelX14.Location = New System.Drawing.Point(10, 106)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(235, 19)
        Me.LabelX14.Text = ""
        '
        'LabelX15
        '
        Me.LabelX15.Location = New System.Drawing.Point(250, 106)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(235, 19)
        Me.LabelX15.Text = ""
        '
        'Line1
        '
        Me.Line1.Location = New System.Drawing.Point(10, 116)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(475, 5)
        '
        'ButtonX7
        '
        Me.ButtonX7.Location = New System.Drawing.Point(290, 122)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(90, 24)
        Me.ButtonX7.Text = "修改编号"
        '
        'ButtonX8
        '
        Me.ButtonX8.Location = New System.Drawing.Point(390, 122)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(90, 24)
        Me.ButtonX8.Text = "修改卡号"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Location = New System.Drawing.Point(5, 200)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(490, 150)
        Me.GroupPanel1.Text = "记录交易"
        Me.GroupPanel1.Controls.Add(Me.SwitchButton1)
        Me.GroupPanel1.Controls.Add(Me.LabelX20)
        Me.GroupPanel1.Controls.Add(Me.TradMoney)
        Me.GroupPanel1.Controls.Add(Me.LabelX21)
        Me.GroupPanel1.Controls.Add(Me.PosList)
        Me.GroupPanel1.Controls.Add(Me.LabelX22)
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.Controls.Add(Me.DateTimeInput1)
        Me.GroupPanel1.Controls.Add(Me.LabelX3)
        Me.GroupPanel1.Controls.Add(Me.TradMark)
        Me.GroupPanel1.Controls.Add(Me.ButtonX1)
        '
        'SwitchButton1
        '
        Me.SwitchButton1.Location = New System.Drawing.Point(10, 22)
        Me.SwitchButton1.Name = "SwitchButton1"
        Me.SwitchButton1.Size = New System.Drawing.Size(200, 23)
        Me.SwitchButton1.Text = "刷卡（不选为还款）"
        '
        'LabelX20
        '
        Me.LabelX20.Location = New System.Drawing.Point(220, 22)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(45, 23)
        Me.LabelX20.Text = "金额："
        '
        'TradMoney
        '
        Me.TradMoney.Location = New System.Drawing.Point(265, 22)
        Me.TradMoney.Name = "TradMoney"
        Me.TradMoney.Size = New System.Drawing.Size(100, 23)
        '
        'LabelX21
        '
        Me.LabelX21.Location = New System.Drawing.Point(10, 52)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(45, 23)
        Me.LabelX21.Text = "机器："
        '
        'PosList
        '
        Me.PosList.Location = New System.Drawing.Point(55, 52)
        Me.PosList.Name = "PosList"
        Me.PosList.Size = New System.Drawing.Size(180, 23)
        Me.PosList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'LabelX22
        '
        Me.LabelX22.Location = New System.Drawing.Point(245, 52)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(235, 23)
        Me.LabelX22.Text = ""
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(10, 82)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(45, 23)
        Me.LabelX2.Text = "日期："
        '
        'DateTimeInput1
        '
        Me.DateTimeInput1.Location = New System.Drawing.Point(55, 82)
        Me.DateTimeInput1.Name = "DateTimeInput1"
        Me.DateTimeInput1.Size = New System.Drawing.Size(130, 23)
        Me.DateTimeInput1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(195, 82)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(45, 23)
        Me.LabelX3.Text = "备注："
        '
        'TradMark
        '
        Me.TradMark.Location = New System.Drawing.Point(240, 82)
        Me.TradMark.Name = "TradMark"
        Me.TradMark.Size = New System.Drawing.Size(240, 23)
        '
        'ButtonX1
        '
        Me.ButtonX1.Location = New System.Drawing.Point(390, 112)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(90, 30)
        Me.ButtonX1.Text = "确 定"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Location = New System.Drawing.Point(500, 200)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(495, 150)
        Me.GroupPanel3.Text = "各月帐目"
        Me.GroupPanel3.Controls.Add(Me.AdvTree2)
        '
        'AdvTree2
        '
        Me.AdvTree2.Location = New System.Drawing.Point(5, 20)
        Me.AdvTree2.Name = "AdvTree2"
        Me.AdvTree2.Size = New System.Drawing.Size(485, 125)
        Me.AdvTree2.ImageList = Me.ImageList2
        Me.AdvTree2.NodesConnector = Me.NodeConnector2
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "序号"
        Me.ColumnHeader1.Width = 45
        '
        '类型
        '
        Me.类型.Text = "类型"
        Me.类型.Width = 50
        '
        '还款
        '
        Me.还款.Text = "还款"
        Me.还款.Width = 80
        '
        '刷卡
        '
        Me.刷卡.Text = "刷卡"
        Me.刷卡.Width = 80
        '
        '商户名称
        '
        Me.商户名称.Text = "商户名称"
        Me.商户名称.Width = 130
        '
        '交易日期
        '
        Me.交易日期.Text = "交易日期"
        Me.交易日期.Width = 100
        '
        '增加日期
        '
        Me.增加日期.Text = "增加日期"
        Me.增加日期.Width = 150
        '
        'ListViewEx1
        '
        Me.ListViewEx1.Location = New System.Drawing.Point(5, 355)
        Me.ListViewEx1.Name = "ListViewEx1"
        Me.ListViewEx1.Size = New System.Drawing.Size(660, 300)
        Me.ListViewEx1.FullRowSelect = True
        Me.ListViewEx1.GridLines = True
        Me.ListViewEx1.View = System.Windows.Forms.View.Details
        Me.ListViewEx1.UseCompatibleStateImageBehavior = False
        Me.ListViewEx1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.类型, Me.还款, Me.刷卡, Me.商户名称, Me.交易日期, Me.增加日期})
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Location = New System.Drawing.Point(670, 355)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(325, 300)
        Me.GroupPanel2.Text = "本月各机器刷卡"
        Me.GroupPanel2.Controls.Add(Me.ListViewEx2)
        Me.GroupPanel2.Controls.Add(Me.LabelX31)
        Me.GroupPanel2.Controls.Add(Me.jysyMoney)
        Me.GroupPanel2.Controls.Add(Me.LabelX32)
        Me.GroupPanel2.Controls.Add(Me.ButtonX6)
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "商户名称"
        Me.ColumnHeader2.Width = 90
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "笔数"
        Me.ColumnHeader3.Width = 40
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "刷卡金额"
        Me.ColumnHeader5.Width = 70
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "费率%"
        Me.ColumnHeader6.Width = 50
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "费用"
        Me.ColumnHeader7.Width = 55
        '
        'ListViewEx2
        '
        Me.ListViewEx2.Location = New System.Drawing.Point(5, 20)
        Me.ListViewEx2.Name = "ListViewEx2"
        Me.ListViewEx2.Size = New System.Drawing.Size(315, 210)
        Me.ListViewEx2.FullRowSelect = True
        Me.ListViewEx2.GridLines = True
        Me.ListViewEx2.View = System.Windows.Forms.View.Details
        Me.ListViewEx2.UseCompatibleStateImageBehavior = False
        Me.ListViewEx2.SmallImageList = Me.ImageList1
        Me.ListViewEx2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        '
        'LabelX31
        '
        Me.LabelX31.Location = New System.Drawing.Point(5, 240)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(70, 23)
        Me.LabelX31.Text = "交易收益："
        '
        'jysyMoney
        '
        Me.jysyMoney.Location = New System.Drawing.Point(75, 240)
        Me.jysyMoney.Name = "jysyMoney"
        Me.jysyMoney.Size = New System.Drawing.Size(100, 23)
        '
        'LabelX32
        '
        Me.LabelX32.Location = New System.Drawing.Point(180, 240)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(30, 23)
        Me.LabelX32.Text = "元"
        '
        'ButtonX6
        '
        Me.ButtonX6.Location = New System.Drawing.Point(220, 236)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(95, 30)
        Me.ButtonX6.Text = "保存收益"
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
        'NodeConnector2
        '
        '
        'ImageList1
        '
        '
        'ImageList2
        '
        '
        'ContextMenuBar1
        '
        Me.ContextMenuBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.TradMenu})
        Me.ContextMenuBar1.Name = "ContextMenuBar1"
        Me.TradMenu.AutoExpandOnClick = True
        Me.TradMenu.Name = "TradMenu"
        Me.TradMenu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1, Me.ButtonItem2, Me.ButtonItem3})
        Me.TradMenu.Text = "菜单"
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "刷新"
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "删除交易"
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "标记为已还清或未还清"
        Me.ContextMenuBar1.SetContextMenuEx(Me.ListViewEx1, Me.TradMenu)
        '
        'CardTradManage
        '
        Me.ClientSize = New System.Drawing.Size(1000, 660)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.ExpandablePanel2)
        Me.Controls.Add(Me.ExpandablePanel1)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.GroupPanel3)
        Me.Controls.Add(Me.ListViewEx1)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.ContextMenuBar1)
        Me.Name = "CardTradManage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "交易管理"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ExpandablePanel2 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents skcb As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents syts As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents hkrq As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents zdrq As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TradMoney As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PosList As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ListViewEx2 As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TradMark As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SwitchButton1 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DateTimeInput1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TradMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents jysyMoney As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents skProBar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents hkProBar As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents wsje As DevComponents.DotNetBar.LabelX
    Friend WithEvents whje As DevComponents.DotNetBar.LabelX
    Friend WithEvents ListViewEx1 As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 类型 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 还款 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 刷卡 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 商户名称 As System.Windows.Forms.ColumnHeader
    Friend WithEvents 交易日期 As System.Windows.Forms.ColumnHeader
    Friend WithEvents DateTimeInput2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents 增加日期 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents AdvTree2 As DevComponents.AdvTree.AdvTree
    Friend WithEvents NodeConnector2 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents AllowAp As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents gq As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents red As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents NoAp As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents NoTradStyle As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents YesTradStyle As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents Line1 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
End Class
