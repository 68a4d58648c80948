<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CardManage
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CardManage))
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.序号 = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn()
        Me.卡号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.密码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.卡片额度 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.临时额度 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.还款额度 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.帐单日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.还款日 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CVV码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EffectiveDate = New DevComponents.DotNetBar.Controls.DataGridViewDateTimeInputColumn()
        Me.所属银行 = New DevComponents.DotNetBar.Controls.DataGridViewComboBoxExColumn()
        Me.备注 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProgressBarX1 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.ContextMenuBar2 = New DevComponents.DotNetBar.ContextMenuBar()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.BankComList = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.CVVBox = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.yxqMonth = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem18 = New DevComponents.Editors.ComboItem()
        Me.ComboItem19 = New DevComponents.Editors.ComboItem()
        Me.ComboItem20 = New DevComponents.Editors.ComboItem()
        Me.ComboItem21 = New DevComponents.Editors.ComboItem()
        Me.ComboItem22 = New DevComponents.Editors.ComboItem()
        Me.ComboItem23 = New DevComponents.Editors.ComboItem()
        Me.ComboItem24 = New DevComponents.Editors.ComboItem()
        Me.ComboItem25 = New DevComponents.Editors.ComboItem()
        Me.ComboItem26 = New DevComponents.Editors.ComboItem()
        Me.ComboItem27 = New DevComponents.Editors.ComboItem()
        Me.ComboItem28 = New DevComponents.Editors.ComboItem()
        Me.ComboItem29 = New DevComponents.Editors.ComboItem()
        Me.yxqYear = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.ComboItem15 = New DevComponents.Editors.ComboItem()
        Me.ComboItem16 = New DevComponents.Editors.ComboItem()
        Me.ComboItem17 = New DevComponents.Editors.ComboItem()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.BankList = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem30 = New DevComponents.Editors.ComboItem()
        Me.ComboItem31 = New DevComponents.Editors.ComboItem()
        Me.ComboItem32 = New DevComponents.Editors.ComboItem()
        Me.MarkBox = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.hkBox = New DevComponents.Editors.IntegerInput()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.zdBox = New DevComponents.Editors.IntegerInput()
        Me.hkedBox = New DevComponents.Editors.IntegerInput()
        Me.leBox = New DevComponents.Editors.IntegerInput()
        Me.edBox = New DevComponents.Editors.IntegerInput()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.PwdBox = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.CardBox = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContextMenuBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.hkBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zdBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hkedBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(724, 11)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(77, 53)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 12
        Me.ButtonX1.Text = "确定增加"
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AllowUserToDeleteRows = False
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridViewX1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewX1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewX1.ColumnHeadersHeight = 25
        Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.序号, Me.卡号, Me.密码, Me.卡片额度, Me.临时额度, Me.还款额度, Me.帐单日, Me.还款日, Me.CVV码, Me.EffectiveDate, Me.所属银行, Me.备注})
        Me.ContextMenuBar2.SetContextMenuEx(Me.DataGridViewX1, Me.ButtonItem7)
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX1.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewX1.EnableHeadersVisualStyles = False
        Me.DataGridViewX1.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridViewX1.Location = New System.Drawing.Point(1, 116)
        Me.DataGridViewX1.MultiSelect = False
        Me.DataGridViewX1.Name = "DataGridViewX1"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX1.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewX1.RowHeadersWidth = 25
        Me.DataGridViewX1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridViewX1.RowTemplate.Height = 25
        Me.DataGridViewX1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewX1.Size = New System.Drawing.Size(1184, 552)
        Me.DataGridViewX1.TabIndex = 11
        Me.DataGridViewX1.TabStop = False
        '
        '序号
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.NullValue = "0"
        Me.序号.DefaultCellStyle = DataGridViewCellStyle2
        Me.序号.HeaderText = "序号"
        Me.序号.Name = "序号"
        Me.序号.Width = 50
        '
        '卡号
        '
        Me.卡号.HeaderText = "卡号"
        Me.卡号.Name = "卡号"
        Me.卡号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.卡号.ToolTipText = "int"
        Me.卡号.Width = 170
        '
        '密码
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.密码.DefaultCellStyle = DataGridViewCellStyle3
        Me.密码.HeaderText = "密码"
        Me.密码.Name = "密码"
        Me.密码.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.密码.ToolTipText = "char"
        Me.密码.Visible = False
        Me.密码.Width = 80
        '
        '卡片额度
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.卡片额度.DefaultCellStyle = DataGridViewCellStyle11
        Me.卡片额度.HeaderText = "卡片额度"
        Me.卡片额度.Name = "卡片额度"
        Me.卡片额度.ToolTipText = "int"
        '
        '临时额度
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.临时额度.DefaultCellStyle = DataGridViewCellStyle4
        Me.临时额度.HeaderText = "临时额度"
        Me.临时额度.Name = "临时额度"
        Me.临时额度.ToolTipText = "int"
        Me.临时额度.Visible = False
        '
        '还款额度
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.还款额度.DefaultCellStyle = DataGridViewCellStyle5
        Me.还款额度.HeaderText = "还款额度"
        Me.还款额度.Name = "还款额度"
        Me.还款额度.ToolTipText = "int"
        '
        '帐单日
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.帐单日.DefaultCellStyle = DataGridViewCellStyle6
        Me.帐单日.HeaderText = "帐单日"
        Me.帐单日.Name = "帐单日"
        Me.帐单日.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.帐单日.ToolTipText = "int"
        Me.帐单日.Width = 70
        '
        '还款日
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.还款日.DefaultCellStyle = DataGridViewCellStyle7
        Me.还款日.HeaderText = "还款日"
        Me.还款日.Name = "还款日"
        Me.还款日.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.还款日.ToolTipText = "int"
        Me.还款日.Width = 70
        '
        'CVV码
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CVV码.DefaultCellStyle = DataGridViewCellStyle8
        Me.CVV码.HeaderText = "CVV码"
        Me.CVV码.Name = "CVV码"
        Me.CVV码.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CVV码.Visible = False
        Me.CVV码.Width = 80
        '
        'EffectiveDate
        '
        Me.EffectiveDate.AllowEmptyState = False
        Me.EffectiveDate.BackgroundStyle.Class = "DataGridViewDateTimeBorder"
        Me.EffectiveDate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EffectiveDate.CustomFormat = "yyyy-MM-01"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.NullValue = "2014-01-01"
        Me.EffectiveDate.DefaultCellStyle = DataGridViewCellStyle9
        Me.EffectiveDate.Format = DevComponents.Editors.eDateTimePickerFormat.Custom
        Me.EffectiveDate.HeaderText = "有效期"
        Me.EffectiveDate.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Center
        Me.EffectiveDate.MinDate = New Date(2014, 1, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.EffectiveDate.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.EffectiveDate.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EffectiveDate.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.EffectiveDate.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EffectiveDate.MonthCalendar.DisplayMonth = New Date(2014, 10, 1, 0, 0, 0, 0)
        Me.EffectiveDate.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.EffectiveDate.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.EffectiveDate.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.EffectiveDate.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EffectiveDate.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.EffectiveDate.Name = "EffectiveDate"
        Me.EffectiveDate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EffectiveDate.ShowUpDown = True
        Me.EffectiveDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EffectiveDate.ToolTipText = "date"
        Me.EffectiveDate.Width = 120
        '
        '所属银行
        '
        Me.所属银行.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.所属银行.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.所属银行.DefaultCellStyle = DataGridViewCellStyle10
        Me.所属银行.DropDownHeight = 106
        Me.所属银行.DropDownWidth = 121
        Me.所属银行.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.所属银行.HeaderText = "所属银行"
        Me.所属银行.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.所属银行.IntegralHeight = False
        Me.所属银行.ItemHeight = 16
        Me.所属银行.Items.AddRange(New Object() {"招商银行", "建设银行", "中国银行", "农业银行", "工商银行", "民生银行", "平安银行", "兴业银行", "交通银行", "光大银行", "中信银行", "华夏银行", "邮政储蓄银行", "浦东发展银行", "深圳发展银行", "广发银行", "北京银行", "南京银行", "重庆银行", "大连银行", "广州银行", "宁波银行", "杭州银行", "上海银行", "温州银行"})
        Me.所属银行.MaxDropDownItems = 20
        Me.所属银行.Name = "所属银行"
        Me.所属银行.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.所属银行.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.所属银行.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.所属银行.Width = 150
        '
        '备注
        '
        Me.备注.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.备注.HeaderText = "备注"
        Me.备注.MinimumWidth = 100
        Me.备注.Name = "备注"
        '
        'ProgressBarX1
        '
        Me.ProgressBarX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarX1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ProgressBarX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBarX1.ForeColor = System.Drawing.Color.White
        Me.ProgressBarX1.Location = New System.Drawing.Point(908, 679)
        Me.ProgressBarX1.Name = "ProgressBarX1"
        Me.ProgressBarX1.ProgressType = DevComponents.DotNetBar.eProgressItemType.Marquee
        Me.ProgressBarX1.Size = New System.Drawing.Size(274, 23)
        Me.ProgressBarX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ProgressBarX1.TabIndex = 16
        Me.ProgressBarX1.Text = "操作正在进行中，请稍候..."
        Me.ProgressBarX1.TextVisible = True
        Me.ProgressBarX1.Visible = False
        '
        'ButtonItem7
        '
        Me.ButtonItem7.AutoExpandOnClick = True
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.PopupFont = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonItem7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem8, Me.ButtonItem12, Me.ButtonItem9})
        Me.ButtonItem7.Text = "菜单"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.Image = My.Resources.Resources.change
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "刷新"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.Image = My.Resources.Resources.Edit
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Text = "新增卡片"
        Me.ButtonItem9.Visible = False
        '
        'ButtonItem12
        '
        Me.ButtonItem12.Image = My.Resources.Resources.delete
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.Text = "删除"
        '
        'ContextMenuBar2
        '
        Me.ContextMenuBar2.AntiAlias = True
        Me.ContextMenuBar2.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.ContextMenuBar2.Font = New System.Drawing.Font("Microsoft YaHei UI", 10.0!)
        Me.ContextMenuBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem7})
        Me.ContextMenuBar2.Location = New System.Drawing.Point(746, 328)
        Me.ContextMenuBar2.Name = "ContextMenuBar2"
        Me.ContextMenuBar2.Size = New System.Drawing.Size(75, 28)
        Me.ContextMenuBar2.Stretch = True
        Me.ContextMenuBar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ContextMenuBar2.TabIndex = 17
        Me.ContextMenuBar2.TabStop = False
        Me.ContextMenuBar2.Text = "ContextMenuBar2"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.ContextMenuBar2)
        Me.PanelEx1.Controls.Add(Me.GroupPanel1)
        Me.PanelEx1.Controls.Add(Me.DataGridViewX1)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(1184, 704)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 18
        Me.PanelEx1.Text = "PanelEx1"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.BankComList)
        Me.GroupPanel1.Controls.Add(Me.CVVBox)
        Me.GroupPanel1.Controls.Add(Me.yxqMonth)
        Me.GroupPanel1.Controls.Add(Me.yxqYear)
        Me.GroupPanel1.Controls.Add(Me.LabelX15)
        Me.GroupPanel1.Controls.Add(Me.ButtonX2)
        Me.GroupPanel1.Controls.Add(Me.BankList)
        Me.GroupPanel1.Controls.Add(Me.MarkBox)
        Me.GroupPanel1.Controls.Add(Me.ButtonX1)
        Me.GroupPanel1.Controls.Add(Me.LabelX12)
        Me.GroupPanel1.Controls.Add(Me.LabelX11)
        Me.GroupPanel1.Controls.Add(Me.LabelX10)
        Me.GroupPanel1.Controls.Add(Me.LabelX9)
        Me.GroupPanel1.Controls.Add(Me.hkBox)
        Me.GroupPanel1.Controls.Add(Me.LabelX8)
        Me.GroupPanel1.Controls.Add(Me.zdBox)
        Me.GroupPanel1.Controls.Add(Me.hkedBox)
        Me.GroupPanel1.Controls.Add(Me.leBox)
        Me.GroupPanel1.Controls.Add(Me.edBox)
        Me.GroupPanel1.Controls.Add(Me.LabelX7)
        Me.GroupPanel1.Controls.Add(Me.LabelX6)
        Me.GroupPanel1.Controls.Add(Me.LabelX5)
        Me.GroupPanel1.Controls.Add(Me.LabelX4)
        Me.GroupPanel1.Controls.Add(Me.PwdBox)
        Me.GroupPanel1.Controls.Add(Me.LabelX3)
        Me.GroupPanel1.Controls.Add(Me.CardBox)
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupPanel1.Location = New System.Drawing.Point(12, 6)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(1160, 103)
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
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 0
        Me.GroupPanel1.Text = "新增卡片"
        '
        'BankComList
        '
        Me.BankComList.DisplayMember = "Text"
        Me.BankComList.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BankComList.FormattingEnabled = True
        Me.BankComList.ItemHeight = 17
        Me.BankComList.Location = New System.Drawing.Point(290, 39)
        Me.BankComList.Name = "BankComList"
        Me.BankComList.Size = New System.Drawing.Size(121, 23)
        Me.BankComList.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BankComList.TabIndex = 32
        '
        'CVVBox
        '
        Me.CVVBox.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.CVVBox.Border.Class = "TextBoxBorder"
        Me.CVVBox.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CVVBox.DisabledBackColor = System.Drawing.Color.White
        Me.CVVBox.ForeColor = System.Drawing.Color.Black
        Me.CVVBox.Location = New System.Drawing.Point(1030, 31)
        Me.CVVBox.Name = "CVVBox"
        Me.CVVBox.PreventEnterBeep = True
        Me.CVVBox.Size = New System.Drawing.Size(61, 23)
        Me.CVVBox.TabIndex = 18
        Me.CVVBox.Text = "0"
        Me.CVVBox.Visible = False
        Me.CVVBox.WatermarkFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CVVBox.WatermarkText = "可不填"
        '
        'yxqMonth
        '
        Me.yxqMonth.DisplayMember = "Text"
        Me.yxqMonth.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.yxqMonth.FormattingEnabled = True
        Me.yxqMonth.ItemHeight = 17
        Me.yxqMonth.Items.AddRange(New Object() {Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21, Me.ComboItem22, Me.ComboItem23, Me.ComboItem24, Me.ComboItem25, Me.ComboItem26, Me.ComboItem27, Me.ComboItem28, Me.ComboItem29})
        Me.yxqMonth.Location = New System.Drawing.Point(85, 39)
        Me.yxqMonth.Name = "yxqMonth"
        Me.yxqMonth.Size = New System.Drawing.Size(46, 23)
        Me.yxqMonth.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.yxqMonth.TabIndex = 28
        '
        'ComboItem18
        '
        Me.ComboItem18.Text = "1"
        '
        'ComboItem19
        '
        Me.ComboItem19.Text = "2"
        '
        'ComboItem20
        '
        Me.ComboItem20.Text = "3"
        '
        'ComboItem21
        '
        Me.ComboItem21.Text = "4"
        '
        'ComboItem22
        '
        Me.ComboItem22.Text = "5"
        '
        'ComboItem23
        '
        Me.ComboItem23.Text = "6"
        '
        'ComboItem24
        '
        Me.ComboItem24.Text = "7"
        '
        'ComboItem25
        '
        Me.ComboItem25.Text = "8"
        '
        'ComboItem26
        '
        Me.ComboItem26.Text = "9"
        '
        'ComboItem27
        '
        Me.ComboItem27.Text = "10"
        '
        'ComboItem28
        '
        Me.ComboItem28.Text = "11"
        '
        'ComboItem29
        '
        Me.ComboItem29.Text = "12"
        '
        'yxqYear
        '
        Me.yxqYear.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.yxqYear.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.yxqYear.DisplayMember = "Text"
        Me.yxqYear.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.yxqYear.FormattingEnabled = True
        Me.yxqYear.ItemHeight = 17
        Me.yxqYear.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5, Me.ComboItem6, Me.ComboItem7, Me.ComboItem8, Me.ComboItem9, Me.ComboItem10, Me.ComboItem11, Me.ComboItem12, Me.ComboItem13, Me.ComboItem14, Me.ComboItem15, Me.ComboItem16, Me.ComboItem17})
        Me.yxqYear.Location = New System.Drawing.Point(147, 39)
        Me.yxqYear.Name = "yxqYear"
        Me.yxqYear.Size = New System.Drawing.Size(67, 23)
        Me.yxqYear.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.yxqYear.TabIndex = 27
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "2014"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "2015"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "2016"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "2017"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "2018"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "2019"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "2020"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "2021"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "2022"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "2023"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "2024"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "2025"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "2026"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "2027"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "2028"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "2029"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "2030"
        '
        'LabelX15
        '
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(130, 40)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(22, 23)
        Me.LabelX15.TabIndex = 31
        Me.LabelX15.Text = "/"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(1098, 45)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(53, 23)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 26
        Me.ButtonX2.Text = "关闭"
        Me.ButtonX2.Visible = False
        '
        'BankList
        '
        Me.BankList.AutoCompleteCustomSource.AddRange(New String() {"招商银行", "建设银行", "中国银行", "农业银行", "工商银行", "民生银行", "平安银行", "兴业银行", "交通银行", "光大银行", "中信银行", "华夏银行", "邮政储蓄银行", "浦东发展银行", "深圳发展银行", "广发银行", "北京银行", "南京银行", "重庆银行", "大连银行", "广州银行", "宁波银行", "杭州银行", "上海银行", "温州银行"})
        Me.BankList.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BankList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.BankList.DisplayMember = "Text"
        Me.BankList.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BankList.FormattingEnabled = True
        Me.BankList.ItemHeight = 17
        Me.BankList.Items.AddRange(New Object() {Me.ComboItem30, Me.ComboItem31, Me.ComboItem32})
        Me.BankList.Location = New System.Drawing.Point(290, 40)
        Me.BankList.Name = "BankList"
        Me.BankList.Size = New System.Drawing.Size(121, 23)
        Me.BankList.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BankList.TabIndex = 25
        '
        'ComboItem30
        '
        Me.ComboItem30.Text = "ComboItem30"
        '
        'ComboItem31
        '
        Me.ComboItem31.Text = "ComboItem31"
        '
        'ComboItem32
        '
        Me.ComboItem32.Text = "ComboItem32"
        '
        'MarkBox
        '
        Me.MarkBox.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.MarkBox.Border.Class = "TextBoxBorder"
        Me.MarkBox.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MarkBox.DisabledBackColor = System.Drawing.Color.White
        Me.MarkBox.ForeColor = System.Drawing.Color.Black
        Me.MarkBox.Location = New System.Drawing.Point(472, 40)
        Me.MarkBox.Name = "MarkBox"
        Me.MarkBox.PreventEnterBeep = True
        Me.MarkBox.Size = New System.Drawing.Size(237, 23)
        Me.MarkBox.TabIndex = 24
        '
        'LabelX12
        '
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Location = New System.Drawing.Point(426, 41)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(57, 23)
        Me.LabelX12.TabIndex = 23
        Me.LabelX12.Text = "备注："
        '
        'LabelX11
        '
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(219, 41)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(78, 23)
        Me.LabelX11.TabIndex = 21
        Me.LabelX11.Text = "所属银行："
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(2, 41)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(99, 23)
        Me.LabelX10.TabIndex = 19
        Me.LabelX10.Text = "卡有效期："
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(993, 32)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(44, 23)
        Me.LabelX9.TabIndex = 17
        Me.LabelX9.Text = "CVV："
        Me.LabelX9.Visible = False
        '
        'hkBox
        '
        '
        '
        '
        Me.hkBox.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.hkBox.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.hkBox.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.hkBox.Location = New System.Drawing.Point(666, 11)
        Me.hkBox.Name = "hkBox"
        Me.hkBox.ShowUpDown = True
        Me.hkBox.Size = New System.Drawing.Size(43, 23)
        Me.hkBox.TabIndex = 16
        '
        'LabelX8
        '
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Location = New System.Drawing.Point(609, 11)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(67, 23)
        Me.LabelX8.TabIndex = 15
        Me.LabelX8.Text = "还款日："
        '
        'zdBox
        '
        '
        '
        '
        Me.zdBox.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.zdBox.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.zdBox.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.zdBox.Location = New System.Drawing.Point(561, 11)
        Me.zdBox.Name = "zdBox"
        Me.zdBox.ShowUpDown = True
        Me.zdBox.Size = New System.Drawing.Size(43, 23)
        Me.zdBox.TabIndex = 14
        '
        'hkedBox
        '
        '
        '
        '
        Me.hkedBox.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.hkedBox.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.hkedBox.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.hkedBox.Location = New System.Drawing.Point(418, 11)
        Me.hkedBox.Name = "hkedBox"
        Me.hkedBox.ShowUpDown = True
        Me.hkedBox.Size = New System.Drawing.Size(77, 23)
        Me.hkedBox.TabIndex = 13
        '
        'leBox
        '
        '
        '
        '
        Me.leBox.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.leBox.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.leBox.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.leBox.Location = New System.Drawing.Point(893, 7)
        Me.leBox.Name = "leBox"
        Me.leBox.ShowUpDown = True
        Me.leBox.Size = New System.Drawing.Size(77, 23)
        Me.leBox.TabIndex = 12
        Me.leBox.Visible = False
        '
        'edBox
        '
        '
        '
        '
        Me.edBox.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.edBox.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.edBox.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.edBox.Location = New System.Drawing.Point(264, 11)
        Me.edBox.Name = "edBox"
        Me.edBox.ShowUpDown = True
        Me.edBox.Size = New System.Drawing.Size(77, 23)
        Me.edBox.TabIndex = 11
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(501, 11)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(72, 23)
        Me.LabelX7.TabIndex = 10
        Me.LabelX7.Text = "帐单日："
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(346, 11)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(80, 23)
        Me.LabelX6.TabIndex = 8
        Me.LabelX6.Text = "还款额度："
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(852, 8)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(49, 23)
        Me.LabelX5.TabIndex = 6
        Me.LabelX5.Text = "临额："
        Me.LabelX5.Visible = False
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(221, 11)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(48, 23)
        Me.LabelX4.TabIndex = 4
        Me.LabelX4.Text = "额度："
        '
        'PwdBox
        '
        Me.PwdBox.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.PwdBox.Border.Class = "TextBoxBorder"
        Me.PwdBox.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PwdBox.DisabledBackColor = System.Drawing.Color.White
        Me.PwdBox.ForeColor = System.Drawing.Color.Black
        Me.PwdBox.Location = New System.Drawing.Point(1034, 2)
        Me.PwdBox.Name = "PwdBox"
        Me.PwdBox.PreventEnterBeep = True
        Me.PwdBox.Size = New System.Drawing.Size(59, 23)
        Me.PwdBox.TabIndex = 3
        Me.PwdBox.Text = "0"
        Me.PwdBox.Visible = False
        Me.PwdBox.WatermarkFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PwdBox.WatermarkImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.PwdBox.WatermarkText = "可不填"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(993, 3)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(50, 23)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "密码："
        Me.LabelX3.Visible = False
        '
        'CardBox
        '
        Me.CardBox.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.CardBox.Border.Class = "TextBoxBorder"
        Me.CardBox.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CardBox.DisabledBackColor = System.Drawing.Color.White
        Me.CardBox.ForeColor = System.Drawing.Color.Black
        Me.CardBox.Location = New System.Drawing.Point(58, 11)
        Me.CardBox.Name = "CardBox"
        Me.CardBox.PreventEnterBeep = True
        Me.CardBox.Size = New System.Drawing.Size(156, 23)
        Me.CardBox.TabIndex = 1
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(14, 12)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(49, 23)
        Me.LabelX2.TabIndex = 0
        Me.LabelX2.Text = "卡号："
        '
        'LabelX1
        '
        Me.LabelX1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelX1.Image = My.Resources.Resources.dp2
        Me.LabelX1.Location = New System.Drawing.Point(0, 680)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(847, 23)
        Me.LabelX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.LabelX1.TabIndex = 13
        '
        'CardManage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 704)
        Me.Controls.Add(Me.ProgressBarX1)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.PanelEx1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CardManage"
        Me.Text = "CardManage"
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContextMenuBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        CType(Me.hkBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.zdBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hkedBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DataGridViewX1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ProgressBarX1 As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ContextMenuBar2 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents CardBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PwdBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents hkedBox As DevComponents.Editors.IntegerInput
    Friend WithEvents leBox As DevComponents.Editors.IntegerInput
    Friend WithEvents edBox As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CVVBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents hkBox As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents zdBox As DevComponents.Editors.IntegerInput
    Friend WithEvents MarkBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents BankList As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents yxqMonth As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem18 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem19 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem20 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem21 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem22 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem23 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem24 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem25 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem26 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem27 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem28 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem29 As DevComponents.Editors.ComboItem
    Friend WithEvents yxqYear As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem8 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem9 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem10 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem11 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem12 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem13 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem14 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem15 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem16 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem17 As DevComponents.Editors.ComboItem
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents BankComList As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem30 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem31 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem32 As DevComponents.Editors.ComboItem
    Friend WithEvents 序号 As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents 卡号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 密码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 卡片额度 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 临时额度 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 还款额度 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 帐单日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 还款日 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CVV码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EffectiveDate As DevComponents.DotNetBar.Controls.DataGridViewDateTimeInputColumn
    Friend WithEvents 所属银行 As DevComponents.DotNetBar.Controls.DataGridViewComboBoxExColumn
    Friend WithEvents 备注 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
