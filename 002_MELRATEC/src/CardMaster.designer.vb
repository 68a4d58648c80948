Partial Class CardMaster
    Inherits DevComponents.DotNetBar.OfficeForm

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.ComboBoxEx2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.KeyWord = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.ComboBoxEx3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SuperDataGrid = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.CardBox = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.edBox = New DevComponents.Editors.IntegerInput()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.hkedBox = New DevComponents.Editors.IntegerInput()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.zdBox = New DevComponents.Editors.IntegerInput()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.hkBox = New DevComponents.Editors.IntegerInput()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.yxqYear = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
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
        Me.ComboItem30 = New DevComponents.Editors.ComboItem()
        Me.ComboItem31 = New DevComponents.Editors.ComboItem()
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
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.BankComList = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.ContextMenuBar1 = New DevComponents.DotNetBar.ContextMenuBar()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ContextMenuBar2 = New DevComponents.DotNetBar.ContextMenuBar()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.SuspendLayout()
        '
        'PanelEx1
        '
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(1200, 110)
        Me.PanelEx1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelEx1.Controls.Add(Me.GroupPanel1)
        Me.PanelEx1.Controls.Add(Me.ButtonX7)
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Location = New System.Drawing.Point(5, 3)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(1000, 102)
        Me.GroupPanel1.Text = "客户"
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.Controls.Add(Me.ComboBoxEx2)
        Me.GroupPanel1.Controls.Add(Me.KeyWord)
        Me.GroupPanel1.Controls.Add(Me.ButtonX2)
        Me.GroupPanel1.Controls.Add(Me.ButtonX3)
        Me.GroupPanel1.Controls.Add(Me.LabelX3)
        Me.GroupPanel1.Controls.Add(Me.TextBoxX1)
        Me.GroupPanel1.Controls.Add(Me.LabelX4)
        Me.GroupPanel1.Controls.Add(Me.TextBoxX2)
        Me.GroupPanel1.Controls.Add(Me.LabelX5)
        Me.GroupPanel1.Controls.Add(Me.TextBoxX3)
        Me.GroupPanel1.Controls.Add(Me.LabelX6)
        Me.GroupPanel1.Controls.Add(Me.ComboBoxEx3)
        Me.GroupPanel1.Controls.Add(Me.ButtonX1)
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(10, 22)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(45, 23)
        Me.LabelX2.Text = "查找："
        '
        'ComboBoxEx2
        '
        Me.ComboBoxEx2.Location = New System.Drawing.Point(55, 22)
        Me.ComboBoxEx2.Name = "ComboBoxEx2"
        Me.ComboBoxEx2.Size = New System.Drawing.Size(100, 23)
        Me.ComboBoxEx2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEx2.Items.AddRange(New Object() {Me.ComboItem4, Me.ComboItem5})
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "客户姓名"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "卡号"
        '
        'KeyWord
        '
        Me.KeyWord.Location = New System.Drawing.Point(160, 22)
        Me.KeyWord.Name = "KeyWord"
        Me.KeyWord.Size = New System.Drawing.Size(200, 23)
        '
        'ButtonX2
        '
        Me.ButtonX2.Location = New System.Drawing.Point(370, 20)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(80, 27)
        Me.ButtonX2.Text = "搜 索"
        '
        'ButtonX3
        '
        Me.ButtonX3.Location = New System.Drawing.Point(455, 20)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(80, 27)
        Me.ButtonX3.Text = "显示全部"
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(10, 62)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(45, 23)
        Me.LabelX3.Text = "姓名："
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Location = New System.Drawing.Point(55, 62)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(120, 23)
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(185, 62)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(45, 23)
        Me.LabelX4.Text = "电话："
        '
        'TextBoxX2
        '
        Me.TextBoxX2.Location = New System.Drawing.Point(230, 62)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.Size = New System.Drawing.Size(130, 23)
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(370, 62)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(45, 23)
        Me.LabelX5.Text = "备注："
        '
        'TextBoxX3
        '
        Me.TextBoxX3.Location = New System.Drawing.Point(415, 62)
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.Size = New System.Drawing.Size(200, 23)
        '
        'LabelX6
        '
        Me.LabelX6.Location = New System.Drawing.Point(625, 62)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(45, 23)
        Me.LabelX6.Text = "销售："
        '
        'ComboBoxEx3
        '
        Me.ComboBoxEx3.Location = New System.Drawing.Point(670, 62)
        Me.ComboBoxEx3.Name = "ComboBoxEx3"
        Me.ComboBoxEx3.Size = New System.Drawing.Size(130, 23)
        Me.ComboBoxEx3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'ButtonX1
        '
        Me.ButtonX1.Location = New System.Drawing.Point(810, 58)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(90, 30)
        Me.ButtonX1.Text = "增加客户"
        '
        'ButtonX7
        '
        Me.ButtonX7.Location = New System.Drawing.Point(1015, 30)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(170, 50)
        Me.ButtonX7.Text = "导出客户及卡片"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 112)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Size = New System.Drawing.Size(1200, 608)
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer1.SplitterDistance = 280
        Me.SplitContainer1.Panel1.Controls.Add(Me.SuperDataGrid)
        Me.SplitContainer1.Panel2.Controls.Add(Me.SuperGridControl1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PanelEx2)
        '
        'SuperDataGrid
        '
        Me.SuperDataGrid.Name = "SuperDataGrid"
        Me.SuperDataGrid.AllowUserToAddRows = False
        Me.SuperDataGrid.AllowUserToDeleteRows = False
        Me.SuperDataGrid.ReadOnly = True
        Me.SuperDataGrid.MultiSelect = False
        Me.SuperDataGrid.RowHeadersWidth = 25
        Me.SuperDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SuperDataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SuperDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'PanelEx2
        '
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx2.Size = New System.Drawing.Size(1200, 72)
        Me.PanelEx2.Controls.Add(Me.LabelX15)
        Me.PanelEx2.Controls.Add(Me.LabelX17)
        Me.PanelEx2.Controls.Add(Me.CardBox)
        Me.PanelEx2.Controls.Add(Me.LabelX1)
        Me.PanelEx2.Controls.Add(Me.edBox)
        Me.PanelEx2.Controls.Add(Me.LabelX14)
        Me.PanelEx2.Controls.Add(Me.hkedBox)
        Me.PanelEx2.Controls.Add(Me.LabelX7)
        Me.PanelEx2.Controls.Add(Me.zdBox)
        Me.PanelEx2.Controls.Add(Me.LabelX8)
        Me.PanelEx2.Controls.Add(Me.hkBox)
        Me.PanelEx2.Controls.Add(Me.LabelX10)
        Me.PanelEx2.Controls.Add(Me.yxqYear)
        Me.PanelEx2.Controls.Add(Me.yxqMonth)
        Me.PanelEx2.Controls.Add(Me.LabelX11)
        Me.PanelEx2.Controls.Add(Me.BankComList)
        Me.PanelEx2.Controls.Add(Me.ButtonX5)
        '
        'LabelX15
        '
        Me.LabelX15.Location = New System.Drawing.Point(10, 5)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(600, 23)
        Me.LabelX15.Text = "为选中的客户增加卡片："
        '
        'LabelX17
        '
        Me.LabelX17.Location = New System.Drawing.Point(10, 38)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(45, 23)
        Me.LabelX17.Text = "卡号："
        '
        'CardBox
        '
        Me.CardBox.Location = New System.Drawing.Point(55, 38)
        Me.CardBox.Name = "CardBox"
        Me.CardBox.Size = New System.Drawing.Size(160, 23)
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(222, 38)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(70, 23)
        Me.LabelX1.Text = "卡片额度："
        '
        'edBox
        '
        Me.edBox.Location = New System.Drawing.Point(292, 38)
        Me.edBox.Name = "edBox"
        Me.edBox.Size = New System.Drawing.Size(80, 23)
        '
        'LabelX14
        '
        Me.LabelX14.Location = New System.Drawing.Point(380, 38)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(70, 23)
        Me.LabelX14.Text = "还款额度："
        '
        'hkedBox
        '
        Me.hkedBox.Location = New System.Drawing.Point(450, 38)
        Me.hkedBox.Name = "hkedBox"
        Me.hkedBox.Size = New System.Drawing.Size(80, 23)
        '
        'LabelX7
        '
        Me.LabelX7.Location = New System.Drawing.Point(538, 38)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(55, 23)
        Me.LabelX7.Text = "帐单日："
        '
        'zdBox
        '
        Me.zdBox.Location = New System.Drawing.Point(593, 38)
        Me.zdBox.Name = "zdBox"
        Me.zdBox.Size = New System.Drawing.Size(50, 23)
        '
        'LabelX8
        '
        Me.LabelX8.Location = New System.Drawing.Point(650, 38)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(55, 23)
        Me.LabelX8.Text = "还款日："
        '
        'hkBox
        '
        Me.hkBox.Location = New System.Drawing.Point(705, 38)
        Me.hkBox.Name = "hkBox"
        Me.hkBox.Size = New System.Drawing.Size(50, 23)
        '
        'LabelX10
        '
        Me.LabelX10.Location = New System.Drawing.Point(762, 38)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(55, 23)
        Me.LabelX10.Text = "有效期："
        '
        'yxqYear
        '
        Me.yxqYear.Location = New System.Drawing.Point(817, 38)
        Me.yxqYear.Name = "yxqYear"
        Me.yxqYear.Size = New System.Drawing.Size(65, 23)
        Me.yxqYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.yxqYear.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem6, Me.ComboItem7, Me.ComboItem8, Me.ComboItem9, Me.ComboItem10, Me.ComboItem11, Me.ComboItem12, Me.ComboItem13, Me.ComboItem14, Me.ComboItem15, Me.ComboItem16, Me.ComboItem17, Me.ComboItem30, Me.ComboItem31})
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
        'ComboItem6
        '
        Me.ComboItem6.Text = "2017"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "2018"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "2019"
        '
        'ComboItem9
        '
        Me.ComboItem9.Text = "2020"
        '
        'ComboItem10
        '
        Me.ComboItem10.Text = "2021"
        '
        'ComboItem11
        '
        Me.ComboItem11.Text = "2022"
        '
        'ComboItem12
        '
        Me.ComboItem12.Text = "2023"
        '
        'ComboItem13
        '
        Me.ComboItem13.Text = "2024"
        '
        'ComboItem14
        '
        Me.ComboItem14.Text = "2025"
        '
        'ComboItem15
        '
        Me.ComboItem15.Text = "2026"
        '
        'ComboItem16
        '
        Me.ComboItem16.Text = "2027"
        '
        'ComboItem17
        '
        Me.ComboItem17.Text = "2028"
        '
        'ComboItem30
        '
        Me.ComboItem30.Text = "2029"
        '
        'ComboItem31
        '
        Me.ComboItem31.Text = "2030"
        '
        'yxqMonth
        '
        Me.yxqMonth.Location = New System.Drawing.Point(885, 38)
        Me.yxqMonth.Name = "yxqMonth"
        Me.yxqMonth.Size = New System.Drawing.Size(45, 23)
        Me.yxqMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.yxqMonth.Items.AddRange(New Object() {Me.ComboItem18, Me.ComboItem19, Me.ComboItem20, Me.ComboItem21, Me.ComboItem22, Me.ComboItem23, Me.ComboItem24, Me.ComboItem25, Me.ComboItem26, Me.ComboItem27, Me.ComboItem28, Me.ComboItem29})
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
        'LabelX11
        '
        Me.LabelX11.Location = New System.Drawing.Point(937, 38)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(45, 23)
        Me.LabelX11.Text = "银行："
        '
        'BankComList
        '
        Me.BankComList.Location = New System.Drawing.Point(982, 38)
        Me.BankComList.Name = "BankComList"
        Me.BankComList.Size = New System.Drawing.Size(110, 23)
        '
        'ButtonX5
        '
        Me.ButtonX5.Location = New System.Drawing.Point(1100, 34)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(90, 30)
        Me.ButtonX5.Text = "增加卡片"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.AllowUserToAddRows = False
        Me.SuperGridControl1.AllowUserToDeleteRows = False
        Me.SuperGridControl1.ReadOnly = True
        Me.SuperGridControl1.MultiSelect = False
        Me.SuperGridControl1.RowHeadersWidth = 25
        Me.SuperGridControl1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SuperGridControl1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'ContextMenuBar1
        '
        Me.ContextMenuBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1})
        Me.ContextMenuBar1.Name = "ContextMenuBar1"
        Me.ButtonItem1.AutoExpandOnClick = True
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.ButtonItem4})
        Me.ButtonItem1.Text = "菜单"
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "卡片管理"
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "删除客户"
        Me.ContextMenuBar1.SetContextMenuEx(Me.SuperDataGrid, Me.ButtonItem1)
        '
        'ContextMenuBar2
        '
        Me.ContextMenuBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem3})
        Me.ContextMenuBar2.Name = "ContextMenuBar2"
        Me.ButtonItem3.AutoExpandOnClick = True
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem5, Me.ButtonItem6})
        Me.ButtonItem3.Text = "菜单"
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "交易管理"
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "删除卡片"
        Me.ContextMenuBar2.SetContextMenuEx(Me.SuperGridControl1, Me.ButtonItem3)
        '
        'CardMaster
        '
        Me.ClientSize = New System.Drawing.Size(1200, 720)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ContextMenuBar1)
        Me.Controls.Add(Me.ContextMenuBar2)
        Me.Name = "CardMaster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "客户及卡片"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ComboBoxEx2 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents KeyWord As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ComboBoxEx3 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SuperDataGrid As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents BankComList As DevComponents.DotNetBar.Controls.ComboBoxEx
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
    Friend WithEvents ComboItem30 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem31 As DevComponents.Editors.ComboItem
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents hkBox As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents zdBox As DevComponents.Editors.IntegerInput
    Friend WithEvents hkedBox As DevComponents.Editors.IntegerInput
    Friend WithEvents edBox As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CardBox As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ContextMenuBar2 As DevComponents.DotNetBar.ContextMenuBar
End Class
