<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCGDDXZ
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
        Me.components = New System.ComponentModel.Container()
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
        Dim BHLabel1 As System.Windows.Forms.Label
        Dim BHLabel2 As System.Windows.Forms.Label
        Dim CGDDIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCGDDXZ))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.CGDDBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.CGDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet3 = New drabeDex.drabeDexDataSet3()
        Me.FKYDTextBox = New System.Windows.Forms.TextBox()
        Me.JHFSComboBox = New System.Windows.Forms.ComboBox()
        Me.ZFFSComboBox = New System.Windows.Forms.ComboBox()
        Me.JSFSComboBox = New System.Windows.Forms.ComboBox()
        Me.FPLXComboBox = New System.Windows.Forms.ComboBox()
        Me.SFKPComboBox = New System.Windows.Forms.ComboBox()
        Me.BMComboBox = New System.Windows.Forms.ComboBox()
        Me.EmployeeComboBox = New System.Windows.Forms.ComboBox()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.CKComboBox = New System.Windows.Forms.ComboBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.GYSComboBox = New System.Windows.Forms.ComboBox()
        Me.JHAddressTextBox = New System.Windows.Forms.TextBox()
        Me.LXComboBox = New System.Windows.Forms.ComboBox()
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.JHSJDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.HTBHTextBox = New System.Windows.Forms.TextBox()
        Me.BHTextBox = New System.Windows.Forms.TextBox()
        Me.BHTextBox2 = New System.Windows.Forms.TextBox()
        Me.DHDNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BHTextBox1 = New System.Windows.Forms.TextBox()
        Me.DHDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CGDDIDTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CGDDDataGridView = New System.Windows.Forms.DataGridView()
        Me.CGDDIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GYSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmployeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CGDDTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.CGDDTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CGDDNRDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BHDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BMDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GuiGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JLDWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.确认到货ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CGDDNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CGDDNRTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.CGDDNRTableAdapter()
        Me.DHDTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.DHDTableAdapter()
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager()
        Me.DHDNRTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.DHDNRTableAdapter()
        Me.CGDDBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        BHLabel = New System.Windows.Forms.Label()
        DateOnLabel = New System.Windows.Forms.Label()
        LXLabel = New System.Windows.Forms.Label()
        CKLabel = New System.Windows.Forms.Label()
        EmployeeLabel = New System.Windows.Forms.Label()
        BMLabel = New System.Windows.Forms.Label()
        GYSLabel = New System.Windows.Forms.Label()
        HTBHLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        JHFSLabel = New System.Windows.Forms.Label()
        JHSJLabel = New System.Windows.Forms.Label()
        JHAddressLabel = New System.Windows.Forms.Label()
        FKYDLabel = New System.Windows.Forms.Label()
        ZFFSLabel = New System.Windows.Forms.Label()
        SFKPLabel = New System.Windows.Forms.Label()
        FPLXLabel = New System.Windows.Forms.Label()
        JSFSLabel = New System.Windows.Forms.Label()
        PriceLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        BHLabel1 = New System.Windows.Forms.Label()
        BHLabel2 = New System.Windows.Forms.Label()
        CGDDIDLabel = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.CGDDBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CGDDBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.CGDDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DHDNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DHDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.CGDDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CGDDNRDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.CGDDNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CGDDBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(6, 14)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(65, 12)
        BHLabel.TabIndex = 2
        BHLabel.Text = "采购单编号"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(6, 42)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(53, 12)
        DateOnLabel.TabIndex = 4
        DateOnLabel.Text = "采购时间"
        '
        'LXLabel
        '
        LXLabel.AutoSize = True
        LXLabel.Location = New System.Drawing.Point(6, 68)
        LXLabel.Name = "LXLabel"
        LXLabel.Size = New System.Drawing.Size(53, 12)
        LXLabel.TabIndex = 6
        LXLabel.Text = "采购类型"
        '
        'CKLabel
        '
        CKLabel.AutoSize = True
        CKLabel.Location = New System.Drawing.Point(6, 121)
        CKLabel.Name = "CKLabel"
        CKLabel.Size = New System.Drawing.Size(29, 12)
        CKLabel.TabIndex = 8
        CKLabel.Text = "仓库"
        '
        'EmployeeLabel
        '
        EmployeeLabel.AutoSize = True
        EmployeeLabel.Location = New System.Drawing.Point(6, 150)
        EmployeeLabel.Name = "EmployeeLabel"
        EmployeeLabel.Size = New System.Drawing.Size(41, 12)
        EmployeeLabel.TabIndex = 10
        EmployeeLabel.Text = "经办人"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(323, 148)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(29, 12)
        BMLabel.TabIndex = 12
        BMLabel.Text = "部门"
        '
        'GYSLabel
        '
        GYSLabel.AutoSize = True
        GYSLabel.Location = New System.Drawing.Point(6, 95)
        GYSLabel.Name = "GYSLabel"
        GYSLabel.Size = New System.Drawing.Size(41, 12)
        GYSLabel.TabIndex = 16
        GYSLabel.Text = "供应商"
        '
        'HTBHLabel
        '
        HTBHLabel.AutoSize = True
        HTBHLabel.Location = New System.Drawing.Point(323, 14)
        HTBHLabel.Name = "HTBHLabel"
        HTBHLabel.Size = New System.Drawing.Size(53, 12)
        HTBHLabel.TabIndex = 20
        HTBHLabel.Text = "合同编号"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(323, 95)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(29, 12)
        PhoneLabel.TabIndex = 22
        PhoneLabel.Text = "电话"
        '
        'JHFSLabel
        '
        JHFSLabel.AutoSize = True
        JHFSLabel.Location = New System.Drawing.Point(6, 228)
        JHFSLabel.Name = "JHFSLabel"
        JHFSLabel.Size = New System.Drawing.Size(53, 12)
        JHFSLabel.TabIndex = 24
        JHFSLabel.Text = "交货方式"
        '
        'JHSJLabel
        '
        JHSJLabel.AutoSize = True
        JHSJLabel.Location = New System.Drawing.Point(323, 42)
        JHSJLabel.Name = "JHSJLabel"
        JHSJLabel.Size = New System.Drawing.Size(53, 12)
        JHSJLabel.TabIndex = 26
        JHSJLabel.Text = "交货时间"
        '
        'JHAddressLabel
        '
        JHAddressLabel.AutoSize = True
        JHAddressLabel.Location = New System.Drawing.Point(323, 68)
        JHAddressLabel.Name = "JHAddressLabel"
        JHAddressLabel.Size = New System.Drawing.Size(53, 12)
        JHAddressLabel.TabIndex = 28
        JHAddressLabel.Text = "交货地点"
        '
        'FKYDLabel
        '
        FKYDLabel.AutoSize = True
        FKYDLabel.Location = New System.Drawing.Point(6, 254)
        FKYDLabel.Name = "FKYDLabel"
        FKYDLabel.Size = New System.Drawing.Size(53, 12)
        FKYDLabel.TabIndex = 30
        FKYDLabel.Text = "付款约定"
        '
        'ZFFSLabel
        '
        ZFFSLabel.AutoSize = True
        ZFFSLabel.Location = New System.Drawing.Point(6, 202)
        ZFFSLabel.Name = "ZFFSLabel"
        ZFFSLabel.Size = New System.Drawing.Size(53, 12)
        ZFFSLabel.TabIndex = 32
        ZFFSLabel.Text = "支付方式"
        '
        'SFKPLabel
        '
        SFKPLabel.AutoSize = True
        SFKPLabel.Location = New System.Drawing.Point(6, 176)
        SFKPLabel.Name = "SFKPLabel"
        SFKPLabel.Size = New System.Drawing.Size(53, 12)
        SFKPLabel.TabIndex = 34
        SFKPLabel.Text = "是否开票"
        '
        'FPLXLabel
        '
        FPLXLabel.AutoSize = True
        FPLXLabel.Location = New System.Drawing.Point(323, 176)
        FPLXLabel.Name = "FPLXLabel"
        FPLXLabel.Size = New System.Drawing.Size(53, 12)
        FPLXLabel.TabIndex = 36
        FPLXLabel.Text = "发票类型"
        '
        'JSFSLabel
        '
        JSFSLabel.AutoSize = True
        JSFSLabel.Location = New System.Drawing.Point(323, 202)
        JSFSLabel.Name = "JSFSLabel"
        JSFSLabel.Size = New System.Drawing.Size(53, 12)
        JSFSLabel.TabIndex = 38
        JSFSLabel.Text = "结款方式"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(323, 121)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(41, 12)
        PriceLabel.TabIndex = 40
        PriceLabel.Text = "总金额"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(6, 281)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 42
        DescriLabel.Text = "备注"
        '
        'BHLabel1
        '
        BHLabel1.AutoSize = True
        BHLabel1.Location = New System.Drawing.Point(257, 310)
        BHLabel1.Name = "BHLabel1"
        BHLabel1.Size = New System.Drawing.Size(23, 12)
        BHLabel1.TabIndex = 108
        BHLabel1.Text = "BH:"
        BHLabel1.Visible = False
        '
        'BHLabel2
        '
        BHLabel2.AutoSize = True
        BHLabel2.Location = New System.Drawing.Point(91, 313)
        BHLabel2.Name = "BHLabel2"
        BHLabel2.Size = New System.Drawing.Size(23, 12)
        BHLabel2.TabIndex = 109
        BHLabel2.Text = "BH:"
        BHLabel2.Visible = False
        '
        'CGDDIDLabel
        '
        CGDDIDLabel.AutoSize = True
        CGDDIDLabel.Location = New System.Drawing.Point(356, 242)
        CGDDIDLabel.Name = "CGDDIDLabel"
        CGDDIDLabel.Size = New System.Drawing.Size(47, 12)
        CGDDIDLabel.TabIndex = 129
        CGDDIDLabel.Text = "CGDDID:"
        CGDDIDLabel.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(660, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 32
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 45)
        Me.ToolStripLabel1.Text = "查询条件"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "供应商", "物品编码", "物品名称"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(101, 48)
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.DropDownWidth = 55
        Me.ToolStripComboBox2.Items.AddRange(New Object() {">", ">=", "=", "<", "<="})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(75, 48)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(60, 48)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.Sherlock
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.appico
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 45)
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
        Me.CGDDBindingNavigator.Location = New System.Drawing.Point(0, 48)
        Me.CGDDBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CGDDBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CGDDBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CGDDBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CGDDBindingNavigator.Name = "CGDDBindingNavigator"
        Me.CGDDBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CGDDBindingNavigator.Size = New System.Drawing.Size(43, 529)
        Me.CGDDBindingNavigator.Stretch = True
        Me.CGDDBindingNavigator.TabIndex = 35
        Me.CGDDBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(41, 17)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(41, 20)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(41, 20)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(41, 6)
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
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(41, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(41, 20)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(41, 20)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(41, 6)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(46, 51)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(611, 360)
        Me.TabControl1.TabIndex = 36
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(CGDDIDLabel)
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(Me.FKYDTextBox)
        Me.TabPage1.Controls.Add(Me.JHFSComboBox)
        Me.TabPage1.Controls.Add(Me.ZFFSComboBox)
        Me.TabPage1.Controls.Add(Me.JSFSComboBox)
        Me.TabPage1.Controls.Add(Me.FPLXComboBox)
        Me.TabPage1.Controls.Add(Me.SFKPComboBox)
        Me.TabPage1.Controls.Add(Me.BMComboBox)
        Me.TabPage1.Controls.Add(Me.EmployeeComboBox)
        Me.TabPage1.Controls.Add(Me.PriceTextBox)
        Me.TabPage1.Controls.Add(Me.CKComboBox)
        Me.TabPage1.Controls.Add(Me.PhoneTextBox)
        Me.TabPage1.Controls.Add(Me.GYSComboBox)
        Me.TabPage1.Controls.Add(Me.JHAddressTextBox)
        Me.TabPage1.Controls.Add(Me.LXComboBox)
        Me.TabPage1.Controls.Add(Me.DateOnDateTimePicker)
        Me.TabPage1.Controls.Add(Me.JHSJDateTimePicker)
        Me.TabPage1.Controls.Add(Me.HTBHTextBox)
        Me.TabPage1.Controls.Add(Me.BHTextBox)
        Me.TabPage1.Controls.Add(BHLabel2)
        Me.TabPage1.Controls.Add(Me.BHTextBox2)
        Me.TabPage1.Controls.Add(BHLabel1)
        Me.TabPage1.Controls.Add(Me.BHTextBox1)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button4)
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
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(603, 334)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细信息"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Descri", True))
        Me.DescriTextBox.Enabled = False
        Me.DescriTextBox.Location = New System.Drawing.Point(77, 276)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(517, 21)
        Me.DescriTextBox.TabIndex = 129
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
        'FKYDTextBox
        '
        Me.FKYDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "FKYD", True))
        Me.FKYDTextBox.Enabled = False
        Me.FKYDTextBox.Location = New System.Drawing.Point(77, 249)
        Me.FKYDTextBox.Name = "FKYDTextBox"
        Me.FKYDTextBox.Size = New System.Drawing.Size(200, 21)
        Me.FKYDTextBox.TabIndex = 128
        '
        'JHFSComboBox
        '
        Me.JHFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "JHFS", True))
        Me.JHFSComboBox.Enabled = False
        Me.JHFSComboBox.FormattingEnabled = True
        Me.JHFSComboBox.Location = New System.Drawing.Point(77, 223)
        Me.JHFSComboBox.Name = "JHFSComboBox"
        Me.JHFSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.JHFSComboBox.TabIndex = 127
        '
        'ZFFSComboBox
        '
        Me.ZFFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "ZFFS", True))
        Me.ZFFSComboBox.Enabled = False
        Me.ZFFSComboBox.FormattingEnabled = True
        Me.ZFFSComboBox.Location = New System.Drawing.Point(77, 197)
        Me.ZFFSComboBox.Name = "ZFFSComboBox"
        Me.ZFFSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.ZFFSComboBox.TabIndex = 126
        '
        'JSFSComboBox
        '
        Me.JSFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "JSFS", True))
        Me.JSFSComboBox.Enabled = False
        Me.JSFSComboBox.FormattingEnabled = True
        Me.JSFSComboBox.Location = New System.Drawing.Point(394, 198)
        Me.JSFSComboBox.Name = "JSFSComboBox"
        Me.JSFSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.JSFSComboBox.TabIndex = 125
        '
        'FPLXComboBox
        '
        Me.FPLXComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "FPLX", True))
        Me.FPLXComboBox.Enabled = False
        Me.FPLXComboBox.FormattingEnabled = True
        Me.FPLXComboBox.Location = New System.Drawing.Point(394, 173)
        Me.FPLXComboBox.Name = "FPLXComboBox"
        Me.FPLXComboBox.Size = New System.Drawing.Size(200, 20)
        Me.FPLXComboBox.TabIndex = 124
        '
        'SFKPComboBox
        '
        Me.SFKPComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "SFKP", True))
        Me.SFKPComboBox.Enabled = False
        Me.SFKPComboBox.FormattingEnabled = True
        Me.SFKPComboBox.Location = New System.Drawing.Point(77, 171)
        Me.SFKPComboBox.Name = "SFKPComboBox"
        Me.SFKPComboBox.Size = New System.Drawing.Size(200, 20)
        Me.SFKPComboBox.TabIndex = 123
        '
        'BMComboBox
        '
        Me.BMComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "BM", True))
        Me.BMComboBox.Enabled = False
        Me.BMComboBox.FormattingEnabled = True
        Me.BMComboBox.Location = New System.Drawing.Point(394, 147)
        Me.BMComboBox.Name = "BMComboBox"
        Me.BMComboBox.Size = New System.Drawing.Size(200, 20)
        Me.BMComboBox.TabIndex = 122
        '
        'EmployeeComboBox
        '
        Me.EmployeeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Employee", True))
        Me.EmployeeComboBox.Enabled = False
        Me.EmployeeComboBox.FormattingEnabled = True
        Me.EmployeeComboBox.Location = New System.Drawing.Point(77, 145)
        Me.EmployeeComboBox.Name = "EmployeeComboBox"
        Me.EmployeeComboBox.Size = New System.Drawing.Size(200, 20)
        Me.EmployeeComboBox.TabIndex = 121
        '
        'PriceTextBox
        '
        Me.PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Price", True))
        Me.PriceTextBox.Enabled = False
        Me.PriceTextBox.Location = New System.Drawing.Point(394, 118)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(200, 21)
        Me.PriceTextBox.TabIndex = 120
        '
        'CKComboBox
        '
        Me.CKComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "CK", True))
        Me.CKComboBox.Enabled = False
        Me.CKComboBox.FormattingEnabled = True
        Me.CKComboBox.Location = New System.Drawing.Point(77, 118)
        Me.CKComboBox.Name = "CKComboBox"
        Me.CKComboBox.Size = New System.Drawing.Size(200, 20)
        Me.CKComboBox.TabIndex = 119
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Phone", True))
        Me.PhoneTextBox.Enabled = False
        Me.PhoneTextBox.Location = New System.Drawing.Point(394, 90)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(200, 21)
        Me.PhoneTextBox.TabIndex = 118
        '
        'GYSComboBox
        '
        Me.GYSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "GYS", True))
        Me.GYSComboBox.Enabled = False
        Me.GYSComboBox.FormattingEnabled = True
        Me.GYSComboBox.Location = New System.Drawing.Point(77, 87)
        Me.GYSComboBox.Name = "GYSComboBox"
        Me.GYSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.GYSComboBox.TabIndex = 117
        '
        'JHAddressTextBox
        '
        Me.JHAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "JHAddress", True))
        Me.JHAddressTextBox.Enabled = False
        Me.JHAddressTextBox.Location = New System.Drawing.Point(394, 63)
        Me.JHAddressTextBox.Name = "JHAddressTextBox"
        Me.JHAddressTextBox.Size = New System.Drawing.Size(200, 21)
        Me.JHAddressTextBox.TabIndex = 116
        '
        'LXComboBox
        '
        Me.LXComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "LX", True))
        Me.LXComboBox.Enabled = False
        Me.LXComboBox.FormattingEnabled = True
        Me.LXComboBox.Location = New System.Drawing.Point(77, 63)
        Me.LXComboBox.Name = "LXComboBox"
        Me.LXComboBox.Size = New System.Drawing.Size(200, 20)
        Me.LXComboBox.TabIndex = 115
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CGDDBindingSource, "DateOn", True))
        Me.DateOnDateTimePicker.Enabled = False
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(77, 36)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DateOnDateTimePicker.TabIndex = 114
        '
        'JHSJDateTimePicker
        '
        Me.JHSJDateTimePicker.Enabled = False
        Me.JHSJDateTimePicker.Location = New System.Drawing.Point(394, 36)
        Me.JHSJDateTimePicker.Name = "JHSJDateTimePicker"
        Me.JHSJDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.JHSJDateTimePicker.TabIndex = 113
        '
        'HTBHTextBox
        '
        Me.HTBHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "HTBH", True))
        Me.HTBHTextBox.Enabled = False
        Me.HTBHTextBox.Location = New System.Drawing.Point(394, 11)
        Me.HTBHTextBox.Name = "HTBHTextBox"
        Me.HTBHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.HTBHTextBox.TabIndex = 112
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "BH", True))
        Me.BHTextBox.Enabled = False
        Me.BHTextBox.Location = New System.Drawing.Point(77, 11)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BHTextBox.TabIndex = 111
        '
        'BHTextBox2
        '
        Me.BHTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDNRBindingSource, "BH", True))
        Me.BHTextBox2.Enabled = False
        Me.BHTextBox2.Location = New System.Drawing.Point(114, 276)
        Me.BHTextBox2.Name = "BHTextBox2"
        Me.BHTextBox2.Size = New System.Drawing.Size(100, 21)
        Me.BHTextBox2.TabIndex = 110
        '
        'DHDNRBindingSource
        '
        Me.DHDNRBindingSource.DataMember = "DHDNR"
        Me.DHDNRBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'BHTextBox1
        '
        Me.BHTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource, "BH", True))
        Me.BHTextBox1.Location = New System.Drawing.Point(303, 276)
        Me.BHTextBox1.Name = "BHTextBox1"
        Me.BHTextBox1.Size = New System.Drawing.Size(100, 21)
        Me.BHTextBox1.TabIndex = 109
        '
        'DHDBindingSource
        '
        Me.DHDBindingSource.DataMember = "DHD"
        Me.DHDBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(507, 305)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 108
        Me.Button3.Text = "离开"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(417, 305)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 107
        Me.Button4.Text = "选择"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CGDDIDTextBox
        '
        Me.CGDDIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "CGDDID", True))
        Me.CGDDIDTextBox.Location = New System.Drawing.Point(417, 197)
        Me.CGDDIDTextBox.Name = "CGDDIDTextBox"
        Me.CGDDIDTextBox.Size = New System.Drawing.Size(57, 21)
        Me.CGDDIDTextBox.TabIndex = 130
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CGDDDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(603, 334)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表详细"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CGDDDataGridView
        '
        Me.CGDDDataGridView.AllowUserToAddRows = False
        Me.CGDDDataGridView.AutoGenerateColumns = False
        Me.CGDDDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGDDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CGDDIDDataGridViewTextBoxColumn, Me.BHDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn, Me.LXDataGridViewTextBoxColumn, Me.GYSDataGridViewTextBoxColumn, Me.CKDataGridViewTextBoxColumn, Me.EmployeeDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn})
        Me.CGDDDataGridView.DataSource = Me.CGDDBindingSource
        Me.CGDDDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CGDDDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.CGDDDataGridView.Name = "CGDDDataGridView"
        Me.CGDDDataGridView.ReadOnly = True
        Me.CGDDDataGridView.RowTemplate.Height = 23
        Me.CGDDDataGridView.Size = New System.Drawing.Size(597, 328)
        Me.CGDDDataGridView.TabIndex = 33
        '
        'CGDDIDDataGridViewTextBoxColumn
        '
        Me.CGDDIDDataGridViewTextBoxColumn.DataPropertyName = "CGDDID"
        Me.CGDDIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.CGDDIDDataGridViewTextBoxColumn.Name = "CGDDIDDataGridViewTextBoxColumn"
        Me.CGDDIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.CGDDIDDataGridViewTextBoxColumn.Width = 20
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "编号"
        Me.BHDataGridViewTextBoxColumn.Name = "BHDataGridViewTextBoxColumn"
        Me.BHDataGridViewTextBoxColumn.ReadOnly = True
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
        'GYSDataGridViewTextBoxColumn
        '
        Me.GYSDataGridViewTextBoxColumn.DataPropertyName = "GYS"
        Me.GYSDataGridViewTextBoxColumn.HeaderText = "供应商"
        Me.GYSDataGridViewTextBoxColumn.Name = "GYSDataGridViewTextBoxColumn"
        Me.GYSDataGridViewTextBoxColumn.ReadOnly = True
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
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "状态"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CGDDTableAdapter
        '
        Me.CGDDTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CGDDNRDataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(46, 413)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(611, 164)
        Me.GroupBox1.TabIndex = 111
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "订单内容"
        '
        'CGDDNRDataGridView
        '
        Me.CGDDNRDataGridView.AllowUserToAddRows = False
        Me.CGDDNRDataGridView.AutoGenerateColumns = False
        Me.CGDDNRDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGDDNRDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.BHDataGridViewTextBoxColumn1, Me.BMDataGridViewTextBoxColumn1, Me.MCDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn1, Me.GuiGDataGridViewTextBoxColumn, Me.JLDWDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn1})
        Me.CGDDNRDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.CGDDNRDataGridView.DataSource = Me.CGDDNRBindingSource
        Me.CGDDNRDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CGDDNRDataGridView.Location = New System.Drawing.Point(3, 17)
        Me.CGDDNRDataGridView.Name = "CGDDNRDataGridView"
        Me.CGDDNRDataGridView.ReadOnly = True
        Me.CGDDNRDataGridView.RowTemplate.Height = 23
        Me.CGDDNRDataGridView.Size = New System.Drawing.Size(605, 144)
        Me.CGDDNRDataGridView.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "CGDDNRID"
        Me.Column1.HeaderText = "ID"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 50
        '
        'BHDataGridViewTextBoxColumn1
        '
        Me.BHDataGridViewTextBoxColumn1.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn1.HeaderText = "采购单号"
        Me.BHDataGridViewTextBoxColumn1.Name = "BHDataGridViewTextBoxColumn1"
        Me.BHDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'BMDataGridViewTextBoxColumn1
        '
        Me.BMDataGridViewTextBoxColumn1.DataPropertyName = "BM"
        Me.BMDataGridViewTextBoxColumn1.HeaderText = "物品编码"
        Me.BMDataGridViewTextBoxColumn1.Name = "BMDataGridViewTextBoxColumn1"
        Me.BMDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'MCDataGridViewTextBoxColumn
        '
        Me.MCDataGridViewTextBoxColumn.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn.HeaderText = "物品名称"
        Me.MCDataGridViewTextBoxColumn.Name = "MCDataGridViewTextBoxColumn"
        Me.MCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SLDataGridViewTextBoxColumn
        '
        Me.SLDataGridViewTextBoxColumn.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn.HeaderText = "数量"
        Me.SLDataGridViewTextBoxColumn.Name = "SLDataGridViewTextBoxColumn"
        Me.SLDataGridViewTextBoxColumn.ReadOnly = True
        Me.SLDataGridViewTextBoxColumn.Width = 70
        '
        'PriceDataGridViewTextBoxColumn1
        '
        Me.PriceDataGridViewTextBoxColumn1.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn1.HeaderText = "单价"
        Me.PriceDataGridViewTextBoxColumn1.Name = "PriceDataGridViewTextBoxColumn1"
        Me.PriceDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PriceDataGridViewTextBoxColumn1.Width = 70
        '
        'GuiGDataGridViewTextBoxColumn
        '
        Me.GuiGDataGridViewTextBoxColumn.DataPropertyName = "GuiG"
        Me.GuiGDataGridViewTextBoxColumn.HeaderText = "规格"
        Me.GuiGDataGridViewTextBoxColumn.Name = "GuiGDataGridViewTextBoxColumn"
        Me.GuiGDataGridViewTextBoxColumn.ReadOnly = True
        Me.GuiGDataGridViewTextBoxColumn.Width = 70
        '
        'JLDWDataGridViewTextBoxColumn
        '
        Me.JLDWDataGridViewTextBoxColumn.DataPropertyName = "JLDW"
        Me.JLDWDataGridViewTextBoxColumn.HeaderText = "计量单位"
        Me.JLDWDataGridViewTextBoxColumn.Name = "JLDWDataGridViewTextBoxColumn"
        Me.JLDWDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescriDataGridViewTextBoxColumn1
        '
        Me.DescriDataGridViewTextBoxColumn1.DataPropertyName = "Descri"
        Me.DescriDataGridViewTextBoxColumn1.HeaderText = "备注"
        Me.DescriDataGridViewTextBoxColumn1.Name = "DescriDataGridViewTextBoxColumn1"
        Me.DescriDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.确认到货ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(125, 26)
        '
        '确认到货ToolStripMenuItem
        '
        Me.确认到货ToolStripMenuItem.Name = "确认到货ToolStripMenuItem"
        Me.确认到货ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.确认到货ToolStripMenuItem.Text = "确认到货"
        '
        'CGDDNRBindingSource
        '
        Me.CGDDNRBindingSource.DataMember = "CGDDNR"
        Me.CGDDNRBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'CGDDNRTableAdapter
        '
        Me.CGDDNRTableAdapter.ClearBeforeFill = True
        '
        'DHDTableAdapter
        '
        Me.DHDTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CGDDNRTableAdapter = Me.CGDDNRTableAdapter
        Me.TableAdapterManager.CGDDTableAdapter = Me.CGDDTableAdapter
        Me.TableAdapterManager.CGHTTableAdapter = Nothing
        Me.TableAdapterManager.CGSQNRTableAdapter = Nothing
        Me.TableAdapterManager.CGSQTableAdapter = Nothing
        Me.TableAdapterManager.CGTHTableAdapter = Nothing
        Me.TableAdapterManager.CGXJDTableAdapter = Nothing
        Me.TableAdapterManager.CGXJNRTableAdapter = Nothing
        Me.TableAdapterManager.DHDNRTableAdapter = Me.DHDNRTableAdapter
        Me.TableAdapterManager.DHDTableAdapter = Me.DHDTableAdapter
        Me.TableAdapterManager.DQKCTableAdapter = Nothing
        Me.TableAdapterManager.GYSXZTableAdapter = Nothing
        Me.TableAdapterManager.KCZNRTableAdapter = Nothing
        Me.TableAdapterManager.KCZTableAdapter = Nothing
        Me.TableAdapterManager.LSXJNRTableAdapter = Nothing
        Me.TableAdapterManager.RKDNRTableAdapter = Nothing
        Me.TableAdapterManager.RKDTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.XJDYDDTableAdapter = Nothing
        Me.TableAdapterManager.YFDTableAdapter = Nothing
        '
        'DHDNRTableAdapter
        '
        Me.DHDNRTableAdapter.ClearBeforeFill = True
        '
        'CGDDBindingSource1
        '
        Me.CGDDBindingSource1.DataMember = "CGDD"
        Me.CGDDBindingSource1.DataSource = Me.DrabeDexDataSet3
        '
        'frmCGDDXZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 577)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.CGDDBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCGDDXZ"
        Me.ShowIcon = False
        Me.Text = "采购订单及内容选择"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.CGDDBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CGDDBindingNavigator.ResumeLayout(False)
        Me.CGDDBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.CGDDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DHDNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DHDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.CGDDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.CGDDNRDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.CGDDNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CGDDBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CGDDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DrabeDexDataSet3 As drabeDex.drabeDexDataSet3
    Friend WithEvents CGDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CGDDTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.CGDDTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CGDDNRDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CGDDNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CGDDNRTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.CGDDNRTableAdapter
    Friend WithEvents DHDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DHDTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.DHDTableAdapter
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager
    Friend WithEvents BHTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DHDNRTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.DHDNRTableAdapter
    Friend WithEvents DHDNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BHTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 确认到货ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents JHSJDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents HTBHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CGDDBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents JHAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LXComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CGDDIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FKYDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JHFSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ZFFSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents JSFSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FPLXComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SFKPComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BMComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EmployeeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CKComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GYSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BHDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BMDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GuiGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JLDWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CGDDIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GYSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
