Partial Class Settlement
    Inherits DevComponents.DotNetBar.OfficeForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settlement))
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.MonthlessLabel = New DevComponents.DotNetBar.LabelX()
        Me.MonthCostLabel = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.jsMonthRecordLists = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.类别 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.jsMarks = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.jsDates = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.jsMoneys = New DevComponents.Editors.IntegerInput()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.jsType = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.MonthCostLabel4 = New DevComponents.DotNetBar.LabelX()
        Me.MonthCostLabel3 = New DevComponents.DotNetBar.LabelX()
        Me.MonthCostLabel2 = New DevComponents.DotNetBar.LabelX()
        Me.MonthCostLabel1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.jsRecordLists = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.CostLabel4 = New DevComponents.DotNetBar.LabelX()
        Me.CostLabel3 = New DevComponents.DotNetBar.LabelX()
        Me.CostLabel2 = New DevComponents.DotNetBar.LabelX()
        Me.CostLabel1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ListViewEx1 = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.卡号 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.金额 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.类型 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.银行 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.商户 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.费用 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.日期 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.AdvTree1 = New DevComponents.AdvTree.AdvTree()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.NodeConnector1 = New DevComponents.AdvTree.NodeConnector()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.SalesBox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.MonthCombox = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.jsDate = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.jsMark = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.jsMoney = New DevComponents.Editors.IntegerInput()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.jsRecordList = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.ID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.结算类型 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.结算金额 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.结算日期 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.结算备注 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PanelEx1.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        CType(Me.jsDates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jsMoneys, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        CType(Me.AdvTree1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        CType(Me.jsDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jsMoney, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx1.Controls.Add(Me.SuperTabControl1)
        Me.PanelEx1.Controls.Add(Me.GroupPanel3)
        Me.PanelEx1.Controls.Add(Me.AdvTree1)
        Me.PanelEx1.Controls.Add(Me.GroupPanel2)
        Me.PanelEx1.Controls.Add(Me.GroupPanel1)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(1184, 721)
        '
        '
        '
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 0
        '
        'SuperTabControl1
        '
        Me.SuperTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SuperTabControl1.Location = New System.Drawing.Point(475, 145)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(706, 342)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SuperTabControl1.TabIndex = 4
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2})
        Me.SuperTabControl1.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.VisualStudio2008Document
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.CheckBoxX2)
        Me.SuperTabControlPanel1.Controls.Add(Me.MonthlessLabel)
        Me.SuperTabControlPanel1.Controls.Add(Me.MonthCostLabel)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX17)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX18)
        Me.SuperTabControlPanel1.Controls.Add(Me.jsMonthRecordLists)
        Me.SuperTabControlPanel1.Controls.Add(Me.ButtonX4)
        Me.SuperTabControlPanel1.Controls.Add(Me.jsMarks)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX26)
        Me.SuperTabControlPanel1.Controls.Add(Me.jsDates)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX25)
        Me.SuperTabControlPanel1.Controls.Add(Me.jsMoneys)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX24)
        Me.SuperTabControlPanel1.Controls.Add(Me.jsType)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX23)
        Me.SuperTabControlPanel1.Controls.Add(Me.MonthCostLabel4)
        Me.SuperTabControlPanel1.Controls.Add(Me.MonthCostLabel3)
        Me.SuperTabControlPanel1.Controls.Add(Me.MonthCostLabel2)
        Me.SuperTabControlPanel1.Controls.Add(Me.MonthCostLabel1)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX14)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX13)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX12)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX11)
        Me.SuperTabControlPanel1.Controls.Add(Me.Line1)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 30)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(706, 312)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'CheckBoxX2
        '
        '
        '
        '
        Me.CheckBoxX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX2.Location = New System.Drawing.Point(14, 120)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(120, 21)
        Me.CheckBoxX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.CheckBoxX2.TabIndex = 23
        Me.CheckBoxX2.Text = "从预存款扣除"
        '
        'MonthlessLabel
        '
        '
        '
        '
        Me.MonthlessLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MonthlessLabel.Location = New System.Drawing.Point(521, 32)
        Me.MonthlessLabel.Name = "MonthlessLabel"
        Me.MonthlessLabel.Size = New System.Drawing.Size(100, 23)
        Me.MonthlessLabel.TabIndex = 21
        Me.MonthlessLabel.Text = "0"
        '
        'MonthCostLabel
        '
        '
        '
        '
        Me.MonthCostLabel.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MonthCostLabel.Location = New System.Drawing.Point(521, 7)
        Me.MonthCostLabel.Name = "MonthCostLabel"
        Me.MonthCostLabel.Size = New System.Drawing.Size(100, 23)
        Me.MonthCostLabel.TabIndex = 20
        Me.MonthCostLabel.Text = "0"
        '
        'LabelX17
        '
        '
        '
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(411, 32)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(122, 23)
        Me.LabelX17.TabIndex = 19
        Me.LabelX17.Text = "未结算少刷费用："
        '
        'LabelX18
        '
        '
        '
        '
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(411, 7)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(121, 23)
        Me.LabelX18.TabIndex = 18
        Me.LabelX18.Text = "未结算交易费用："
        '
        'jsMonthRecordLists
        '
        Me.jsMonthRecordLists.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.jsMonthRecordLists.Border.Class = "ListViewBorder"
        Me.jsMonthRecordLists.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsMonthRecordLists.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.类别, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader6})
        Me.jsMonthRecordLists.DisabledBackColor = System.Drawing.Color.Empty
        Me.jsMonthRecordLists.FullRowSelect = True
        Me.jsMonthRecordLists.GridLines = True
        Me.jsMonthRecordLists.Location = New System.Drawing.Point(12, 147)
        Me.jsMonthRecordLists.Name = "jsMonthRecordLists"
        Me.jsMonthRecordLists.Size = New System.Drawing.Size(685, 152)
        Me.jsMonthRecordLists.SmallImageList = Me.ImageList2
        Me.jsMonthRecordLists.TabIndex = 17
        Me.jsMonthRecordLists.UseCompatibleStateImageBehavior = False
        Me.jsMonthRecordLists.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "ID"
        Me.ColumnHeader5.Width = 0
        '
        '类别
        '
        Me.类别.Text = "类别"
        Me.类别.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "金额   "
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader7.Width = 80
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "日期"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 150
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "备注"
        Me.ColumnHeader6.Width = 372
        '
        'ImageList2
        '
        Me.ImageList2.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList2.ImageSize = New System.Drawing.Size(20, 20)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX4.Enabled = False
        Me.ButtonX4.Location = New System.Drawing.Point(138, 120)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(98, 24)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX4.TabIndex = 16
        Me.ButtonX4.Text = "确定结算"
        '
        'jsMarks
        '
        '
        '
        '
        Me.jsMarks.Border.Class = "TextBoxBorder"
        Me.jsMarks.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsMarks.Location = New System.Drawing.Point(82, 93)
        Me.jsMarks.Name = "jsMarks"
        Me.jsMarks.PreventEnterBeep = True
        Me.jsMarks.Size = New System.Drawing.Size(438, 23)
        Me.jsMarks.TabIndex = 15
        '
        'LabelX26
        '
        '
        '
        '
        Me.LabelX26.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX26.Location = New System.Drawing.Point(12, 94)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(81, 23)
        Me.LabelX26.TabIndex = 14
        Me.LabelX26.Text = "结算备注："
        '
        'jsDates
        '
        Me.jsDates.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.jsDates.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsDates.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.jsDates.ButtonDropDown.Visible = True
        '
        '
        '
        Me.jsDates.IsPopupCalendarOpen = False
        Me.jsDates.Location = New System.Drawing.Point(394, 65)
        '
        '
        '
        Me.jsDates.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsDates.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.jsDates.MonthCalendar.ClearButtonVisible = True
        Me.jsDates.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.jsDates.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.jsDates.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.jsDates.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.jsDates.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.jsDates.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.jsDates.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsDates.MonthCalendar.DisplayMonth = New Date(2014, 12, 1, 0, 0, 0, 0)
        Me.jsDates.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.jsDates.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.jsDates.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.jsDates.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.jsDates.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsDates.MonthCalendar.TodayButtonVisible = True
        Me.jsDates.Name = "jsDates"
        Me.jsDates.Size = New System.Drawing.Size(126, 23)
        Me.jsDates.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.jsDates.TabIndex = 10
        '
        'LabelX25
        '
        '
        '
        '
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Location = New System.Drawing.Point(324, 66)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(80, 23)
        Me.LabelX25.TabIndex = 13
        Me.LabelX25.Text = "结算日期："
        '
        'jsMoneys
        '
        Me.jsMoneys.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.jsMoneys.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsMoneys.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsMoneys.Location = New System.Drawing.Point(237, 64)
        Me.jsMoneys.Name = "jsMoneys"
        Me.jsMoneys.ShowUpDown = True
        Me.jsMoneys.Size = New System.Drawing.Size(80, 23)
        Me.jsMoneys.TabIndex = 9
        '
        'LabelX24
        '
        '
        '
        '
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Location = New System.Drawing.Point(167, 65)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(78, 23)
        Me.LabelX24.TabIndex = 12
        Me.LabelX24.Text = "结算金额："
        '
        'jsType
        '
        Me.jsType.DisplayMember = "Text"
        Me.jsType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.jsType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.jsType.FormattingEnabled = True
        Me.jsType.ItemHeight = 17
        Me.jsType.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2})
        Me.jsType.Location = New System.Drawing.Point(82, 64)
        Me.jsType.Name = "jsType"
        Me.jsType.Size = New System.Drawing.Size(76, 23)
        Me.jsType.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.jsType.TabIndex = 8
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "费用"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "少刷"
        '
        'LabelX23
        '
        '
        '
        '
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(12, 65)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(81, 23)
        Me.LabelX23.TabIndex = 11
        Me.LabelX23.Text = "结算类型："
        '
        'MonthCostLabel4
        '
        '
        '
        '
        Me.MonthCostLabel4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MonthCostLabel4.Location = New System.Drawing.Point(307, 32)
        Me.MonthCostLabel4.Name = "MonthCostLabel4"
        Me.MonthCostLabel4.Size = New System.Drawing.Size(100, 23)
        Me.MonthCostLabel4.TabIndex = 7
        Me.MonthCostLabel4.Text = "0"
        '
        'MonthCostLabel3
        '
        '
        '
        '
        Me.MonthCostLabel3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MonthCostLabel3.Location = New System.Drawing.Point(94, 31)
        Me.MonthCostLabel3.Name = "MonthCostLabel3"
        Me.MonthCostLabel3.Size = New System.Drawing.Size(100, 23)
        Me.MonthCostLabel3.TabIndex = 6
        Me.MonthCostLabel3.Text = "0"
        '
        'MonthCostLabel2
        '
        '
        '
        '
        Me.MonthCostLabel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MonthCostLabel2.Location = New System.Drawing.Point(307, 7)
        Me.MonthCostLabel2.Name = "MonthCostLabel2"
        Me.MonthCostLabel2.Size = New System.Drawing.Size(100, 23)
        Me.MonthCostLabel2.TabIndex = 5
        Me.MonthCostLabel2.Text = "0"
        '
        'MonthCostLabel1
        '
        '
        '
        '
        Me.MonthCostLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MonthCostLabel1.Location = New System.Drawing.Point(94, 7)
        Me.MonthCostLabel1.Name = "MonthCostLabel1"
        Me.MonthCostLabel1.Size = New System.Drawing.Size(100, 23)
        Me.MonthCostLabel1.TabIndex = 4
        Me.MonthCostLabel1.Text = "0"
        '
        'LabelX14
        '
        '
        '
        '
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(197, 32)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(122, 23)
        Me.LabelX14.TabIndex = 3
        Me.LabelX14.Text = "已结算少刷费用："
        '
        'LabelX13
        '
        '
        '
        '
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(12, 31)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(93, 23)
        Me.LabelX13.TabIndex = 2
        Me.LabelX13.Text = "总少刷费用："
        '
        'LabelX12
        '
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(197, 7)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(120, 23)
        Me.LabelX12.TabIndex = 1
        Me.LabelX12.Text = "已结算交易费用："
        '
        'LabelX11
        '
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(12, 7)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(92, 23)
        Me.LabelX11.TabIndex = 0
        Me.LabelX11.Text = "总交易费用："
        '
        'Line1
        '
        Me.Line1.ForeColor = System.Drawing.Color.LightGray
        Me.Line1.Location = New System.Drawing.Point(12, 44)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(685, 23)
        Me.Line1.TabIndex = 22
        Me.Line1.Text = "Line1"
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "当月结算列表"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX15)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX16)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX27)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX28)
        Me.SuperTabControlPanel2.Controls.Add(Me.jsRecordLists)
        Me.SuperTabControlPanel2.Controls.Add(Me.CostLabel4)
        Me.SuperTabControlPanel2.Controls.Add(Me.CostLabel3)
        Me.SuperTabControlPanel2.Controls.Add(Me.CostLabel2)
        Me.SuperTabControlPanel2.Controls.Add(Me.CostLabel1)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX19)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX20)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX21)
        Me.SuperTabControlPanel2.Controls.Add(Me.LabelX22)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 30)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(706, 274)
        Me.SuperTabControlPanel2.TabIndex = 2
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'LabelX15
        '
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(521, 32)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(64, 23)
        Me.LabelX15.TabIndex = 25
        Me.LabelX15.Text = "0"
        '
        'LabelX16
        '
        '
        '
        '
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Location = New System.Drawing.Point(521, 7)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(64, 23)
        Me.LabelX16.TabIndex = 24
        Me.LabelX16.Text = "0"
        '
        'LabelX27
        '
        '
        '
        '
        Me.LabelX27.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX27.Location = New System.Drawing.Point(411, 32)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(122, 23)
        Me.LabelX27.TabIndex = 23
        Me.LabelX27.Text = "未结算少刷费用："
        '
        'LabelX28
        '
        '
        '
        '
        Me.LabelX28.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX28.Location = New System.Drawing.Point(411, 7)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(121, 23)
        Me.LabelX28.TabIndex = 22
        Me.LabelX28.Text = "未结算交易费用："
        '
        'jsRecordLists
        '
        Me.jsRecordLists.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.jsRecordLists.Border.Class = "ListViewBorder"
        Me.jsRecordLists.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsRecordLists.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.jsRecordLists.DisabledBackColor = System.Drawing.Color.Empty
        Me.jsRecordLists.FullRowSelect = True
        Me.jsRecordLists.GridLines = True
        Me.jsRecordLists.Location = New System.Drawing.Point(12, 61)
        Me.jsRecordLists.Name = "jsRecordLists"
        Me.jsRecordLists.Size = New System.Drawing.Size(685, 200)
        Me.jsRecordLists.SmallImageList = Me.ImageList2
        Me.jsRecordLists.TabIndex = 18
        Me.jsRecordLists.UseCompatibleStateImageBehavior = False
        Me.jsRecordLists.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ID"
        Me.ColumnHeader2.Width = 0
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "类别"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "金额   "
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "        日期"
        Me.ColumnHeader9.Width = 150
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "备注"
        Me.ColumnHeader10.Width = 372
        '
        'CostLabel4
        '
        '
        '
        '
        Me.CostLabel4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CostLabel4.Location = New System.Drawing.Point(307, 32)
        Me.CostLabel4.Name = "CostLabel4"
        Me.CostLabel4.Size = New System.Drawing.Size(64, 23)
        Me.CostLabel4.TabIndex = 15
        Me.CostLabel4.Text = "0"
        '
        'CostLabel3
        '
        '
        '
        '
        Me.CostLabel3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CostLabel3.Location = New System.Drawing.Point(94, 31)
        Me.CostLabel3.Name = "CostLabel3"
        Me.CostLabel3.Size = New System.Drawing.Size(100, 23)
        Me.CostLabel3.TabIndex = 14
        Me.CostLabel3.Text = "0"
        '
        'CostLabel2
        '
        '
        '
        '
        Me.CostLabel2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CostLabel2.Location = New System.Drawing.Point(307, 7)
        Me.CostLabel2.Name = "CostLabel2"
        Me.CostLabel2.Size = New System.Drawing.Size(64, 23)
        Me.CostLabel2.TabIndex = 13
        Me.CostLabel2.Text = "0"
        '
        'CostLabel1
        '
        '
        '
        '
        Me.CostLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CostLabel1.Location = New System.Drawing.Point(94, 7)
        Me.CostLabel1.Name = "CostLabel1"
        Me.CostLabel1.Size = New System.Drawing.Size(100, 23)
        Me.CostLabel1.TabIndex = 12
        Me.CostLabel1.Text = "0"
        '
        'LabelX19
        '
        '
        '
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Location = New System.Drawing.Point(197, 32)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(122, 23)
        Me.LabelX19.TabIndex = 11
        Me.LabelX19.Text = "已结算少刷费用："
        '
        'LabelX20
        '
        '
        '
        '
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Location = New System.Drawing.Point(12, 31)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(93, 23)
        Me.LabelX20.TabIndex = 10
        Me.LabelX20.Text = "总少刷费用："
        '
        'LabelX21
        '
        '
        '
        '
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(197, 7)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(122, 23)
        Me.LabelX21.TabIndex = 9
        Me.LabelX21.Text = "已结算交易费用："
        '
        'LabelX22
        '
        '
        '
        '
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Location = New System.Drawing.Point(12, 7)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(92, 23)
        Me.LabelX22.TabIndex = 8
        Me.LabelX22.Text = "总交易费用："
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "全部结算列表"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.ListViewEx1)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(475, 493)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Padding = New System.Windows.Forms.Padding(3)
        Me.GroupPanel3.Size = New System.Drawing.Size(706, 216)
        '
        '
        '
        Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        '
        '
        '
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 3
        Me.GroupPanel3.Text = "交易记录"
        '
        'ListViewEx1
        '
        '
        '
        '
        Me.ListViewEx1.Border.Class = "ListViewBorder"
        Me.ListViewEx1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ListViewEx1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.卡号, Me.金额, Me.类型, Me.银行, Me.商户, Me.费用, Me.日期})
        Me.ListViewEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ListViewEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewEx1.FullRowSelect = True
        Me.ListViewEx1.GridLines = True
        Me.ListViewEx1.Location = New System.Drawing.Point(3, 3)
        Me.ListViewEx1.Name = "ListViewEx1"
        Me.ListViewEx1.Size = New System.Drawing.Size(694, 186)
        Me.ListViewEx1.SmallImageList = Me.ImageList2
        Me.ListViewEx1.TabIndex = 0
        Me.ListViewEx1.UseCompatibleStateImageBehavior = False
        Me.ListViewEx1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 0
        '
        '卡号
        '
        Me.卡号.Text = "卡号"
        Me.卡号.Width = 140
        '
        '金额
        '
        Me.金额.Text = "还款金额  "
        Me.金额.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.金额.Width = 80
        '
        '类型
        '
        Me.类型.Text = "刷卡金额"
        Me.类型.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.类型.Width = 80
        '
        '银行
        '
        Me.银行.Text = "银行"
        Me.银行.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.银行.Width = 80
        '
        '商户
        '
        Me.商户.Text = "              商户"
        Me.商户.Width = 180
        '
        '费用
        '
        Me.费用.Text = "费用 "
        Me.费用.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '日期
        '
        Me.日期.Text = "日期"
        Me.日期.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.日期.Width = 130
        '
        'AdvTree1
        '
        Me.AdvTree1.AccessibleRole = System.Windows.Forms.AccessibleRole.Outline
        Me.AdvTree1.AllowDrop = True
        Me.AdvTree1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AdvTree1.BackColor = System.Drawing.SystemColors.Window
        '
        '
        '
        Me.AdvTree1.BackgroundStyle.Class = "TreeBorderKey"
        Me.AdvTree1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdvTree1.DragDropEnabled = False
        Me.AdvTree1.ImageList = Me.ImageList1
        Me.AdvTree1.Location = New System.Drawing.Point(12, 88)
        Me.AdvTree1.Name = "AdvTree1"
        Me.AdvTree1.NodesConnector = Me.NodeConnector1
        Me.AdvTree1.PathSeparator = ";"
        Me.AdvTree1.Size = New System.Drawing.Size(457, 621)
        Me.AdvTree1.TabIndex = 2
        Me.AdvTree1.Text = "AdvTree1"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "master.png")
        Me.ImageList1.Images.SetKeyName(1, "c.png")
        Me.ImageList1.Images.SetKeyName(2, "工商银行.png")
        Me.ImageList1.Images.SetKeyName(3, "光大银行.png")
        Me.ImageList1.Images.SetKeyName(4, "广发银行.png")
        Me.ImageList1.Images.SetKeyName(5, "杭州银行.png")
        Me.ImageList1.Images.SetKeyName(6, "华夏银行.png")
        Me.ImageList1.Images.SetKeyName(7, "建设银行.png")
        Me.ImageList1.Images.SetKeyName(8, "交通银行.png")
        Me.ImageList1.Images.SetKeyName(9, "民生银行.png")
        Me.ImageList1.Images.SetKeyName(10, "农业银行.png")
        Me.ImageList1.Images.SetKeyName(11, "平安银行.png")
        Me.ImageList1.Images.SetKeyName(12, "浦发银行.png")
        Me.ImageList1.Images.SetKeyName(13, "上海银行.png")
        Me.ImageList1.Images.SetKeyName(14, "兴业银行.png")
        Me.ImageList1.Images.SetKeyName(15, "招商银行.png")
        Me.ImageList1.Images.SetKeyName(16, "浙商银行.png")
        Me.ImageList1.Images.SetKeyName(17, "中国银行.png")
        Me.ImageList1.Images.SetKeyName(18, "中信银行.png")
        Me.ImageList1.Images.SetKeyName(19, "农村信用社.png")
        Me.ImageList1.Images.SetKeyName(20, "邮政银行.png")
        '
        'NodeConnector1
        '
        Me.NodeConnector1.LineColor = System.Drawing.SystemColors.ControlText
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.LabelX5)
        Me.GroupPanel2.Controls.Add(Me.LabelX4)
        Me.GroupPanel2.Controls.Add(Me.LabelX3)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupPanel2.Location = New System.Drawing.Point(475, 12)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(706, 127)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 1
        Me.GroupPanel2.Text = "结算说明"
        '
        'LabelX5
        '
        Me.LabelX5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(14, 62)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(680, 23)
        Me.LabelX5.TabIndex = 2
        '
        'LabelX4
        '
        Me.LabelX4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(14, 35)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(662, 23)
        Me.LabelX4.TabIndex = 1
        '
        'LabelX3
        '
        Me.LabelX3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(14, 10)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(662, 23)
        Me.LabelX3.TabIndex = 0
        '
        'GroupPanel1
        '
        '
        '
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.ButtonX1)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxX1)
        Me.GroupPanel1.Controls.Add(Me.SalesBox)
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.Controls.Add(Me.MonthCombox)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 12)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(457, 69)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 0
        Me.GroupPanel1.Text = "查询选项"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(370, 4)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(75, 32)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX1.TabIndex = 4
        Me.ButtonX1.Text = "确 定"
        '
        'CheckBoxX1
        '
        '
        '
        '
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.Location = New System.Drawing.Point(279, 11)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(83, 23)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.CheckBoxX1.TabIndex = 5
        Me.CheckBoxX1.Text = "卡全部显示"
        '
        'SalesBox
        '
        Me.SalesBox.DisplayMember = "Text"
        Me.SalesBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SalesBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SalesBox.FormattingEnabled = True
        Me.SalesBox.ItemHeight = 15
        Me.SalesBox.Location = New System.Drawing.Point(190, 11)
        Me.SalesBox.Name = "SalesBox"
        Me.SalesBox.Size = New System.Drawing.Size(79, 21)
        Me.SalesBox.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.SalesBox.TabIndex = 3
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(148, 12)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(55, 23)
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "代理："
        '
        'MonthCombox
        '
        Me.MonthCombox.DisplayMember = "Text"
        Me.MonthCombox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.MonthCombox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MonthCombox.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.MonthCombox.FormattingEnabled = True
        Me.MonthCombox.ItemHeight = 17
        Me.MonthCombox.Location = New System.Drawing.Point(48, 10)
        Me.MonthCombox.Name = "MonthCombox"
        Me.MonthCombox.Size = New System.Drawing.Size(94, 23)
        Me.MonthCombox.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.MonthCombox.TabIndex = 1
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(6, 11)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(52, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "月份："
        '
        'GroupPanel4
        '
        Me.GroupPanel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.PanelEx2)
        Me.GroupPanel4.Controls.Add(Me.jsRecordList)
        Me.GroupPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupPanel4.Location = New System.Drawing.Point(463, 145)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Padding = New System.Windows.Forms.Padding(3)
        Me.GroupPanel4.Size = New System.Drawing.Size(718, 188)
        '
        '
        '
        Me.GroupPanel4.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        '
        '
        '
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 4
        Me.GroupPanel4.Text = "结算记录"
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx2.Controls.Add(Me.jsDate)
        Me.PanelEx2.Controls.Add(Me.RadioButton2)
        Me.PanelEx2.Controls.Add(Me.RadioButton1)
        Me.PanelEx2.Controls.Add(Me.LabelX10)
        Me.PanelEx2.Controls.Add(Me.ButtonX3)
        Me.PanelEx2.Controls.Add(Me.jsMark)
        Me.PanelEx2.Controls.Add(Me.LabelX9)
        Me.PanelEx2.Controls.Add(Me.jsMoney)
        Me.PanelEx2.Controls.Add(Me.LabelX8)
        Me.PanelEx2.Controls.Add(Me.LabelX7)
        Me.PanelEx2.Controls.Add(Me.LabelX6)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Location = New System.Drawing.Point(90, 36)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(545, 105)
        '
        '
        '
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 2
        Me.PanelEx2.Visible = False
        '
        'jsDate
        '
        Me.jsDate.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.jsDate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsDate.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDownArrow
        Me.jsDate.ButtonDropDown.Visible = True
        '
        '
        '
        Me.jsDate.IsPopupCalendarOpen = False
        Me.jsDate.Location = New System.Drawing.Point(133, 31)
        '
        '
        '
        Me.jsDate.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsDate.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.jsDate.MonthCalendar.ClearButtonVisible = True
        Me.jsDate.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.jsDate.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.jsDate.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.jsDate.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.jsDate.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.jsDate.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.jsDate.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsDate.MonthCalendar.DisplayMonth = New Date(2014, 10, 1, 0, 0, 0, 0)
        Me.jsDate.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.jsDate.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.jsDate.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.jsDate.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.jsDate.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsDate.MonthCalendar.TodayButtonVisible = True
        Me.jsDate.Name = "jsDate"
        Me.jsDate.Size = New System.Drawing.Size(130, 23)
        Me.jsDate.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.jsDate.TabIndex = 2
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(7, 54)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(53, 18)
        Me.RadioButton2.TabIndex = 10
        Me.RadioButton2.Text = "少刷"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(7, 33)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(53, 18)
        Me.RadioButton1.TabIndex = 9
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "费用"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'LabelX10
        '
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelX10.Image = Global.MELRATEC.My.Resources.Resources.delete
        Me.LabelX10.Location = New System.Drawing.Point(517, 3)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(24, 23)
        Me.LabelX10.TabIndex = 8
        Me.LabelX10.Text = "  "
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX3.Location = New System.Drawing.Point(440, 31)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(75, 63)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX3.TabIndex = 7
        Me.ButtonX3.Text = "确定结算"
        '
        'jsMark
        '
        '
        '
        '
        Me.jsMark.Border.Class = "TextBoxBorder"
        Me.jsMark.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsMark.Location = New System.Drawing.Point(133, 58)
        Me.jsMark.Multiline = True
        Me.jsMark.Name = "jsMark"
        Me.jsMark.PreventEnterBeep = True
        Me.jsMark.Size = New System.Drawing.Size(301, 36)
        Me.jsMark.TabIndex = 6
        '
        'LabelX9
        '
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(92, 55)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(50, 23)
        Me.LabelX9.TabIndex = 5
        Me.LabelX9.Text = "备注："
        '
        'jsMoney
        '
        Me.jsMoney.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.jsMoney.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsMoney.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.jsMoney.Location = New System.Drawing.Point(338, 31)
        Me.jsMoney.Name = "jsMoney"
        Me.jsMoney.ShowUpDown = True
        Me.jsMoney.Size = New System.Drawing.Size(95, 23)
        Me.jsMoney.TabIndex = 4
        '
        'LabelX8
        '
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(269, 32)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(81, 23)
        Me.LabelX8.TabIndex = 3
        Me.LabelX8.Text = "结算金额："
        '
        'LabelX7
        '
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(64, 32)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(83, 23)
        Me.LabelX7.TabIndex = 1
        Me.LabelX7.Text = "结算日期："
        '
        'LabelX6
        '
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(7, 4)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(94, 23)
        Me.LabelX6.TabIndex = 0
        Me.LabelX6.Text = "增加结算记录"
        '
        'jsRecordList
        '
        '
        '
        '
        Me.jsRecordList.Border.Class = "ListViewBorder"
        Me.jsRecordList.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jsRecordList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ID, Me.结算类型, Me.结算金额, Me.结算日期, Me.结算备注})
        Me.jsRecordList.DisabledBackColor = System.Drawing.Color.Empty
        Me.jsRecordList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jsRecordList.FullRowSelect = True
        Me.jsRecordList.GridLines = True
        Me.jsRecordList.Location = New System.Drawing.Point(3, 3)
        Me.jsRecordList.Name = "jsRecordList"
        Me.jsRecordList.Size = New System.Drawing.Size(706, 156)
        Me.jsRecordList.SmallImageList = Me.ImageList1
        Me.jsRecordList.TabIndex = 1
        Me.jsRecordList.UseCompatibleStateImageBehavior = False
        Me.jsRecordList.View = System.Windows.Forms.View.Details
        '
        'ID
        '
        Me.ID.Text = "ID"
        Me.ID.Width = 0
        '
        '结算类型
        '
        Me.结算类型.Text = "类型"
        Me.结算类型.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.结算类型.Width = 70
        '
        '结算金额
        '
        Me.结算金额.Text = "结算金额 "
        Me.结算金额.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.结算金额.Width = 100
        '
        '结算日期
        '
        Me.结算日期.Text = "结算日期"
        Me.结算日期.Width = 130
        '
        '结算备注
        '
        Me.结算备注.Text = "结算备注"
        Me.结算备注.Width = 400
        '
        'Settlement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 721)
        Me.Controls.Add(Me.PanelEx1)
        Me.DoubleBuffered = True
        Me.Name = "Settlement"
        Me.Text = "Settlement"
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        CType(Me.jsDates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jsMoneys, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        CType(Me.AdvTree1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel4.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.PanelEx2.PerformLayout()
        CType(Me.jsDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jsMoney, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
