Partial Class frmDHD
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DHDIDLabel As System.Windows.Forms.Label
        Dim BHLabel1 As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim DDBHLabel As System.Windows.Forms.Label
        Dim DaetOnLabel As System.Windows.Forms.Label
        Dim CGLXLabel As System.Windows.Forms.Label
        Dim CKLabel As System.Windows.Forms.Label
        Dim GYSLabel As System.Windows.Forms.Label
        Dim JHFSLabel As System.Windows.Forms.Label
        Dim JHSJLabel As System.Windows.Forms.Label
        Dim JHRLabel As System.Windows.Forms.Label
        Dim JHAddressLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim FKYDLabel As System.Windows.Forms.Label
        Dim SFKPLabel As System.Windows.Forms.Label
        Dim FPLXLabel As System.Windows.Forms.Label
        Dim JKFSLabel As System.Windows.Forms.Label
        Dim ZFFSLabel As System.Windows.Forms.Label
        Dim YFJSLabel As System.Windows.Forms.Label
        Dim YunFeiLabel As System.Windows.Forms.Label
        Dim WLGSLabel As System.Windows.Forms.Label
        Dim WLLXRLabel As System.Windows.Forms.Label
        Dim WLPhoneLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Dim JBRLabel As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDHD))
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.DHDBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.DHDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.DHDBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.DHDNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CGDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.YFJSComboBox = New System.Windows.Forms.ComboBox
        Me.WLGSComboBox = New System.Windows.Forms.ComboBox
        Me.StatusTextBox = New System.Windows.Forms.TextBox
        Me.DescriTextBox = New System.Windows.Forms.TextBox
        Me.JBRComboBox = New System.Windows.Forms.ComboBox
        Me.BMComboBox = New System.Windows.Forms.ComboBox
        Me.PriceTextBox = New System.Windows.Forms.TextBox
        Me.WLPhoneTextBox = New System.Windows.Forms.TextBox
        Me.WLLXRTextBox = New System.Windows.Forms.TextBox
        Me.YunFeiTextBox = New System.Windows.Forms.TextBox
        Me.ZFFSComboBox = New System.Windows.Forms.ComboBox
        Me.JKFSComboBox = New System.Windows.Forms.ComboBox
        Me.FPLXComboBox = New System.Windows.Forms.ComboBox
        Me.SFKPComboBox = New System.Windows.Forms.ComboBox
        Me.FKYDTextBox = New System.Windows.Forms.TextBox
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.JHAddressTextBox = New System.Windows.Forms.TextBox
        Me.JHRTextBox = New System.Windows.Forms.TextBox
        Me.JHSJDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.GYSComboBox = New System.Windows.Forms.ComboBox
        Me.CKComboBox = New System.Windows.Forms.ComboBox
        Me.CGLXComboBox = New System.Windows.Forms.ComboBox
        Me.DaetOnDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.JHFSComboBox = New System.Windows.Forms.ComboBox
        Me.BHTextBox = New System.Windows.Forms.TextBox
        Me.DDBHTextBox = New System.Windows.Forms.TextBox
        Me.BHTextBox1 = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.DHDIDTextBox = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.DHDDataGridView = New System.Windows.Forms.DataGridView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DHDNRDataGridView = New System.Windows.Forms.DataGridView
        Me.DgVprint1 = New VBprinter.DGVprint(Me.components)
        Me.DHDBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet3 = New drabeDex.drabeDexDataSet3
        Me.CGDDBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DHDNRBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DHDTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.DHDTableAdapter
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager
        Me.CGDDTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.CGDDTableAdapter
        Me.DHDNRTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.DHDNRTableAdapter
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        DHDIDLabel = New System.Windows.Forms.Label
        BHLabel1 = New System.Windows.Forms.Label
        BHLabel = New System.Windows.Forms.Label
        DDBHLabel = New System.Windows.Forms.Label
        DaetOnLabel = New System.Windows.Forms.Label
        CGLXLabel = New System.Windows.Forms.Label
        CKLabel = New System.Windows.Forms.Label
        GYSLabel = New System.Windows.Forms.Label
        JHFSLabel = New System.Windows.Forms.Label
        JHSJLabel = New System.Windows.Forms.Label
        JHRLabel = New System.Windows.Forms.Label
        JHAddressLabel = New System.Windows.Forms.Label
        PhoneLabel = New System.Windows.Forms.Label
        FKYDLabel = New System.Windows.Forms.Label
        SFKPLabel = New System.Windows.Forms.Label
        FPLXLabel = New System.Windows.Forms.Label
        JKFSLabel = New System.Windows.Forms.Label
        ZFFSLabel = New System.Windows.Forms.Label
        YFJSLabel = New System.Windows.Forms.Label
        YunFeiLabel = New System.Windows.Forms.Label
        WLGSLabel = New System.Windows.Forms.Label
        WLLXRLabel = New System.Windows.Forms.Label
        WLPhoneLabel = New System.Windows.Forms.Label
        PriceLabel = New System.Windows.Forms.Label
        JBRLabel = New System.Windows.Forms.Label
        BMLabel = New System.Windows.Forms.Label
        DescriLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        Me.DHDBindingNavigator.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.BindingNavigator1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DHDIDLabel
        '
        DHDIDLabel.AutoSize = True
        DHDIDLabel.Location = New System.Drawing.Point(596, 270)
        DHDIDLabel.Name = "DHDIDLabel"
        DHDIDLabel.Size = New System.Drawing.Size(41, 12)
        DHDIDLabel.TabIndex = 188
        DHDIDLabel.Text = "DHDID:"
        DHDIDLabel.Visible = False
        '
        'BHLabel1
        '
        BHLabel1.AutoSize = True
        BHLabel1.Location = New System.Drawing.Point(632, 193)
        BHLabel1.Name = "BHLabel1"
        BHLabel1.Size = New System.Drawing.Size(23, 12)
        BHLabel1.TabIndex = 159
        BHLabel1.Text = "BH:"
        BHLabel1.Visible = False
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(11, 9)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(65, 12)
        BHLabel.TabIndex = 102
        BHLabel.Text = "到货单编号"
        '
        'DDBHLabel
        '
        DDBHLabel.AutoSize = True
        DDBHLabel.Location = New System.Drawing.Point(308, 9)
        DDBHLabel.Name = "DDBHLabel"
        DDBHLabel.Size = New System.Drawing.Size(65, 12)
        DDBHLabel.TabIndex = 104
        DDBHLabel.Text = "采购订单号"
        '
        'DaetOnLabel
        '
        DaetOnLabel.AutoSize = True
        DaetOnLabel.Location = New System.Drawing.Point(11, 37)
        DaetOnLabel.Name = "DaetOnLabel"
        DaetOnLabel.Size = New System.Drawing.Size(53, 12)
        DaetOnLabel.TabIndex = 106
        DaetOnLabel.Text = "采购时间"
        '
        'CGLXLabel
        '
        CGLXLabel.AutoSize = True
        CGLXLabel.Location = New System.Drawing.Point(11, 63)
        CGLXLabel.Name = "CGLXLabel"
        CGLXLabel.Size = New System.Drawing.Size(53, 12)
        CGLXLabel.TabIndex = 108
        CGLXLabel.Text = "采购类型"
        '
        'CKLabel
        '
        CKLabel.AutoSize = True
        CKLabel.Location = New System.Drawing.Point(308, 63)
        CKLabel.Name = "CKLabel"
        CKLabel.Size = New System.Drawing.Size(29, 12)
        CKLabel.TabIndex = 110
        CKLabel.Text = "仓库"
        '
        'GYSLabel
        '
        GYSLabel.AutoSize = True
        GYSLabel.Location = New System.Drawing.Point(11, 89)
        GYSLabel.Name = "GYSLabel"
        GYSLabel.Size = New System.Drawing.Size(41, 12)
        GYSLabel.TabIndex = 112
        GYSLabel.Text = "供应商"
        '
        'JHFSLabel
        '
        JHFSLabel.AutoSize = True
        JHFSLabel.Location = New System.Drawing.Point(308, 89)
        JHFSLabel.Name = "JHFSLabel"
        JHFSLabel.Size = New System.Drawing.Size(53, 12)
        JHFSLabel.TabIndex = 114
        JHFSLabel.Text = "交货方式"
        '
        'JHSJLabel
        '
        JHSJLabel.AutoSize = True
        JHSJLabel.Location = New System.Drawing.Point(308, 37)
        JHSJLabel.Name = "JHSJLabel"
        JHSJLabel.Size = New System.Drawing.Size(53, 12)
        JHSJLabel.TabIndex = 116
        JHSJLabel.Text = "交货时间"
        '
        'JHRLabel
        '
        JHRLabel.AutoSize = True
        JHRLabel.Location = New System.Drawing.Point(11, 115)
        JHRLabel.Name = "JHRLabel"
        JHRLabel.Size = New System.Drawing.Size(41, 12)
        JHRLabel.TabIndex = 118
        JHRLabel.Text = "交货人"
        '
        'JHAddressLabel
        '
        JHAddressLabel.AutoSize = True
        JHAddressLabel.Location = New System.Drawing.Point(11, 142)
        JHAddressLabel.Name = "JHAddressLabel"
        JHAddressLabel.Size = New System.Drawing.Size(53, 12)
        JHAddressLabel.TabIndex = 120
        JHAddressLabel.Text = "交货地点"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(308, 115)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(53, 12)
        PhoneLabel.TabIndex = 122
        PhoneLabel.Text = "联系电话"
        '
        'FKYDLabel
        '
        FKYDLabel.AutoSize = True
        FKYDLabel.Location = New System.Drawing.Point(11, 169)
        FKYDLabel.Name = "FKYDLabel"
        FKYDLabel.Size = New System.Drawing.Size(53, 12)
        FKYDLabel.TabIndex = 124
        FKYDLabel.Text = "付款约定"
        '
        'SFKPLabel
        '
        SFKPLabel.AutoSize = True
        SFKPLabel.Location = New System.Drawing.Point(11, 221)
        SFKPLabel.Name = "SFKPLabel"
        SFKPLabel.Size = New System.Drawing.Size(53, 12)
        SFKPLabel.TabIndex = 126
        SFKPLabel.Text = "是否开票"
        '
        'FPLXLabel
        '
        FPLXLabel.AutoSize = True
        FPLXLabel.Location = New System.Drawing.Point(308, 221)
        FPLXLabel.Name = "FPLXLabel"
        FPLXLabel.Size = New System.Drawing.Size(53, 12)
        FPLXLabel.TabIndex = 128
        FPLXLabel.Text = "发票类型"
        '
        'JKFSLabel
        '
        JKFSLabel.AutoSize = True
        JKFSLabel.Location = New System.Drawing.Point(11, 247)
        JKFSLabel.Name = "JKFSLabel"
        JKFSLabel.Size = New System.Drawing.Size(53, 12)
        JKFSLabel.TabIndex = 130
        JKFSLabel.Text = "结款方式"
        '
        'ZFFSLabel
        '
        ZFFSLabel.AutoSize = True
        ZFFSLabel.Location = New System.Drawing.Point(308, 247)
        ZFFSLabel.Name = "ZFFSLabel"
        ZFFSLabel.Size = New System.Drawing.Size(53, 12)
        ZFFSLabel.TabIndex = 132
        ZFFSLabel.Text = "支付方式"
        '
        'YFJSLabel
        '
        YFJSLabel.AutoSize = True
        YFJSLabel.Location = New System.Drawing.Point(11, 326)
        YFJSLabel.Name = "YFJSLabel"
        YFJSLabel.Size = New System.Drawing.Size(53, 12)
        YFJSLabel.TabIndex = 134
        YFJSLabel.Text = "运费结算"
        '
        'YunFeiLabel
        '
        YunFeiLabel.AutoSize = True
        YunFeiLabel.Location = New System.Drawing.Point(308, 326)
        YunFeiLabel.Name = "YunFeiLabel"
        YunFeiLabel.Size = New System.Drawing.Size(29, 12)
        YunFeiLabel.TabIndex = 136
        YunFeiLabel.Text = "运费"
        '
        'WLGSLabel
        '
        WLGSLabel.AutoSize = True
        WLGSLabel.Location = New System.Drawing.Point(11, 273)
        WLGSLabel.Name = "WLGSLabel"
        WLGSLabel.Size = New System.Drawing.Size(53, 12)
        WLGSLabel.TabIndex = 138
        WLGSLabel.Text = "物流公司"
        '
        'WLLXRLabel
        '
        WLLXRLabel.AutoSize = True
        WLLXRLabel.Location = New System.Drawing.Point(11, 299)
        WLLXRLabel.Name = "WLLXRLabel"
        WLLXRLabel.Size = New System.Drawing.Size(65, 12)
        WLLXRLabel.TabIndex = 140
        WLLXRLabel.Text = "物流联系人"
        '
        'WLPhoneLabel
        '
        WLPhoneLabel.AutoSize = True
        WLPhoneLabel.Location = New System.Drawing.Point(308, 299)
        WLPhoneLabel.Name = "WLPhoneLabel"
        WLPhoneLabel.Size = New System.Drawing.Size(29, 12)
        WLPhoneLabel.TabIndex = 142
        WLPhoneLabel.Text = "电话"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(11, 352)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(53, 12)
        PriceLabel.TabIndex = 144
        PriceLabel.Text = "合同金额"
        '
        'JBRLabel
        '
        JBRLabel.AutoSize = True
        JBRLabel.Location = New System.Drawing.Point(11, 379)
        JBRLabel.Name = "JBRLabel"
        JBRLabel.Size = New System.Drawing.Size(41, 12)
        JBRLabel.TabIndex = 146
        JBRLabel.Text = "经办人"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(308, 379)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(29, 12)
        BMLabel.TabIndex = 148
        BMLabel.Text = "部门"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(11, 405)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 150
        DescriLabel.Text = "备注"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(308, 352)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(29, 12)
        StatusLabel.TabIndex = 152
        StatusLabel.Text = "状态"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(50, 6)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(50, 6)
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(50, 6)
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(50, 17)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'DHDBindingNavigator
        '
        Me.DHDBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DHDBindingNavigator.BindingSource = Me.DHDBindingSource
        Me.DHDBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DHDBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DHDBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.DHDBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DHDBindingNavigatorSaveItem})
        Me.DHDBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DHDBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DHDBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DHDBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DHDBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DHDBindingNavigator.Name = "DHDBindingNavigator"
        Me.DHDBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DHDBindingNavigator.Size = New System.Drawing.Size(53, 530)
        Me.DHDBindingNavigator.TabIndex = 110
        Me.DHDBindingNavigator.Text = "BindingNavigator1"
        Me.DHDBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorAddNewItem.Text = "新添"
        '
        'DHDBindingSource
        '
        Me.DHDBindingSource.DataMember = "DHD"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorDeleteItem.Text = "删除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'DHDBindingNavigatorSaveItem
        '
        Me.DHDBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DHDBindingNavigatorSaveItem.Image = CType(resources.GetObject("DHDBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.DHDBindingNavigatorSaveItem.Name = "DHDBindingNavigatorSaveItem"
        Me.DHDBindingNavigatorSaveItem.Size = New System.Drawing.Size(50, 20)
        Me.DHDBindingNavigatorSaveItem.Text = "保存数据"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1024, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 115
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_20
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton1.Text = "新建"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton2.Text = "修改"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.Stylewriter_2
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton3.Text = "报表"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = My.Resources.Resources.ePack_locked
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton6.Text = "审核"
        Me.ToolStripButton6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = My.Resources.Resources.ePack
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton7.Text = "撤销"
        Me.ToolStripButton7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = My.Resources.Resources.eTrash_empty
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton8.Text = "删除"
        Me.ToolStripButton8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 48)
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
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "到货单编号", "采购订单号", "采购时间", "交货时间", "采购类型", "仓库", "经办人", "采购部门", "供应商", "状态"})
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
        'DHDNRBindingSource
        '
        Me.DHDNRBindingSource.DataMember = "DHDNR"
        '
        'CGDDBindingSource
        '
        Me.CGDDBindingSource.DataMember = "CGDD"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.DHDBindingSource1
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Left
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 48)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator1.Size = New System.Drawing.Size(53, 698)
        Me.BindingNavigator1.TabIndex = 116
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(50, 17)
        Me.BindingNavigatorCountItem1.Text = "/ {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "总项数"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveFirstItem1.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMovePreviousItem1.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(50, 6)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(50, 6)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveNextItem1.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveLastItem1.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(50, 6)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(53, 48)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(971, 698)
        Me.SplitContainer1.SplitterDistance = 540
        Me.SplitContainer1.TabIndex = 117
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(971, 540)
        Me.TabControl1.TabIndex = 114
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(DHDIDLabel)
        Me.TabPage1.Controls.Add(Me.YFJSComboBox)
        Me.TabPage1.Controls.Add(Me.WLGSComboBox)
        Me.TabPage1.Controls.Add(Me.StatusTextBox)
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(Me.JBRComboBox)
        Me.TabPage1.Controls.Add(Me.BMComboBox)
        Me.TabPage1.Controls.Add(Me.PriceTextBox)
        Me.TabPage1.Controls.Add(Me.WLPhoneTextBox)
        Me.TabPage1.Controls.Add(Me.WLLXRTextBox)
        Me.TabPage1.Controls.Add(Me.YunFeiTextBox)
        Me.TabPage1.Controls.Add(Me.ZFFSComboBox)
        Me.TabPage1.Controls.Add(Me.JKFSComboBox)
        Me.TabPage1.Controls.Add(Me.FPLXComboBox)
        Me.TabPage1.Controls.Add(Me.SFKPComboBox)
        Me.TabPage1.Controls.Add(Me.FKYDTextBox)
        Me.TabPage1.Controls.Add(Me.PhoneTextBox)
        Me.TabPage1.Controls.Add(Me.JHAddressTextBox)
        Me.TabPage1.Controls.Add(Me.JHRTextBox)
        Me.TabPage1.Controls.Add(Me.JHSJDateTimePicker)
        Me.TabPage1.Controls.Add(Me.GYSComboBox)
        Me.TabPage1.Controls.Add(Me.CKComboBox)
        Me.TabPage1.Controls.Add(Me.CGLXComboBox)
        Me.TabPage1.Controls.Add(Me.DaetOnDateTimePicker)
        Me.TabPage1.Controls.Add(Me.JHFSComboBox)
        Me.TabPage1.Controls.Add(Me.BHTextBox)
        Me.TabPage1.Controls.Add(Me.DDBHTextBox)
        Me.TabPage1.Controls.Add(BHLabel1)
        Me.TabPage1.Controls.Add(Me.BHTextBox1)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(BHLabel)
        Me.TabPage1.Controls.Add(DDBHLabel)
        Me.TabPage1.Controls.Add(DaetOnLabel)
        Me.TabPage1.Controls.Add(CGLXLabel)
        Me.TabPage1.Controls.Add(CKLabel)
        Me.TabPage1.Controls.Add(GYSLabel)
        Me.TabPage1.Controls.Add(JHFSLabel)
        Me.TabPage1.Controls.Add(JHSJLabel)
        Me.TabPage1.Controls.Add(JHRLabel)
        Me.TabPage1.Controls.Add(JHAddressLabel)
        Me.TabPage1.Controls.Add(PhoneLabel)
        Me.TabPage1.Controls.Add(FKYDLabel)
        Me.TabPage1.Controls.Add(SFKPLabel)
        Me.TabPage1.Controls.Add(FPLXLabel)
        Me.TabPage1.Controls.Add(JKFSLabel)
        Me.TabPage1.Controls.Add(ZFFSLabel)
        Me.TabPage1.Controls.Add(YFJSLabel)
        Me.TabPage1.Controls.Add(YunFeiLabel)
        Me.TabPage1.Controls.Add(WLGSLabel)
        Me.TabPage1.Controls.Add(WLLXRLabel)
        Me.TabPage1.Controls.Add(WLPhoneLabel)
        Me.TabPage1.Controls.Add(PriceLabel)
        Me.TabPage1.Controls.Add(JBRLabel)
        Me.TabPage1.Controls.Add(BMLabel)
        Me.TabPage1.Controls.Add(DescriLabel)
        Me.TabPage1.Controls.Add(StatusLabel)
        Me.TabPage1.Controls.Add(Me.DHDIDTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(963, 514)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细详细"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'YFJSComboBox
        '
        Me.YFJSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "YFJS", True))
        Me.YFJSComboBox.FormattingEnabled = True
        Me.YFJSComboBox.Location = New System.Drawing.Point(82, 326)
        Me.YFJSComboBox.Name = "YFJSComboBox"
        Me.YFJSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.YFJSComboBox.TabIndex = 188
        '
        'WLGSComboBox
        '
        Me.WLGSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "WLGS", True))
        Me.WLGSComboBox.FormattingEnabled = True
        Me.WLGSComboBox.Location = New System.Drawing.Point(82, 270)
        Me.WLGSComboBox.Name = "WLGSComboBox"
        Me.WLGSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.WLGSComboBox.TabIndex = 187
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "Status", True))
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.Location = New System.Drawing.Point(380, 350)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(200, 21)
        Me.StatusTextBox.TabIndex = 186
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "Descri", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(82, 401)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(497, 21)
        Me.DescriTextBox.TabIndex = 185
        '
        'JBRComboBox
        '
        Me.JBRComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "JBR", True))
        Me.JBRComboBox.FormattingEnabled = True
        Me.JBRComboBox.Location = New System.Drawing.Point(82, 376)
        Me.JBRComboBox.Name = "JBRComboBox"
        Me.JBRComboBox.Size = New System.Drawing.Size(200, 20)
        Me.JBRComboBox.TabIndex = 184
        '
        'BMComboBox
        '
        Me.BMComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "BM", True))
        Me.BMComboBox.FormattingEnabled = True
        Me.BMComboBox.Location = New System.Drawing.Point(380, 376)
        Me.BMComboBox.Name = "BMComboBox"
        Me.BMComboBox.Size = New System.Drawing.Size(200, 20)
        Me.BMComboBox.TabIndex = 183
        '
        'PriceTextBox
        '
        Me.PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "Price", True))
        Me.PriceTextBox.Location = New System.Drawing.Point(82, 349)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(200, 21)
        Me.PriceTextBox.TabIndex = 182
        '
        'WLPhoneTextBox
        '
        Me.WLPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "WLPhone", True))
        Me.WLPhoneTextBox.Location = New System.Drawing.Point(379, 296)
        Me.WLPhoneTextBox.Name = "WLPhoneTextBox"
        Me.WLPhoneTextBox.Size = New System.Drawing.Size(200, 21)
        Me.WLPhoneTextBox.TabIndex = 180
        '
        'WLLXRTextBox
        '
        Me.WLLXRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "WLLXR", True))
        Me.WLLXRTextBox.Location = New System.Drawing.Point(82, 297)
        Me.WLLXRTextBox.Name = "WLLXRTextBox"
        Me.WLLXRTextBox.Size = New System.Drawing.Size(200, 21)
        Me.WLLXRTextBox.TabIndex = 179
        '
        'YunFeiTextBox
        '
        Me.YunFeiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "YunFei", True))
        Me.YunFeiTextBox.Location = New System.Drawing.Point(379, 323)
        Me.YunFeiTextBox.Name = "YunFeiTextBox"
        Me.YunFeiTextBox.Size = New System.Drawing.Size(200, 21)
        Me.YunFeiTextBox.TabIndex = 177
        '
        'ZFFSComboBox
        '
        Me.ZFFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "ZFFS", True))
        Me.ZFFSComboBox.FormattingEnabled = True
        Me.ZFFSComboBox.Location = New System.Drawing.Point(380, 244)
        Me.ZFFSComboBox.Name = "ZFFSComboBox"
        Me.ZFFSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.ZFFSComboBox.TabIndex = 176
        '
        'JKFSComboBox
        '
        Me.JKFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "JKFS", True))
        Me.JKFSComboBox.FormattingEnabled = True
        Me.JKFSComboBox.Location = New System.Drawing.Point(82, 244)
        Me.JKFSComboBox.Name = "JKFSComboBox"
        Me.JKFSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.JKFSComboBox.TabIndex = 175
        '
        'FPLXComboBox
        '
        Me.FPLXComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "FPLX", True))
        Me.FPLXComboBox.FormattingEnabled = True
        Me.FPLXComboBox.Items.AddRange(New Object() {"增值税专用发票", "增值税普通发票", "普通国税发票", "普通地税发票", "收据"})
        Me.FPLXComboBox.Location = New System.Drawing.Point(380, 217)
        Me.FPLXComboBox.Name = "FPLXComboBox"
        Me.FPLXComboBox.Size = New System.Drawing.Size(200, 20)
        Me.FPLXComboBox.TabIndex = 174
        '
        'SFKPComboBox
        '
        Me.SFKPComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "SFKP", True))
        Me.SFKPComboBox.FormattingEnabled = True
        Me.SFKPComboBox.Items.AddRange(New Object() {"是", "否"})
        Me.SFKPComboBox.Location = New System.Drawing.Point(82, 218)
        Me.SFKPComboBox.Name = "SFKPComboBox"
        Me.SFKPComboBox.Size = New System.Drawing.Size(200, 20)
        Me.SFKPComboBox.TabIndex = 173
        '
        'FKYDTextBox
        '
        Me.FKYDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "FKYD", True))
        Me.FKYDTextBox.Location = New System.Drawing.Point(82, 166)
        Me.FKYDTextBox.Name = "FKYDTextBox"
        Me.FKYDTextBox.Size = New System.Drawing.Size(200, 21)
        Me.FKYDTextBox.TabIndex = 172
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(379, 112)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(200, 21)
        Me.PhoneTextBox.TabIndex = 171
        '
        'JHAddressTextBox
        '
        Me.JHAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "JHAddress", True))
        Me.JHAddressTextBox.Location = New System.Drawing.Point(82, 139)
        Me.JHAddressTextBox.Name = "JHAddressTextBox"
        Me.JHAddressTextBox.Size = New System.Drawing.Size(200, 21)
        Me.JHAddressTextBox.TabIndex = 170
        '
        'JHRTextBox
        '
        Me.JHRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "JHR", True))
        Me.JHRTextBox.Location = New System.Drawing.Point(82, 112)
        Me.JHRTextBox.Name = "JHRTextBox"
        Me.JHRTextBox.Size = New System.Drawing.Size(200, 21)
        Me.JHRTextBox.TabIndex = 169
        '
        'JHSJDateTimePicker
        '
        Me.JHSJDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DHDBindingSource1, "JHSJ", True))
        Me.JHSJDateTimePicker.Location = New System.Drawing.Point(380, 33)
        Me.JHSJDateTimePicker.Name = "JHSJDateTimePicker"
        Me.JHSJDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.JHSJDateTimePicker.TabIndex = 168
        '
        'GYSComboBox
        '
        Me.GYSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "GYS", True))
        Me.GYSComboBox.FormattingEnabled = True
        Me.GYSComboBox.Location = New System.Drawing.Point(82, 86)
        Me.GYSComboBox.Name = "GYSComboBox"
        Me.GYSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.GYSComboBox.TabIndex = 167
        '
        'CKComboBox
        '
        Me.CKComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "CK", True))
        Me.CKComboBox.FormattingEnabled = True
        Me.CKComboBox.Location = New System.Drawing.Point(379, 60)
        Me.CKComboBox.Name = "CKComboBox"
        Me.CKComboBox.Size = New System.Drawing.Size(200, 20)
        Me.CKComboBox.TabIndex = 166
        '
        'CGLXComboBox
        '
        Me.CGLXComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "CGLX", True))
        Me.CGLXComboBox.FormattingEnabled = True
        Me.CGLXComboBox.Location = New System.Drawing.Point(82, 60)
        Me.CGLXComboBox.Name = "CGLXComboBox"
        Me.CGLXComboBox.Size = New System.Drawing.Size(200, 20)
        Me.CGLXComboBox.TabIndex = 165
        '
        'DaetOnDateTimePicker
        '
        Me.DaetOnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DHDBindingSource1, "DaetOn", True))
        Me.DaetOnDateTimePicker.Location = New System.Drawing.Point(82, 31)
        Me.DaetOnDateTimePicker.Name = "DaetOnDateTimePicker"
        Me.DaetOnDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DaetOnDateTimePicker.TabIndex = 164
        '
        'JHFSComboBox
        '
        Me.JHFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "JHFS", True))
        Me.JHFSComboBox.FormattingEnabled = True
        Me.JHFSComboBox.Items.AddRange(New Object() {"物流", "送货", "自提", "其它"})
        Me.JHFSComboBox.Location = New System.Drawing.Point(379, 86)
        Me.JHFSComboBox.Name = "JHFSComboBox"
        Me.JHFSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.JHFSComboBox.TabIndex = 163
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "BH", True))
        Me.BHTextBox.Enabled = False
        Me.BHTextBox.Location = New System.Drawing.Point(82, 3)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BHTextBox.TabIndex = 162
        '
        'DDBHTextBox
        '
        Me.DDBHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "DDBH", True))
        Me.DDBHTextBox.Enabled = False
        Me.DDBHTextBox.Location = New System.Drawing.Point(380, 6)
        Me.DDBHTextBox.Name = "DDBHTextBox"
        Me.DDBHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.DDBHTextBox.TabIndex = 161
        '
        'BHTextBox1
        '
        Me.BHTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource1, "BH", True))
        Me.BHTextBox1.Location = New System.Drawing.Point(525, 217)
        Me.BHTextBox1.Name = "BHTextBox1"
        Me.BHTextBox1.Size = New System.Drawing.Size(39, 21)
        Me.BHTextBox1.TabIndex = 160
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(598, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 24)
        Me.Button5.TabIndex = 159
        Me.Button5.Text = "选择"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(484, 443)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 158
        Me.Button3.Text = "放弃"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(404, 443)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 157
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(485, 434)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 156
        Me.Button2.Text = "放弃"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(404, 434)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 155
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'DHDIDTextBox
        '
        Me.DHDIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource1, "DHDID", True))
        Me.DHDIDTextBox.Location = New System.Drawing.Point(525, 297)
        Me.DHDIDTextBox.Name = "DHDIDTextBox"
        Me.DHDIDTextBox.Size = New System.Drawing.Size(39, 21)
        Me.DHDIDTextBox.TabIndex = 189
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DHDDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(963, 514)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表详细"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DHDDataGridView
        '
        Me.DHDDataGridView.AllowUserToAddRows = False
        Me.DHDDataGridView.AutoGenerateColumns = False
        Me.DHDDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DHDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn26})
        Me.DHDDataGridView.DataSource = Me.DHDBindingSource1
        Me.DHDDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DHDDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.DHDDataGridView.Name = "DHDDataGridView"
        Me.DHDDataGridView.ReadOnly = True
        Me.DHDDataGridView.RowTemplate.Height = 23
        Me.DHDDataGridView.Size = New System.Drawing.Size(957, 508)
        Me.DHDDataGridView.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DHDNRDataGridView)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(971, 154)
        Me.GroupBox1.TabIndex = 115
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "到货内容"
        '
        'DHDNRDataGridView
        '
        Me.DHDNRDataGridView.AllowUserToAddRows = False
        Me.DHDNRDataGridView.AutoGenerateColumns = False
        Me.DHDNRDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DHDNRDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36})
        Me.DHDNRDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DHDNRDataGridView.DataSource = Me.DHDNRBindingSource1
        Me.DHDNRDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DHDNRDataGridView.Location = New System.Drawing.Point(3, 17)
        Me.DHDNRDataGridView.Name = "DHDNRDataGridView"
        Me.DHDNRDataGridView.ReadOnly = True
        Me.DHDNRDataGridView.RowTemplate.Height = 23
        Me.DHDNRDataGridView.Size = New System.Drawing.Size(965, 134)
        Me.DHDNRDataGridView.TabIndex = 0
        '
        'DgVprint1
        '
        Me.DgVprint1.Alignment = System.Drawing.StringAlignment.Center
        Me.DgVprint1.AutoFormat = True
        Me.DgVprint1.AutoResizeRowHeight = False
        Me.DgVprint1.Border = "1111"
        Me.DgVprint1.Columns = 2
        Me.DgVprint1.ColumnSpace = 50.0!
        Me.DgVprint1.DefaultColor = System.Drawing.Color.Black
        Me.DgVprint1.DocuMentName = ""
        Me.DgVprint1.FixedCols = 1
        Me.DgVprint1.GridColor = System.Drawing.Color.Black
        Me.DgVprint1.LastPageMode = True
        Me.DgVprint1.LineSpace = 100.0!
        Me.DgVprint1.MainTitle = "表格主标题"
        Me.DgVprint1.MainTitleFont = New System.Drawing.Font("黑体", 16.0!, System.Drawing.FontStyle.Bold)
        Me.DgVprint1.MinFontSize = 6.0!
        Me.DgVprint1.PageFooterColor = System.Drawing.Color.Black
        Me.DgVprint1.PageFooterFont = New System.Drawing.Font("华文行楷", 9.0!)
        Me.DgVprint1.PageFooterLeft = Nothing
        Me.DgVprint1.PageFooterRight = Nothing
        Me.DgVprint1.PageHeaderColor = System.Drawing.Color.Black
        Me.DgVprint1.PageHeaderFont = New System.Drawing.Font("华文行楷", 9.0!)
        Me.DgVprint1.PageHeaderLeft = Nothing
        Me.DgVprint1.PageHeaderMiddle = Nothing
        Me.DgVprint1.PageHeaderRight = Nothing
        Me.DgVprint1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.DgVprint1.PaperLandscape = False
        Me.DgVprint1.PaperMargins = New System.Drawing.Printing.Margins(254, 254, 254, 254)
        Me.DgVprint1.PrintBackColor = True
        Me.DgVprint1.PrintTitlePerPage = True
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.DataGridView
        Me.DgVprint1.PrintZero = False
        Me.DgVprint1.SubTitle = ""
        Me.DgVprint1.SubTitleFont = New System.Drawing.Font("宋体", 12.0!)
        Me.DgVprint1.TableFooterFont = New System.Drawing.Font("宋体", 10.0!)
        Me.DgVprint1.TableFooterLeft = Nothing
        Me.DgVprint1.TableFooterMiddle = Nothing
        Me.DgVprint1.TableFooterRight = Nothing
        Me.DgVprint1.TableHeaderFont = New System.Drawing.Font("宋体", 10.0!)
        Me.DgVprint1.TableHeaderLeft = Nothing
        Me.DgVprint1.TableHeaderMiddle = Nothing
        Me.DgVprint1.TableHeaderRight = Nothing
        Me.DgVprint1.ZoomToPaperWidth = True
        '
        'DHDBindingSource1
        '
        Me.DHDBindingSource1.DataMember = "DHD"
        Me.DHDBindingSource1.DataSource = Me.DrabeDexDataSet3
        '
        'DrabeDexDataSet3
        '
        Me.DrabeDexDataSet3.DataSetName = "drabeDexDataSet3"
        Me.DrabeDexDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CGDDBindingSource1
        '
        Me.CGDDBindingSource1.DataMember = "CGDD"
        Me.CGDDBindingSource1.DataSource = Me.DrabeDexDataSet3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn2.HeaderText = "到货单号"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DDBH"
        Me.DataGridViewTextBoxColumn3.HeaderText = "订单编号"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DaetOn"
        Me.DataGridViewTextBoxColumn4.HeaderText = "到货时间"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CGLX"
        Me.DataGridViewTextBoxColumn5.HeaderText = "采购类型"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CK"
        Me.DataGridViewTextBoxColumn6.HeaderText = "仓库"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "GYS"
        Me.DataGridViewTextBoxColumn7.HeaderText = "供应商"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "JHFS"
        Me.DataGridViewTextBoxColumn8.HeaderText = "交货方式"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "JHSJ"
        Me.DataGridViewTextBoxColumn9.HeaderText = "交货时间"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "JHR"
        Me.DataGridViewTextBoxColumn10.HeaderText = "交货人"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "JHAddress"
        Me.DataGridViewTextBoxColumn11.HeaderText = "交货地点"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn12.HeaderText = "联系电话"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ZFFS"
        Me.DataGridViewTextBoxColumn17.HeaderText = "付款方式"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn23.HeaderText = "金额"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "JBR"
        Me.DataGridViewTextBoxColumn24.HeaderText = "经办人"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "BM"
        Me.DataGridViewTextBoxColumn25.HeaderText = "部门"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn27.HeaderText = "状态"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Descri"
        Me.DataGridViewTextBoxColumn26.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "DHDNRID"
        Me.DataGridViewTextBoxColumn28.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 50
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn29.HeaderText = "到货单号"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "BM"
        Me.DataGridViewTextBoxColumn30.HeaderText = "物品编码"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "MC"
        Me.DataGridViewTextBoxColumn31.HeaderText = "物品名称"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "SL"
        Me.DataGridViewTextBoxColumn32.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 80
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn33.HeaderText = "单价"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 80
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "GuiG"
        Me.DataGridViewTextBoxColumn34.HeaderText = "规格"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 80
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "JLDW"
        Me.DataGridViewTextBoxColumn35.HeaderText = "计量单位"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Descri"
        Me.DataGridViewTextBoxColumn36.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DHDNRBindingSource1
        '
        Me.DHDNRBindingSource1.DataMember = "DHDNR"
        Me.DHDNRBindingSource1.DataSource = Me.DrabeDexDataSet3
        '
        'DHDTableAdapter
        '
        Me.DHDTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CGDDNRTableAdapter = Nothing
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
        'CGDDTableAdapter
        '
        Me.CGDDTableAdapter.ClearBeforeFill = True
        '
        'DHDNRTableAdapter
        '
        Me.DHDNRTableAdapter.ClearBeforeFill = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.删除ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(181, 48)
        '
        '删除ToolStripMenuItem
        '
        Me.删除ToolStripMenuItem.Name = "删除ToolStripMenuItem"
        Me.删除ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.删除ToolStripMenuItem.Text = "删除"
        '
        'frmDHD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1024, 746)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.DHDBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDHD"
        Me.Text = "到货单"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.DHDBindingNavigator.ResumeLayout(False)
        Me.DHDBindingNavigator.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
