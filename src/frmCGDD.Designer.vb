<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCGDD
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
        Dim StatusLabel As System.Windows.Forms.Label
        Dim GYSLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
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
        Dim DYSQDBHLabel As System.Windows.Forms.Label
        Dim DYSQDBHLabel1 As System.Windows.Forms.Label
        Dim YFDHLabel As System.Windows.Forms.Label
        Dim CGDDIDLabel As System.Windows.Forms.Label
        Dim MCLabel As System.Windows.Forms.Label
        Dim LXLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCGDD))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DYSQDBHTextBox = New System.Windows.Forms.TextBox()
        Me.CGDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet3 = New drabeDex.drabeDexDataSet3()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.JSFSComboBox = New System.Windows.Forms.ComboBox()
        Me.FPLXComboBox = New System.Windows.Forms.ComboBox()
        Me.SFKPComboBox = New System.Windows.Forms.ComboBox()
        Me.ZFFSComboBox = New System.Windows.Forms.ComboBox()
        Me.FKYDTextBox = New System.Windows.Forms.TextBox()
        Me.JHAddressTextBox = New System.Windows.Forms.TextBox()
        Me.JHSJDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.JHFSComboBox = New System.Windows.Forms.ComboBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.HTBHTextBox = New System.Windows.Forms.TextBox()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.GYSComboBox = New System.Windows.Forms.ComboBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.BMComboBox = New System.Windows.Forms.ComboBox()
        Me.EmployeeComboBox = New System.Windows.Forms.ComboBox()
        Me.CKComboBox = New System.Windows.Forms.ComboBox()
        Me.LXComboBox = New System.Windows.Forms.ComboBox()
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.BHTextBox = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CGDDIDTextBox = New System.Windows.Forms.TextBox()
        Me.YFDHTextBox = New System.Windows.Forms.TextBox()
        Me.LXTextBox = New System.Windows.Forms.TextBox()
        Me.YFDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MCTextBox = New System.Windows.Forms.TextBox()
        Me.GYSXZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CGDDDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CGDDNRDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CGDDNRBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CGDDTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.CGDDTableAdapter()
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager()
        Me.CGDDNRTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.CGDDNRTableAdapter()
        Me.GYSXZTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.GYSXZTableAdapter()
        Me.YFDTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.YFDTableAdapter()
        Me.CGDDNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CGDDNRBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.DgVprint1 = New VBprinter.DGVprint(Me.components)
        BHLabel = New System.Windows.Forms.Label()
        DateOnLabel = New System.Windows.Forms.Label()
        LXLabel = New System.Windows.Forms.Label()
        CKLabel = New System.Windows.Forms.Label()
        EmployeeLabel = New System.Windows.Forms.Label()
        BMLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        GYSLabel = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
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
        DYSQDBHLabel = New System.Windows.Forms.Label()
        DYSQDBHLabel1 = New System.Windows.Forms.Label()
        YFDHLabel = New System.Windows.Forms.Label()
        CGDDIDLabel = New System.Windows.Forms.Label()
        MCLabel = New System.Windows.Forms.Label()
        LXLabel1 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(9, 9)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(65, 12)
        BHLabel.TabIndex = 71
        BHLabel.Text = "采购单编号"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(9, 37)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(53, 12)
        DateOnLabel.TabIndex = 73
        DateOnLabel.Text = "订购时间"
        '
        'LXLabel
        '
        LXLabel.AutoSize = True
        LXLabel.Location = New System.Drawing.Point(336, 37)
        LXLabel.Name = "LXLabel"
        LXLabel.Size = New System.Drawing.Size(53, 12)
        LXLabel.TabIndex = 75
        LXLabel.Text = "采购类型"
        '
        'CKLabel
        '
        CKLabel.AutoSize = True
        CKLabel.Location = New System.Drawing.Point(9, 63)
        CKLabel.Name = "CKLabel"
        CKLabel.Size = New System.Drawing.Size(29, 12)
        CKLabel.TabIndex = 77
        CKLabel.Text = "仓库"
        '
        'EmployeeLabel
        '
        EmployeeLabel.AutoSize = True
        EmployeeLabel.Location = New System.Drawing.Point(9, 275)
        EmployeeLabel.Name = "EmployeeLabel"
        EmployeeLabel.Size = New System.Drawing.Size(41, 12)
        EmployeeLabel.TabIndex = 79
        EmployeeLabel.Text = "经办人"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(336, 275)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(29, 12)
        BMLabel.TabIndex = 81
        BMLabel.Text = "部门"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(336, 248)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(29, 12)
        StatusLabel.TabIndex = 83
        StatusLabel.Text = "状态"
        '
        'GYSLabel
        '
        GYSLabel.AutoSize = True
        GYSLabel.Location = New System.Drawing.Point(336, 63)
        GYSLabel.Name = "GYSLabel"
        GYSLabel.Size = New System.Drawing.Size(41, 12)
        GYSLabel.TabIndex = 85
        GYSLabel.Text = "供应商"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(9, 89)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(65, 12)
        AddressLabel.TabIndex = 87
        AddressLabel.Text = "供应商地址"
        '
        'HTBHLabel
        '
        HTBHLabel.AutoSize = True
        HTBHLabel.Location = New System.Drawing.Point(336, 89)
        HTBHLabel.Name = "HTBHLabel"
        HTBHLabel.Size = New System.Drawing.Size(53, 12)
        HTBHLabel.TabIndex = 89
        HTBHLabel.Text = "合同编号"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(9, 116)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(53, 12)
        PhoneLabel.TabIndex = 91
        PhoneLabel.Text = "联系电话"
        '
        'JHFSLabel
        '
        JHFSLabel.AutoSize = True
        JHFSLabel.Location = New System.Drawing.Point(9, 143)
        JHFSLabel.Name = "JHFSLabel"
        JHFSLabel.Size = New System.Drawing.Size(53, 12)
        JHFSLabel.TabIndex = 93
        JHFSLabel.Text = "交货方式"
        '
        'JHSJLabel
        '
        JHSJLabel.AutoSize = True
        JHSJLabel.Location = New System.Drawing.Point(336, 116)
        JHSJLabel.Name = "JHSJLabel"
        JHSJLabel.Size = New System.Drawing.Size(53, 12)
        JHSJLabel.TabIndex = 95
        JHSJLabel.Text = "交货时间"
        '
        'JHAddressLabel
        '
        JHAddressLabel.AutoSize = True
        JHAddressLabel.Location = New System.Drawing.Point(336, 142)
        JHAddressLabel.Name = "JHAddressLabel"
        JHAddressLabel.Size = New System.Drawing.Size(53, 12)
        JHAddressLabel.TabIndex = 97
        JHAddressLabel.Text = "交货地点"
        '
        'FKYDLabel
        '
        FKYDLabel.AutoSize = True
        FKYDLabel.Location = New System.Drawing.Point(9, 169)
        FKYDLabel.Name = "FKYDLabel"
        FKYDLabel.Size = New System.Drawing.Size(53, 12)
        FKYDLabel.TabIndex = 99
        FKYDLabel.Text = "付款约定"
        '
        'ZFFSLabel
        '
        ZFFSLabel.AutoSize = True
        ZFFSLabel.Location = New System.Drawing.Point(9, 196)
        ZFFSLabel.Name = "ZFFSLabel"
        ZFFSLabel.Size = New System.Drawing.Size(53, 12)
        ZFFSLabel.TabIndex = 101
        ZFFSLabel.Text = "支付方式"
        '
        'SFKPLabel
        '
        SFKPLabel.AutoSize = True
        SFKPLabel.Location = New System.Drawing.Point(9, 222)
        SFKPLabel.Name = "SFKPLabel"
        SFKPLabel.Size = New System.Drawing.Size(53, 12)
        SFKPLabel.TabIndex = 103
        SFKPLabel.Text = "是否开票"
        '
        'FPLXLabel
        '
        FPLXLabel.AutoSize = True
        FPLXLabel.Location = New System.Drawing.Point(336, 222)
        FPLXLabel.Name = "FPLXLabel"
        FPLXLabel.Size = New System.Drawing.Size(53, 12)
        FPLXLabel.TabIndex = 105
        FPLXLabel.Text = "发票类型"
        '
        'JSFSLabel
        '
        JSFSLabel.AutoSize = True
        JSFSLabel.Location = New System.Drawing.Point(336, 196)
        JSFSLabel.Name = "JSFSLabel"
        JSFSLabel.Size = New System.Drawing.Size(53, 12)
        JSFSLabel.TabIndex = 107
        JSFSLabel.Text = "结款方式"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(9, 248)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(41, 12)
        PriceLabel.TabIndex = 109
        PriceLabel.Text = "总金额"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(9, 301)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 111
        DescriLabel.Text = "备注"
        '
        'DYSQDBHLabel
        '
        DYSQDBHLabel.AutoSize = True
        DYSQDBHLabel.Location = New System.Drawing.Point(336, 9)
        DYSQDBHLabel.Name = "DYSQDBHLabel"
        DYSQDBHLabel.Size = New System.Drawing.Size(65, 12)
        DYSQDBHLabel.TabIndex = 113
        DYSQDBHLabel.Text = "关联询价单"
        '
        'DYSQDBHLabel1
        '
        DYSQDBHLabel1.AutoSize = True
        DYSQDBHLabel1.Location = New System.Drawing.Point(286, 193)
        DYSQDBHLabel1.Name = "DYSQDBHLabel1"
        DYSQDBHLabel1.Size = New System.Drawing.Size(53, 12)
        DYSQDBHLabel1.TabIndex = 140
        DYSQDBHLabel1.Text = "DYSQDBH:"
        DYSQDBHLabel1.Visible = False
        '
        'YFDHLabel
        '
        YFDHLabel.AutoSize = True
        YFDHLabel.Location = New System.Drawing.Point(286, 245)
        YFDHLabel.Name = "YFDHLabel"
        YFDHLabel.Size = New System.Drawing.Size(35, 12)
        YFDHLabel.TabIndex = 141
        YFDHLabel.Text = "YFDH:"
        YFDHLabel.Visible = False
        '
        'CGDDIDLabel
        '
        CGDDIDLabel.AutoSize = True
        CGDDIDLabel.Location = New System.Drawing.Point(286, 219)
        CGDDIDLabel.Name = "CGDDIDLabel"
        CGDDIDLabel.Size = New System.Drawing.Size(47, 12)
        CGDDIDLabel.TabIndex = 142
        CGDDIDLabel.Text = "CGDDID:"
        CGDDIDLabel.Visible = False
        '
        'MCLabel
        '
        MCLabel.AutoSize = True
        MCLabel.Location = New System.Drawing.Point(657, 142)
        MCLabel.Name = "MCLabel"
        MCLabel.Size = New System.Drawing.Size(23, 12)
        MCLabel.TabIndex = 71
        MCLabel.Text = "MC:"
        MCLabel.Visible = False
        '
        'LXLabel1
        '
        LXLabel1.AutoSize = True
        LXLabel1.Location = New System.Drawing.Point(667, 201)
        LXLabel1.Name = "LXLabel1"
        LXLabel1.Size = New System.Drawing.Size(23, 12)
        LXLabel1.TabIndex = 72
        LXLabel1.Text = "LX:"
        LXLabel1.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1040, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 14
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = Global.drabeDex.My.Resources.Resources.Mac_OS_X_Modern_Icon_20
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton1.Text = "新建"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = Global.drabeDex.My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton2.Text = "修改"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = Global.drabeDex.My.Resources.Resources.Stylewriter_2
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton3.Text = "报表"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = Global.drabeDex.My.Resources.Resources.ePack_locked
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton6.Text = "审核"
        Me.ToolStripButton6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = Global.drabeDex.My.Resources.Resources.ePack
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton7.Text = "撤销"
        Me.ToolStripButton7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = Global.drabeDex.My.Resources.Resources.eTrash_empty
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
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "编号", "申请时间", "采购类型", "仓库", "经办人", "申请部门", "状态"})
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
        Me.ToolStripButton5.Image = Global.drabeDex.My.Resources.Resources.Sherlock
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = Global.drabeDex.My.Resources.Resources.appico
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(56, 51)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(972, 403)
        Me.TabControl1.TabIndex = 70
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(CGDDIDLabel)
        Me.TabPage1.Controls.Add(LXLabel1)
        Me.TabPage1.Controls.Add(YFDHLabel)
        Me.TabPage1.Controls.Add(MCLabel)
        Me.TabPage1.Controls.Add(DYSQDBHLabel1)
        Me.TabPage1.Controls.Add(Me.DYSQDBHTextBox)
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(Me.PriceTextBox)
        Me.TabPage1.Controls.Add(Me.JSFSComboBox)
        Me.TabPage1.Controls.Add(Me.FPLXComboBox)
        Me.TabPage1.Controls.Add(Me.SFKPComboBox)
        Me.TabPage1.Controls.Add(Me.ZFFSComboBox)
        Me.TabPage1.Controls.Add(Me.FKYDTextBox)
        Me.TabPage1.Controls.Add(Me.JHAddressTextBox)
        Me.TabPage1.Controls.Add(Me.JHSJDateTimePicker)
        Me.TabPage1.Controls.Add(Me.JHFSComboBox)
        Me.TabPage1.Controls.Add(Me.PhoneTextBox)
        Me.TabPage1.Controls.Add(Me.HTBHTextBox)
        Me.TabPage1.Controls.Add(Me.AddressTextBox)
        Me.TabPage1.Controls.Add(Me.GYSComboBox)
        Me.TabPage1.Controls.Add(Me.StatusTextBox)
        Me.TabPage1.Controls.Add(Me.BMComboBox)
        Me.TabPage1.Controls.Add(Me.EmployeeComboBox)
        Me.TabPage1.Controls.Add(Me.CKComboBox)
        Me.TabPage1.Controls.Add(Me.LXComboBox)
        Me.TabPage1.Controls.Add(Me.DateOnDateTimePicker)
        Me.TabPage1.Controls.Add(Me.BHTextBox)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(BHLabel)
        Me.TabPage1.Controls.Add(DateOnLabel)
        Me.TabPage1.Controls.Add(LXLabel)
        Me.TabPage1.Controls.Add(CKLabel)
        Me.TabPage1.Controls.Add(EmployeeLabel)
        Me.TabPage1.Controls.Add(BMLabel)
        Me.TabPage1.Controls.Add(StatusLabel)
        Me.TabPage1.Controls.Add(GYSLabel)
        Me.TabPage1.Controls.Add(AddressLabel)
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
        Me.TabPage1.Controls.Add(DYSQDBHLabel)
        Me.TabPage1.Controls.Add(Me.CGDDIDTextBox)
        Me.TabPage1.Controls.Add(Me.YFDHTextBox)
        Me.TabPage1.Controls.Add(Me.LXTextBox)
        Me.TabPage1.Controls.Add(Me.MCTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(964, 377)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细信息"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DYSQDBHTextBox
        '
        Me.DYSQDBHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "DYSQDBH", True))
        Me.DYSQDBHTextBox.Enabled = False
        Me.DYSQDBHTextBox.Location = New System.Drawing.Point(411, 6)
        Me.DYSQDBHTextBox.Name = "DYSQDBHTextBox"
        Me.DYSQDBHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.DYSQDBHTextBox.TabIndex = 141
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
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Descri", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(80, 298)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(529, 21)
        Me.DescriTextBox.TabIndex = 140
        '
        'PriceTextBox
        '
        Me.PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Price", True))
        Me.PriceTextBox.Location = New System.Drawing.Point(80, 245)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(200, 21)
        Me.PriceTextBox.TabIndex = 139
        '
        'JSFSComboBox
        '
        Me.JSFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "JSFS", True))
        Me.JSFSComboBox.FormattingEnabled = True
        Me.JSFSComboBox.Items.AddRange(New Object() {"款到发货", "货到付款", "分期付款", "月结", "其它"})
        Me.JSFSComboBox.Location = New System.Drawing.Point(411, 193)
        Me.JSFSComboBox.Name = "JSFSComboBox"
        Me.JSFSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.JSFSComboBox.TabIndex = 138
        '
        'FPLXComboBox
        '
        Me.FPLXComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "FPLX", True))
        Me.FPLXComboBox.FormattingEnabled = True
        Me.FPLXComboBox.Items.AddRange(New Object() {"增值税专用发票", "增值税普通发票", "普通国税发票", "普通地税发票", "收据"})
        Me.FPLXComboBox.Location = New System.Drawing.Point(411, 219)
        Me.FPLXComboBox.Name = "FPLXComboBox"
        Me.FPLXComboBox.Size = New System.Drawing.Size(200, 20)
        Me.FPLXComboBox.TabIndex = 137
        '
        'SFKPComboBox
        '
        Me.SFKPComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "SFKP", True))
        Me.SFKPComboBox.FormattingEnabled = True
        Me.SFKPComboBox.Items.AddRange(New Object() {"是", "否"})
        Me.SFKPComboBox.Location = New System.Drawing.Point(80, 219)
        Me.SFKPComboBox.Name = "SFKPComboBox"
        Me.SFKPComboBox.Size = New System.Drawing.Size(200, 20)
        Me.SFKPComboBox.TabIndex = 136
        '
        'ZFFSComboBox
        '
        Me.ZFFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "ZFFS", True))
        Me.ZFFSComboBox.FormattingEnabled = True
        Me.ZFFSComboBox.Location = New System.Drawing.Point(80, 193)
        Me.ZFFSComboBox.Name = "ZFFSComboBox"
        Me.ZFFSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.ZFFSComboBox.TabIndex = 135
        '
        'FKYDTextBox
        '
        Me.FKYDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "FKYD", True))
        Me.FKYDTextBox.Location = New System.Drawing.Point(80, 166)
        Me.FKYDTextBox.Name = "FKYDTextBox"
        Me.FKYDTextBox.Size = New System.Drawing.Size(200, 21)
        Me.FKYDTextBox.TabIndex = 134
        '
        'JHAddressTextBox
        '
        Me.JHAddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "JHAddress", True))
        Me.JHAddressTextBox.Location = New System.Drawing.Point(411, 139)
        Me.JHAddressTextBox.Name = "JHAddressTextBox"
        Me.JHAddressTextBox.Size = New System.Drawing.Size(200, 21)
        Me.JHAddressTextBox.TabIndex = 133
        '
        'JHSJDateTimePicker
        '
        Me.JHSJDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CGDDBindingSource, "JHSJ", True))
        Me.JHSJDateTimePicker.Location = New System.Drawing.Point(411, 113)
        Me.JHSJDateTimePicker.Name = "JHSJDateTimePicker"
        Me.JHSJDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.JHSJDateTimePicker.TabIndex = 132
        '
        'JHFSComboBox
        '
        Me.JHFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "JHFS", True))
        Me.JHFSComboBox.FormattingEnabled = True
        Me.JHFSComboBox.Items.AddRange(New Object() {"物流", "送货", "自提", "其它"})
        Me.JHFSComboBox.Location = New System.Drawing.Point(80, 140)
        Me.JHFSComboBox.Name = "JHFSComboBox"
        Me.JHFSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.JHFSComboBox.TabIndex = 131
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(80, 113)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(200, 21)
        Me.PhoneTextBox.TabIndex = 130
        '
        'HTBHTextBox
        '
        Me.HTBHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "HTBH", True))
        Me.HTBHTextBox.Location = New System.Drawing.Point(411, 86)
        Me.HTBHTextBox.Name = "HTBHTextBox"
        Me.HTBHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.HTBHTextBox.TabIndex = 129
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(80, 86)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(200, 21)
        Me.AddressTextBox.TabIndex = 128
        '
        'GYSComboBox
        '
        Me.GYSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "GYS", True))
        Me.GYSComboBox.FormattingEnabled = True
        Me.GYSComboBox.Location = New System.Drawing.Point(411, 60)
        Me.GYSComboBox.Name = "GYSComboBox"
        Me.GYSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.GYSComboBox.TabIndex = 127
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Status", True))
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.Location = New System.Drawing.Point(411, 245)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(200, 21)
        Me.StatusTextBox.TabIndex = 126
        '
        'BMComboBox
        '
        Me.BMComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "BM", True))
        Me.BMComboBox.FormattingEnabled = True
        Me.BMComboBox.Location = New System.Drawing.Point(411, 272)
        Me.BMComboBox.Name = "BMComboBox"
        Me.BMComboBox.Size = New System.Drawing.Size(200, 20)
        Me.BMComboBox.TabIndex = 125
        '
        'EmployeeComboBox
        '
        Me.EmployeeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "Employee", True))
        Me.EmployeeComboBox.FormattingEnabled = True
        Me.EmployeeComboBox.Location = New System.Drawing.Point(80, 272)
        Me.EmployeeComboBox.Name = "EmployeeComboBox"
        Me.EmployeeComboBox.Size = New System.Drawing.Size(200, 20)
        Me.EmployeeComboBox.TabIndex = 124
        '
        'CKComboBox
        '
        Me.CKComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "CK", True))
        Me.CKComboBox.FormattingEnabled = True
        Me.CKComboBox.Location = New System.Drawing.Point(80, 60)
        Me.CKComboBox.Name = "CKComboBox"
        Me.CKComboBox.Size = New System.Drawing.Size(200, 20)
        Me.CKComboBox.TabIndex = 123
        '
        'LXComboBox
        '
        Me.LXComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "LX", True))
        Me.LXComboBox.FormattingEnabled = True
        Me.LXComboBox.Location = New System.Drawing.Point(411, 33)
        Me.LXComboBox.Name = "LXComboBox"
        Me.LXComboBox.Size = New System.Drawing.Size(200, 20)
        Me.LXComboBox.TabIndex = 122
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CGDDBindingSource, "DateOn", True))
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(80, 33)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DateOnDateTimePicker.TabIndex = 121
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "BH", True))
        Me.BHTextBox.Enabled = False
        Me.BHTextBox.Location = New System.Drawing.Point(80, 6)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BHTextBox.TabIndex = 120
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(636, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 24)
        Me.Button5.TabIndex = 119
        Me.Button5.Text = "选择"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(511, 337)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 117
        Me.Button3.Text = "放弃"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(430, 337)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 116
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(511, 325)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 115
        Me.Button2.Text = "放弃"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(430, 325)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 114
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'CGDDIDTextBox
        '
        Me.CGDDIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "CGDDID", True))
        Me.CGDDIDTextBox.Location = New System.Drawing.Point(308, 298)
        Me.CGDDIDTextBox.Name = "CGDDIDTextBox"
        Me.CGDDIDTextBox.Size = New System.Drawing.Size(50, 21)
        Me.CGDDIDTextBox.TabIndex = 143
        '
        'YFDHTextBox
        '
        Me.YFDHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDBindingSource, "YFDH", True))
        Me.YFDHTextBox.Location = New System.Drawing.Point(469, 298)
        Me.YFDHTextBox.Name = "YFDHTextBox"
        Me.YFDHTextBox.Size = New System.Drawing.Size(53, 21)
        Me.YFDHTextBox.TabIndex = 142
        '
        'LXTextBox
        '
        Me.LXTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YFDBindingSource, "LX", True))
        Me.LXTextBox.Location = New System.Drawing.Point(347, 298)
        Me.LXTextBox.Name = "LXTextBox"
        Me.LXTextBox.Size = New System.Drawing.Size(42, 21)
        Me.LXTextBox.TabIndex = 73
        Me.LXTextBox.Visible = False
        '
        'YFDBindingSource
        '
        Me.YFDBindingSource.DataMember = "YFD"
        Me.YFDBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'MCTextBox
        '
        Me.MCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "MC", True))
        Me.MCTextBox.Location = New System.Drawing.Point(430, 298)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(33, 21)
        Me.MCTextBox.TabIndex = 72
        Me.MCTextBox.Visible = False
        '
        'GYSXZBindingSource
        '
        Me.GYSXZBindingSource.DataMember = "GYSXZ"
        Me.GYSXZBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CGDDDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(964, 395)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表信息"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CGDDDataGridView
        '
        Me.CGDDDataGridView.AllowUserToAddRows = False
        Me.CGDDDataGridView.AutoGenerateColumns = False
        Me.CGDDDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGDDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.CGDDDataGridView.DataSource = Me.CGDDBindingSource
        Me.CGDDDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CGDDDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.CGDDDataGridView.Name = "CGDDDataGridView"
        Me.CGDDDataGridView.ReadOnly = True
        Me.CGDDDataGridView.RowTemplate.Height = 23
        Me.CGDDDataGridView.Size = New System.Drawing.Size(958, 389)
        Me.CGDDDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn2.HeaderText = "采购订单号"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DateOn"
        Me.DataGridViewTextBoxColumn3.HeaderText = "采购时间"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LX"
        Me.DataGridViewTextBoxColumn4.HeaderText = "采购类型"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CK"
        Me.DataGridViewTextBoxColumn5.HeaderText = "仓库"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Employee"
        Me.DataGridViewTextBoxColumn6.HeaderText = "经办人"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "BM"
        Me.DataGridViewTextBoxColumn7.HeaderText = "部门"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn8.HeaderText = "状态"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "GYS"
        Me.DataGridViewTextBoxColumn9.HeaderText = "供应商"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Address"
        Me.DataGridViewTextBoxColumn10.HeaderText = "供应商地址"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "HTBH"
        Me.DataGridViewTextBoxColumn11.HeaderText = "合同编号"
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
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "JHFS"
        Me.DataGridViewTextBoxColumn13.HeaderText = "交货方式"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "JHSJ"
        Me.DataGridViewTextBoxColumn14.HeaderText = "交货时间"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "JHAddress"
        Me.DataGridViewTextBoxColumn15.HeaderText = "交货地点"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "FKYD"
        Me.DataGridViewTextBoxColumn16.HeaderText = "付款约定"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ZFFS"
        Me.DataGridViewTextBoxColumn17.HeaderText = "付款方式"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "SFKP"
        Me.DataGridViewTextBoxColumn18.HeaderText = "是否开票"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "FPLX"
        Me.DataGridViewTextBoxColumn19.HeaderText = "发票类型"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "JSFS"
        Me.DataGridViewTextBoxColumn20.HeaderText = "结算方式"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn21.HeaderText = "金额"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Descri"
        Me.DataGridViewTextBoxColumn22.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.ToolStrip2)
        Me.GroupBox1.Location = New System.Drawing.Point(60, 456)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(964, 215)
        Me.GroupBox1.TabIndex = 71
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "订单内容"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.CGDDNRDataGridView)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(958, 195)
        Me.Panel1.TabIndex = 71
        '
        'CGDDNRDataGridView
        '
        Me.CGDDNRDataGridView.AllowUserToAddRows = False
        Me.CGDDNRDataGridView.AutoGenerateColumns = False
        Me.CGDDNRDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGDDNRDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30})
        Me.CGDDNRDataGridView.DataSource = Me.CGDDNRBindingSource2
        Me.CGDDNRDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CGDDNRDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CGDDNRDataGridView.Name = "CGDDNRDataGridView"
        Me.CGDDNRDataGridView.RowTemplate.Height = 23
        Me.CGDDNRDataGridView.Size = New System.Drawing.Size(958, 195)
        Me.CGDDNRDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CGDDNRID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn23.HeaderText = "订单编号"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "BM"
        Me.DataGridViewTextBoxColumn24.HeaderText = "物品编码"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "MC"
        Me.DataGridViewTextBoxColumn25.HeaderText = "物品名称"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "SL"
        Me.DataGridViewTextBoxColumn26.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn27.HeaderText = "单价"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "GuiG"
        Me.DataGridViewTextBoxColumn28.HeaderText = "规格"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "JLDW"
        Me.DataGridViewTextBoxColumn29.HeaderText = "计量单位"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Descri"
        Me.DataGridViewTextBoxColumn30.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'CGDDNRBindingSource2
        '
        Me.CGDDNRBindingSource2.DataMember = "CGDDNR"
        Me.CGDDNRBindingSource2.DataSource = Me.DrabeDexDataSet3
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton10, Me.ToolStripButton14, Me.ToolStripSeparator2})
        Me.ToolStrip2.Location = New System.Drawing.Point(3, 17)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(773, 48)
        Me.ToolStrip2.Stretch = True
        Me.ToolStrip2.TabIndex = 70
        Me.ToolStrip2.Text = "ToolStrip2"
        Me.ToolStrip2.Visible = False
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton4.Text = "新建"
        Me.ToolStripButton4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton10.Text = "刷新"
        Me.ToolStripButton10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton14.Text = "删除"
        Me.ToolStripButton14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 48)
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'CGDDTableAdapter
        '
        Me.CGDDTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.DHDNRTableAdapter = Nothing
        Me.TableAdapterManager.DHDTableAdapter = Nothing
        Me.TableAdapterManager.DQKCTableAdapter = Nothing
        Me.TableAdapterManager.GYSXZTableAdapter = Me.GYSXZTableAdapter
        Me.TableAdapterManager.KCZNRTableAdapter = Nothing
        Me.TableAdapterManager.KCZTableAdapter = Nothing
        Me.TableAdapterManager.LSXJNRTableAdapter = Nothing
        Me.TableAdapterManager.RKDNRTableAdapter = Nothing
        Me.TableAdapterManager.RKDTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.XJDYDDTableAdapter = Nothing
        Me.TableAdapterManager.YFDTableAdapter = Me.YFDTableAdapter
        '
        'CGDDNRTableAdapter
        '
        Me.CGDDNRTableAdapter.ClearBeforeFill = True
        '
        'GYSXZTableAdapter
        '
        Me.GYSXZTableAdapter.ClearBeforeFill = True
        '
        'YFDTableAdapter
        '
        Me.YFDTableAdapter.ClearBeforeFill = True
        '
        'CGDDNRBindingSource
        '
        Me.CGDDNRBindingSource.DataSource = Me.DrabeDexDataSet3
        Me.CGDDNRBindingSource.Position = 0
        '
        'CGDDNRBindingSource1
        '
        Me.CGDDNRBindingSource1.DataSource = Me.DrabeDexDataSet3
        Me.CGDDNRBindingSource1.Position = 0
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.CGDDBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Left
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 48)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(53, 622)
        Me.BindingNavigator1.TabIndex = 74
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(50, 17)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(50, 6)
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
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(50, 6)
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
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.选中行打印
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
        'frmCGDD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1040, 670)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCGDD"
        Me.Text = "采购订单"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DrabeDexDataSet3 As drabeDex.drabeDexDataSet3
    Friend WithEvents CGDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CGDDTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.CGDDTableAdapter
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager
    Friend WithEvents CGDDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JHAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JHSJDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents JHFSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HTBHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GYSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BMComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EmployeeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CKComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LXComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FPLXComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SFKPComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ZFFSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FKYDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YFDHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DYSQDBHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JSFSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CGDDIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CGDDNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CGDDNRBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CGDDNRTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.CGDDNRTableAdapter
    Friend WithEvents CGDDNRBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents CGDDNRDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GYSXZTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.GYSXZTableAdapter
    Friend WithEvents GYSXZBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YFDTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.YFDTableAdapter
    Friend WithEvents YFDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DgVprint1 As VBprinter.DGVprint
End Class
