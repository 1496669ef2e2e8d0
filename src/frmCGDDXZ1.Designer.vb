<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCGDDXZ1
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container
        Dim Label1 As System.Windows.Forms.Label
        Dim CGDDIDLabel As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim DateOnLabel As System.Windows.Forms.Label
        Dim LXLabel As System.Windows.Forms.Label
        Dim CKLabel As System.Windows.Forms.Label
        Dim EmployeeLabel As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim GYSLabel As System.Windows.Forms.Label
        Dim HTBHLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim JHFSLabel As System.Windows.Forms.Label
        Dim JHSJLabel As System.Windows.Forms.Label
        Dim JHAddressLabel As System.Windows.Forms.Label
        Dim FKYDLabel As System.Windows.Forms.Label
        Dim ZFFSLabel As System.Windows.Forms.Label
        Dim SFKPLabel As System.Windows.Forms.Label
        Dim FPLXLabel As System.Windows.Forms.Label
        Dim JSFSLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCGDDXZ1))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.CGDDBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CGDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet3 = New drabeDex.drabeDexDataSet3
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.BHTextBox = New System.Windows.Forms.TextBox
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.LXComboBox = New System.Windows.Forms.ComboBox
        Me.CKComboBox = New System.Windows.Forms.ComboBox
        Me.EmployeeComboBox = New System.Windows.Forms.ComboBox
        Me.BMComboBox = New System.Windows.Forms.ComboBox
        Me.StatusTextBox = New System.Windows.Forms.TextBox
        Me.GYSComboBox = New System.Windows.Forms.ComboBox
        Me.HTBHTextBox = New System.Windows.Forms.TextBox
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.JHFSComboBox = New System.Windows.Forms.ComboBox
        Me.JHSJDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.JHAddressTextBox = New System.Windows.Forms.TextBox
        Me.FKYDTextBox = New System.Windows.Forms.TextBox
        Me.ZFFSComboBox = New System.Windows.Forms.ComboBox
        Me.SFKPComboBox = New System.Windows.Forms.ComboBox
        Me.FPLXComboBox = New System.Windows.Forms.ComboBox
        Me.JSFSComboBox = New System.Windows.Forms.ComboBox
        Me.PriceTextBox = New System.Windows.Forms.TextBox
        Me.DescriTextBox = New System.Windows.Forms.TextBox
        Me.CGDDIDTextBox = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.CGDDDataGridView1 = New System.Windows.Forms.DataGridView
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HTBHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EmployeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GYSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZFFSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CGDDTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.CGDDTableAdapter
        Label1 = New System.Windows.Forms.Label
        CGDDIDLabel = New System.Windows.Forms.Label
        BHLabel = New System.Windows.Forms.Label
        DateOnLabel = New System.Windows.Forms.Label
        LXLabel = New System.Windows.Forms.Label
        CKLabel = New System.Windows.Forms.Label
        EmployeeLabel = New System.Windows.Forms.Label
        BMLabel = New System.Windows.Forms.Label
        GYSLabel = New System.Windows.Forms.Label
        HTBHLabel = New System.Windows.Forms.Label
        PhoneLabel = New System.Windows.Forms.Label
        JHFSLabel = New System.Windows.Forms.Label
        JHSJLabel = New System.Windows.Forms.Label
        JHAddressLabel = New System.Windows.Forms.Label
        FKYDLabel = New System.Windows.Forms.Label
        ZFFSLabel = New System.Windows.Forms.Label
        SFKPLabel = New System.Windows.Forms.Label
        FPLXLabel = New System.Windows.Forms.Label
        JSFSLabel = New System.Windows.Forms.Label
        PriceLabel = New System.Windows.Forms.Label
        DescriLabel = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        Me.CGDDBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(353, 228)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(29, 12)
        Label1.TabIndex = 86
        Label1.Text = "状态"
        '
        'CGDDIDLabel
        '
        CGDDIDLabel.AutoSize = True
        CGDDIDLabel.Location = New System.Drawing.Point(86, 308)
        CGDDIDLabel.Name = "CGDDIDLabel"
        CGDDIDLabel.Size = New System.Drawing.Size(47, 12)
        CGDDIDLabel.TabIndex = 0
        CGDDIDLabel.Text = "CGDDID:"
        CGDDIDLabel.Visible = False
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(17, 14)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(65, 12)
        BHLabel.TabIndex = 2
        BHLabel.Text = "采购单编号"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(17, 42)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(53, 12)
        DateOnLabel.TabIndex = 4
        DateOnLabel.Text = "采购时间"
        '
        'LXLabel
        '
        LXLabel.AutoSize = True
        LXLabel.Location = New System.Drawing.Point(17, 68)
        LXLabel.Name = "LXLabel"
        LXLabel.Size = New System.Drawing.Size(53, 12)
        LXLabel.TabIndex = 6
        LXLabel.Text = "采购类型"
        '
        'CKLabel
        '
        CKLabel.AutoSize = True
        CKLabel.Location = New System.Drawing.Point(17, 124)
        CKLabel.Name = "CKLabel"
        CKLabel.Size = New System.Drawing.Size(29, 12)
        CKLabel.TabIndex = 8
        CKLabel.Text = "仓库"
        '
        'EmployeeLabel
        '
        EmployeeLabel.AutoSize = True
        EmployeeLabel.Location = New System.Drawing.Point(17, 150)
        EmployeeLabel.Name = "EmployeeLabel"
        EmployeeLabel.Size = New System.Drawing.Size(41, 12)
        EmployeeLabel.TabIndex = 10
        EmployeeLabel.Text = "经办人"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(353, 148)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(29, 12)
        BMLabel.TabIndex = 12
        BMLabel.Text = "部门"
        '
        'GYSLabel
        '
        GYSLabel.AutoSize = True
        GYSLabel.Location = New System.Drawing.Point(17, 95)
        GYSLabel.Name = "GYSLabel"
        GYSLabel.Size = New System.Drawing.Size(41, 12)
        GYSLabel.TabIndex = 16
        GYSLabel.Text = "供应商"
        '
        'HTBHLabel
        '
        HTBHLabel.AutoSize = True
        HTBHLabel.Location = New System.Drawing.Point(353, 14)
        HTBHLabel.Name = "HTBHLabel"
        HTBHLabel.Size = New System.Drawing.Size(53, 12)
        HTBHLabel.TabIndex = 20
        HTBHLabel.Text = "合同编号"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(353, 95)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(29, 12)
        PhoneLabel.TabIndex = 22
        PhoneLabel.Text = "电话"
        '
        'JHFSLabel
        '
        JHFSLabel.AutoSize = True
        JHFSLabel.Location = New System.Drawing.Point(17, 228)
        JHFSLabel.Name = "JHFSLabel"
        JHFSLabel.Size = New System.Drawing.Size(53, 12)
        JHFSLabel.TabIndex = 24
        JHFSLabel.Text = "交货方式"
        '
        'JHSJLabel
        '
        JHSJLabel.AutoSize = True
        JHSJLabel.Location = New System.Drawing.Point(353, 42)
        JHSJLabel.Name = "JHSJLabel"
        JHSJLabel.Size = New System.Drawing.Size(53, 12)
        JHSJLabel.TabIndex = 26
        JHSJLabel.Text = "交货时间"
        '
        'JHAddressLabel
        '
        JHAddressLabel.AutoSize = True
        JHAddressLabel.Location = New System.Drawing.Point(353, 68)
        JHAddressLabel.Name = "JHAddressLabel"
        JHAddressLabel.Size = New System.Drawing.Size(53, 12)
        JHAddressLabel.TabIndex = 28
        JHAddressLabel.Text = "交货地点"
        '
        'FKYDLabel
        '
        FKYDLabel.AutoSize = True
        FKYDLabel.Location = New System.Drawing.Point(17, 254)
        FKYDLabel.Name = "FKYDLabel"
        FKYDLabel.Size = New System.Drawing.Size(53, 12)
        FKYDLabel.TabIndex = 30
        FKYDLabel.Text = "付款约定"
        '
        'ZFFSLabel
        '
        ZFFSLabel.AutoSize = True
        ZFFSLabel.Location = New System.Drawing.Point(17, 202)
        ZFFSLabel.Name = "ZFFSLabel"
        ZFFSLabel.Size = New System.Drawing.Size(53, 12)
        ZFFSLabel.TabIndex = 32
        ZFFSLabel.Text = "支付方式"
        '
        'SFKPLabel
        '
        SFKPLabel.AutoSize = True
        SFKPLabel.Location = New System.Drawing.Point(17, 176)
        SFKPLabel.Name = "SFKPLabel"
        SFKPLabel.Size = New System.Drawing.Size(53, 12)
        SFKPLabel.TabIndex = 34
        SFKPLabel.Text = "是否开票"
        '
        'FPLXLabel
        '
        FPLXLabel.AutoSize = True
        FPLXLabel.Location = New System.Drawing.Point(353, 176)
        FPLXLabel.Name = "FPLXLabel"
        FPLXLabel.Size = New System.Drawing.Size(53, 12)
        FPLXLabel.TabIndex = 36
        FPLXLabel.Text = "发票类型"
        '
        'JSFSLabel
        '
        JSFSLabel.AutoSize = True
        JSFSLabel.Location = New System.Drawing.Point(353, 202)
        JSFSLabel.Name = "JSFSLabel"
        JSFSLabel.Size = New System.Drawing.Size(53, 12)
        JSFSLabel.TabIndex = 38
        JSFSLabel.Text = "结款方式"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(353, 121)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(41, 12)
        PriceLabel.TabIndex = 40
        PriceLabel.Text = "总金额"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(17, 281)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 42
        DescriLabel.Text = "备注"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(698, 43)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 33
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(53, 40)
        Me.ToolStripLabel1.Text = "查询条件"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "采购订单号", "合同编号", "供应商", "采购类型", "仓库"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(101, 43)
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.DropDownWidth = 55
        Me.ToolStripComboBox2.Items.AddRange(New Object() {">", ">=", "=", "<", "<="})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(75, 43)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(60, 43)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.Sherlock
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(33, 40)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.appico
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(33, 40)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'CGDDBindingNavigator
        '
        Me.CGDDBindingNavigator.AddNewItem = Nothing
        Me.CGDDBindingNavigator.AutoSize = False
        Me.CGDDBindingNavigator.BackColor = System.Drawing.Color.Gainsboro
        Me.CGDDBindingNavigator.BindingSource = Me.CGDDBindingSource
        Me.CGDDBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CGDDBindingNavigator.DeleteItem = Nothing
        Me.CGDDBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.CGDDBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.CGDDBindingNavigator.Location = New System.Drawing.Point(0, 43)
        Me.CGDDBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CGDDBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CGDDBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CGDDBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CGDDBindingNavigator.Name = "CGDDBindingNavigator"
        Me.CGDDBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CGDDBindingNavigator.Size = New System.Drawing.Size(46, 466)
        Me.CGDDBindingNavigator.TabIndex = 119
        Me.CGDDBindingNavigator.Text = "BindingNavigator1"
        '
        'CGDDBindingSource
        '
        Me.CGDDBindingSource.DataMember = "CGDD"
        Me.CGDDBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'DrabeDexDataSet3
        '
        Me.DrabeDexDataSet3.DataSetName = "drabeDexDataSet3"
        Me.DrabeDexDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 12)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(44, 20)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(44, 20)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(44, 6)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(44, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(44, 20)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(44, 20)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(44, 6)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(46, 43)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(652, 466)
        Me.TabControl1.TabIndex = 120
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Label1)
        Me.TabPage1.Controls.Add(Me.BHTextBox)
        Me.TabPage1.Controls.Add(Me.DateOnDateTimePicker)
        Me.TabPage1.Controls.Add(Me.LXComboBox)
        Me.TabPage1.Controls.Add(Me.CKComboBox)
        Me.TabPage1.Controls.Add(Me.EmployeeComboBox)
        Me.TabPage1.Controls.Add(Me.BMComboBox)
        Me.TabPage1.Controls.Add(Me.StatusTextBox)
        Me.TabPage1.Controls.Add(Me.GYSComboBox)
        Me.TabPage1.Controls.Add(Me.HTBHTextBox)
        Me.TabPage1.Controls.Add(Me.PhoneTextBox)
        Me.TabPage1.Controls.Add(Me.JHFSComboBox)
        Me.TabPage1.Controls.Add(Me.JHSJDateTimePicker)
        Me.TabPage1.Controls.Add(Me.JHAddressTextBox)
        Me.TabPage1.Controls.Add(Me.FKYDTextBox)
        Me.TabPage1.Controls.Add(Me.ZFFSComboBox)
        Me.TabPage1.Controls.Add(Me.SFKPComboBox)
        Me.TabPage1.Controls.Add(Me.FPLXComboBox)
        Me.TabPage1.Controls.Add(Me.JSFSComboBox)
        Me.TabPage1.Controls.Add(Me.PriceTextBox)
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(CGDDIDLabel)
        Me.TabPage1.Controls.Add(BHLabel)
        Me.TabPage1.Controls.Add(DateOnLabel)
        Me.TabPage1.Controls.Add(LXLabel)
        Me.TabPage1.Controls.Add(CKLabel)
        Me.TabPage1.Controls.Add(EmployeeLabel)
        Me.TabPage1.Controls.Add(BMLabel)
        Me.TabPage1.Controls.Add(GYSLabel)
        Me.TabPage1.Controls.Add(HTBHLabel)
        Me.TabPage1.Controls.Add(PhoneLabel)
        Me.TabPage1.Controls.Add(JHFSLabel)
        Me.TabPage1.Controls.Add(JHSJLabel)
        Me.TabPage1.Controls.Add(JHAddressLabel)
        Me.TabPage1.Controls.Add(FKYDLabel)
        Me.TabPage1.Controls.Add(ZFFSLabel)
        Me.TabPage1.Controls.Add(SFKPLabel)
        Me.TabPage1.Controls.Add(FPLXLabel)
        Me.TabPage1.Controls.Add(JSFSLabel)
        Me.TabPage1.Controls.Add(PriceLabel)
        Me.TabPage1.Controls.Add(DescriLabel)
        Me.TabPage1.Controls.Add(Me.CGDDIDTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(644, 441)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细信息"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(403, 308)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 119
        Me.Button2.Text = "离开"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(528, 308)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 118
        Me.Button1.Text = "选择"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "BH", True))
        Me.BHTextBox.Enabled = False
        Me.BHTextBox.Location = New System.Drawing.Point(88, 8)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BHTextBox.TabIndex = 45
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "DateOn", True))
        Me.DateOnDateTimePicker.Enabled = False
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(88, 36)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DateOnDateTimePicker.TabIndex = 47
        '
        'LXComboBox
        '
        Me.LXComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "LX", True))
        Me.LXComboBox.Enabled = False
        Me.LXComboBox.FormattingEnabled = True
        Me.LXComboBox.Location = New System.Drawing.Point(88, 64)
        Me.LXComboBox.Name = "LXComboBox"
        Me.LXComboBox.Size = New System.Drawing.Size(200, 20)
        Me.LXComboBox.TabIndex = 49
        '
        'CKComboBox
        '
        Me.CKComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "CK", True))
        Me.CKComboBox.Enabled = False
        Me.CKComboBox.FormattingEnabled = True
        Me.CKComboBox.Location = New System.Drawing.Point(88, 121)
        Me.CKComboBox.Name = "CKComboBox"
        Me.CKComboBox.Size = New System.Drawing.Size(200, 20)
        Me.CKComboBox.TabIndex = 51
        '
        'EmployeeComboBox
        '
        Me.EmployeeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Employee", True))
        Me.EmployeeComboBox.Enabled = False
        Me.EmployeeComboBox.FormattingEnabled = True
        Me.EmployeeComboBox.Location = New System.Drawing.Point(88, 147)
        Me.EmployeeComboBox.Name = "EmployeeComboBox"
        Me.EmployeeComboBox.Size = New System.Drawing.Size(200, 20)
        Me.EmployeeComboBox.TabIndex = 53
        '
        'BMComboBox
        '
        Me.BMComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "BM", True))
        Me.BMComboBox.Enabled = False
        Me.BMComboBox.FormattingEnabled = True
        Me.BMComboBox.Location = New System.Drawing.Point(424, 145)
        Me.BMComboBox.Name = "BMComboBox"
        Me.BMComboBox.Size = New System.Drawing.Size(200, 20)
        Me.BMComboBox.TabIndex = 55
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Status", True))
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.Location = New System.Drawing.Point(424, 225)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(200, 21)
        Me.StatusTextBox.TabIndex = 57
        '
        'GYSComboBox
        '
        Me.GYSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "GYS", True))
        Me.GYSComboBox.Enabled = False
        Me.GYSComboBox.FormattingEnabled = True
        Me.GYSComboBox.Location = New System.Drawing.Point(88, 92)
        Me.GYSComboBox.Name = "GYSComboBox"
        Me.GYSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.GYSComboBox.TabIndex = 59
        '
        'HTBHTextBox
        '
        Me.HTBHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "HTBH", True))
        Me.HTBHTextBox.Enabled = False
        Me.HTBHTextBox.Location = New System.Drawing.Point(424, 8)
        Me.HTBHTextBox.Name = "HTBHTextBox"
        Me.HTBHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.HTBHTextBox.TabIndex = 63
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Phone", True))
        Me.PhoneTextBox.Enabled = False
        Me.PhoneTextBox.Location = New System.Drawing.Point(424, 92)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(200, 21)
        Me.PhoneTextBox.TabIndex = 65
        '
        'JHFSComboBox
        '
        Me.JHFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "JHFS", True))
        Me.JHFSComboBox.Enabled = False
        Me.JHFSComboBox.FormattingEnabled = True
        Me.JHFSComboBox.Location = New System.Drawing.Point(88, 226)
        Me.JHFSComboBox.Name = "JHFSComboBox"
        Me.JHFSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.JHFSComboBox.TabIndex = 67
        '
        'JHSJDateTimePicker
        '
        Me.JHSJDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "JHSJ", True))
        Me.JHSJDateTimePicker.Enabled = False
        Me.JHSJDateTimePicker.Location = New System.Drawing.Point(424, 36)
        Me.JHSJDateTimePicker.Name = "JHSJDateTimePicker"
        Me.JHSJDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.JHSJDateTimePicker.TabIndex = 69
        '
        'JHAddressTextBox
        '
        Me.JHAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Address", True))
        Me.JHAddressTextBox.Enabled = False
        Me.JHAddressTextBox.Location = New System.Drawing.Point(424, 65)
        Me.JHAddressTextBox.Name = "JHAddressTextBox"
        Me.JHAddressTextBox.Size = New System.Drawing.Size(200, 21)
        Me.JHAddressTextBox.TabIndex = 71
        '
        'FKYDTextBox
        '
        Me.FKYDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "FKYD", True))
        Me.FKYDTextBox.Enabled = False
        Me.FKYDTextBox.Location = New System.Drawing.Point(88, 251)
        Me.FKYDTextBox.Name = "FKYDTextBox"
        Me.FKYDTextBox.Size = New System.Drawing.Size(200, 21)
        Me.FKYDTextBox.TabIndex = 73
        '
        'ZFFSComboBox
        '
        Me.ZFFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "ZFFS", True))
        Me.ZFFSComboBox.Enabled = False
        Me.ZFFSComboBox.FormattingEnabled = True
        Me.ZFFSComboBox.Location = New System.Drawing.Point(88, 200)
        Me.ZFFSComboBox.Name = "ZFFSComboBox"
        Me.ZFFSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.ZFFSComboBox.TabIndex = 75
        '
        'SFKPComboBox
        '
        Me.SFKPComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "SFKP", True))
        Me.SFKPComboBox.Enabled = False
        Me.SFKPComboBox.FormattingEnabled = True
        Me.SFKPComboBox.Location = New System.Drawing.Point(88, 174)
        Me.SFKPComboBox.Name = "SFKPComboBox"
        Me.SFKPComboBox.Size = New System.Drawing.Size(200, 20)
        Me.SFKPComboBox.TabIndex = 77
        '
        'FPLXComboBox
        '
        Me.FPLXComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "FPLX", True))
        Me.FPLXComboBox.Enabled = False
        Me.FPLXComboBox.FormattingEnabled = True
        Me.FPLXComboBox.Location = New System.Drawing.Point(424, 173)
        Me.FPLXComboBox.Name = "FPLXComboBox"
        Me.FPLXComboBox.Size = New System.Drawing.Size(200, 20)
        Me.FPLXComboBox.TabIndex = 79
        '
        'JSFSComboBox
        '
        Me.JSFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "JSFS", True))
        Me.JSFSComboBox.Enabled = False
        Me.JSFSComboBox.FormattingEnabled = True
        Me.JSFSComboBox.Location = New System.Drawing.Point(424, 199)
        Me.JSFSComboBox.Name = "JSFSComboBox"
        Me.JSFSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.JSFSComboBox.TabIndex = 81
        '
        'PriceTextBox
        '
        Me.PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Price", True))
        Me.PriceTextBox.Enabled = False
        Me.PriceTextBox.Location = New System.Drawing.Point(424, 118)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(200, 21)
        Me.PriceTextBox.TabIndex = 83
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Descri", True))
        Me.DescriTextBox.Enabled = False
        Me.DescriTextBox.Location = New System.Drawing.Point(88, 278)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(533, 21)
        Me.DescriTextBox.TabIndex = 85
        '
        'CGDDIDTextBox
        '
        Me.CGDDIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "CGDDID", True))
        Me.CGDDIDTextBox.Location = New System.Drawing.Point(141, 278)
        Me.CGDDIDTextBox.Name = "CGDDIDTextBox"
        Me.CGDDIDTextBox.Size = New System.Drawing.Size(58, 21)
        Me.CGDDIDTextBox.TabIndex = 43
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CGDDDataGridView1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(644, 436)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表详细"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CGDDDataGridView1
        '
        Me.CGDDDataGridView1.AllowUserToAddRows = False
        Me.CGDDDataGridView1.AutoGenerateColumns = False
        Me.CGDDDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGDDDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BHDataGridViewTextBoxColumn, Me.HTBHDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn, Me.LXDataGridViewTextBoxColumn, Me.CKDataGridViewTextBoxColumn, Me.EmployeeDataGridViewTextBoxColumn, Me.BMDataGridViewTextBoxColumn, Me.GYSDataGridViewTextBoxColumn, Me.PhoneDataGridViewTextBoxColumn, Me.ZFFSDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn})
        Me.CGDDDataGridView1.DataSource = Me.CGDDBindingSource
        Me.CGDDDataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CGDDDataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.CGDDDataGridView1.Name = "CGDDDataGridView1"
        Me.CGDDDataGridView1.ReadOnly = True
        Me.CGDDDataGridView1.RowTemplate.Height = 23
        Me.CGDDDataGridView1.Size = New System.Drawing.Size(638, 430)
        Me.CGDDDataGridView1.TabIndex = 33
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "采购单号"
        Me.BHDataGridViewTextBoxColumn.Name = "BHDataGridViewTextBoxColumn"
        Me.BHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HTBHDataGridViewTextBoxColumn
        '
        Me.HTBHDataGridViewTextBoxColumn.DataPropertyName = "HTBH"
        Me.HTBHDataGridViewTextBoxColumn.HeaderText = "合同编号"
        Me.HTBHDataGridViewTextBoxColumn.Name = "HTBHDataGridViewTextBoxColumn"
        Me.HTBHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateOnDataGridViewTextBoxColumn
        '
        Me.DateOnDataGridViewTextBoxColumn.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn.HeaderText = "采购时间"
        Me.DateOnDataGridViewTextBoxColumn.Name = "DateOnDataGridViewTextBoxColumn"
        Me.DateOnDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LXDataGridViewTextBoxColumn
        '
        Me.LXDataGridViewTextBoxColumn.DataPropertyName = "LX"
        Me.LXDataGridViewTextBoxColumn.HeaderText = "采购类型"
        Me.LXDataGridViewTextBoxColumn.Name = "LXDataGridViewTextBoxColumn"
        Me.LXDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CKDataGridViewTextBoxColumn
        '
        Me.CKDataGridViewTextBoxColumn.DataPropertyName = "CK"
        Me.CKDataGridViewTextBoxColumn.HeaderText = "仓库"
        Me.CKDataGridViewTextBoxColumn.Name = "CKDataGridViewTextBoxColumn"
        Me.CKDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EmployeeDataGridViewTextBoxColumn
        '
        Me.EmployeeDataGridViewTextBoxColumn.DataPropertyName = "Employee"
        Me.EmployeeDataGridViewTextBoxColumn.HeaderText = "经办人"
        Me.EmployeeDataGridViewTextBoxColumn.Name = "EmployeeDataGridViewTextBoxColumn"
        Me.EmployeeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BMDataGridViewTextBoxColumn
        '
        Me.BMDataGridViewTextBoxColumn.DataPropertyName = "BM"
        Me.BMDataGridViewTextBoxColumn.HeaderText = "部门"
        Me.BMDataGridViewTextBoxColumn.Name = "BMDataGridViewTextBoxColumn"
        Me.BMDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GYSDataGridViewTextBoxColumn
        '
        Me.GYSDataGridViewTextBoxColumn.DataPropertyName = "GYS"
        Me.GYSDataGridViewTextBoxColumn.HeaderText = "供应商"
        Me.GYSDataGridViewTextBoxColumn.Name = "GYSDataGridViewTextBoxColumn"
        Me.GYSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PhoneDataGridViewTextBoxColumn
        '
        Me.PhoneDataGridViewTextBoxColumn.DataPropertyName = "Phone"
        Me.PhoneDataGridViewTextBoxColumn.HeaderText = "电话"
        Me.PhoneDataGridViewTextBoxColumn.Name = "PhoneDataGridViewTextBoxColumn"
        Me.PhoneDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZFFSDataGridViewTextBoxColumn
        '
        Me.ZFFSDataGridViewTextBoxColumn.DataPropertyName = "ZFFS"
        Me.ZFFSDataGridViewTextBoxColumn.HeaderText = "付款方式"
        Me.ZFFSDataGridViewTextBoxColumn.Name = "ZFFSDataGridViewTextBoxColumn"
        Me.ZFFSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "金额"
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        Me.PriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "状态"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescriDataGridViewTextBoxColumn
        '
        Me.DescriDataGridViewTextBoxColumn.DataPropertyName = "Descri"
        Me.DescriDataGridViewTextBoxColumn.HeaderText = "备注"
        Me.DescriDataGridViewTextBoxColumn.Name = "DescriDataGridViewTextBoxColumn"
        Me.DescriDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CGDDTableAdapter
        '
        Me.CGDDTableAdapter.ClearBeforeFill = True
        '
        'frmCGDDXZ1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(698, 509)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.CGDDBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCGDDXZ1"
        Me.ShowIcon = False
        Me.Text = "查找"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.CGDDBindingNavigator.ResumeLayout(False)
        Me.CGDDBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CGDDBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents LXComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CKComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EmployeeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BMComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GYSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents HTBHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JHFSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents JHSJDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents JHAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FKYDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZFFSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SFKPComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FPLXComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents JSFSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CGDDIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CGDDDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DrabeDexDataSet3 As drabeDex.drabeDexDataSet3
    Friend WithEvents CGDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CGDDTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.CGDDTableAdapter
    Friend WithEvents BHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HTBHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GYSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZFFSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
