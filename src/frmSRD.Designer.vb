<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSRD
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
        Dim YELabel As System.Windows.Forms.Label
        Dim SRDIDLabel As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim DateOnLabel As System.Windows.Forms.Label
        Dim KHLabel As System.Windows.Forms.Label
        Dim GYSLabel As System.Windows.Forms.Label
        Dim LXLabel As System.Windows.Forms.Label
        Dim FKFSLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim ZHLabel As System.Windows.Forms.Label
        Dim JBRLabel As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim ZHMXIDLabel As System.Windows.Forms.Label
        Dim ZHXXIDLabel As System.Windows.Forms.Label
        Dim SKJLIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSRD))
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
        Me.SRDBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.SRDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet5 = New drabeDex.drabeDexDataSet5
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
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.FKFSComboBox = New System.Windows.Forms.ComboBox
        Me.BHTextBox = New System.Windows.Forms.TextBox
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.KHComboBox = New System.Windows.Forms.ComboBox
        Me.GYSComboBox = New System.Windows.Forms.ComboBox
        Me.LXComboBox = New System.Windows.Forms.ComboBox
        Me.PriceComboBox = New System.Windows.Forms.ComboBox
        Me.StatusTextBox = New System.Windows.Forms.TextBox
        Me.ZHComboBox = New System.Windows.Forms.ComboBox
        Me.JBRComboBox = New System.Windows.Forms.ComboBox
        Me.BMComboBox = New System.Windows.Forms.ComboBox
        Me.DescriTextBox = New System.Windows.Forms.TextBox
        Me.SRDIDTextBox = New System.Windows.Forms.TextBox
        Me.YETextBox = New System.Windows.Forms.TextBox
        Me.ZHXXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet4 = New drabeDex.drabeDexDataSet4
        Me.ZHXXIDTextBox = New System.Windows.Forms.TextBox
        Me.ZHMXIDTextBox = New System.Windows.Forms.TextBox
        Me.ZHMXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SKJLIDTextBox = New System.Windows.Forms.TextBox
        Me.SKJLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet6 = New drabeDex.drabeDexDataSet6
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.SRDDataGridView = New System.Windows.Forms.DataGridView
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GYSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FKFSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JBRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZHXXTableAdapter = New drabeDex.drabeDexDataSet4TableAdapters.ZHXXTableAdapter
        Me.ZHMXTableAdapter = New drabeDex.drabeDexDataSet4TableAdapters.ZHMXTableAdapter
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet4TableAdapters.TableAdapterManager
        Me.SKJLTableAdapter = New drabeDex.drabeDexDataSet6TableAdapters.SKJLTableAdapter
        Me.TableAdapterManager1 = New drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager
        Me.SRDTableAdapter = New drabeDex.drabeDexDataSet5TableAdapters.SRDTableAdapter
        Me.DgVprint1 = New VBprinter.DGVprint(Me.components)
        YELabel = New System.Windows.Forms.Label
        SRDIDLabel = New System.Windows.Forms.Label
        BHLabel = New System.Windows.Forms.Label
        DateOnLabel = New System.Windows.Forms.Label
        KHLabel = New System.Windows.Forms.Label
        GYSLabel = New System.Windows.Forms.Label
        LXLabel = New System.Windows.Forms.Label
        FKFSLabel = New System.Windows.Forms.Label
        PriceLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        ZHLabel = New System.Windows.Forms.Label
        JBRLabel = New System.Windows.Forms.Label
        BMLabel = New System.Windows.Forms.Label
        DescriLabel = New System.Windows.Forms.Label
        ZHMXIDLabel = New System.Windows.Forms.Label
        ZHXXIDLabel = New System.Windows.Forms.Label
        SKJLIDLabel = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SRDBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SRDBindingNavigator.SuspendLayout()
        CType(Me.SRDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.ZHXXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZHMXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SKJLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.SRDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'YELabel
        '
        YELabel.AutoSize = True
        YELabel.Location = New System.Drawing.Point(44, 253)
        YELabel.Name = "YELabel"
        YELabel.Size = New System.Drawing.Size(23, 12)
        YELabel.TabIndex = 119
        YELabel.Text = "YE:"
        YELabel.Visible = False
        '
        'SRDIDLabel
        '
        SRDIDLabel.AutoSize = True
        SRDIDLabel.Location = New System.Drawing.Point(95, 209)
        SRDIDLabel.Name = "SRDIDLabel"
        SRDIDLabel.Size = New System.Drawing.Size(41, 12)
        SRDIDLabel.TabIndex = 0
        SRDIDLabel.Text = "SRDID:"
        SRDIDLabel.Visible = False
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(14, 19)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(53, 12)
        BHLabel.TabIndex = 2
        BHLabel.Text = "收入单号"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(295, 17)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(53, 12)
        DateOnLabel.TabIndex = 4
        DateOnLabel.Text = "产生时间"
        '
        'KHLabel
        '
        KHLabel.AutoSize = True
        KHLabel.Location = New System.Drawing.Point(14, 46)
        KHLabel.Name = "KHLabel"
        KHLabel.Size = New System.Drawing.Size(29, 12)
        KHLabel.TabIndex = 6
        KHLabel.Text = "客户"
        '
        'GYSLabel
        '
        GYSLabel.AutoSize = True
        GYSLabel.Location = New System.Drawing.Point(295, 43)
        GYSLabel.Name = "GYSLabel"
        GYSLabel.Size = New System.Drawing.Size(41, 12)
        GYSLabel.TabIndex = 8
        GYSLabel.Text = "供应商"
        '
        'LXLabel
        '
        LXLabel.AutoSize = True
        LXLabel.Location = New System.Drawing.Point(14, 72)
        LXLabel.Name = "LXLabel"
        LXLabel.Size = New System.Drawing.Size(53, 12)
        LXLabel.TabIndex = 10
        LXLabel.Text = "收入类型"
        '
        'FKFSLabel
        '
        FKFSLabel.AutoSize = True
        FKFSLabel.Location = New System.Drawing.Point(14, 98)
        FKFSLabel.Name = "FKFSLabel"
        FKFSLabel.Size = New System.Drawing.Size(53, 12)
        FKFSLabel.TabIndex = 12
        FKFSLabel.Text = "付款方式"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(14, 125)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(53, 12)
        PriceLabel.TabIndex = 14
        PriceLabel.Text = "金额(元)"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(295, 69)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(29, 12)
        StatusLabel.TabIndex = 16
        StatusLabel.Text = "状态"
        '
        'ZHLabel
        '
        ZHLabel.AutoSize = True
        ZHLabel.Location = New System.Drawing.Point(295, 95)
        ZHLabel.Name = "ZHLabel"
        ZHLabel.Size = New System.Drawing.Size(29, 12)
        ZHLabel.TabIndex = 18
        ZHLabel.Text = "账户"
        '
        'JBRLabel
        '
        JBRLabel.AutoSize = True
        JBRLabel.Location = New System.Drawing.Point(14, 151)
        JBRLabel.Name = "JBRLabel"
        JBRLabel.Size = New System.Drawing.Size(41, 12)
        JBRLabel.TabIndex = 20
        JBRLabel.Text = "经办人"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(295, 151)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(29, 12)
        BMLabel.TabIndex = 22
        BMLabel.Text = "部门"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(14, 177)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 24
        DescriLabel.Text = "备注"
        '
        'ZHMXIDLabel
        '
        ZHMXIDLabel.AutoSize = True
        ZHMXIDLabel.Location = New System.Drawing.Point(136, 246)
        ZHMXIDLabel.Name = "ZHMXIDLabel"
        ZHMXIDLabel.Size = New System.Drawing.Size(47, 12)
        ZHMXIDLabel.TabIndex = 120
        ZHMXIDLabel.Text = "ZHMXID:"
        ZHMXIDLabel.Visible = False
        '
        'ZHXXIDLabel
        '
        ZHXXIDLabel.AutoSize = True
        ZHXXIDLabel.Location = New System.Drawing.Point(168, 296)
        ZHXXIDLabel.Name = "ZHXXIDLabel"
        ZHXXIDLabel.Size = New System.Drawing.Size(47, 12)
        ZHXXIDLabel.TabIndex = 121
        ZHXXIDLabel.Text = "ZHXXID:"
        ZHXXIDLabel.Visible = False
        '
        'SKJLIDLabel
        '
        SKJLIDLabel.AutoSize = True
        SKJLIDLabel.Location = New System.Drawing.Point(219, 256)
        SKJLIDLabel.Name = "SKJLIDLabel"
        SKJLIDLabel.Size = New System.Drawing.Size(47, 12)
        SKJLIDLabel.TabIndex = 122
        SKJLIDLabel.Text = "SKJLID:"
        SKJLIDLabel.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(877, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 72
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
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "收入单号", "时间", "收入类型", "付款方式", "账户", "经办人", "部门", "状态"})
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
        'SRDBindingNavigator
        '
        Me.SRDBindingNavigator.AddNewItem = Nothing
        Me.SRDBindingNavigator.AutoSize = False
        Me.SRDBindingNavigator.BackColor = System.Drawing.Color.Gainsboro
        Me.SRDBindingNavigator.BindingSource = Me.SRDBindingSource
        Me.SRDBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SRDBindingNavigator.DeleteItem = Nothing
        Me.SRDBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.SRDBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.SRDBindingNavigator.Location = New System.Drawing.Point(0, 48)
        Me.SRDBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SRDBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SRDBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SRDBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SRDBindingNavigator.Name = "SRDBindingNavigator"
        Me.SRDBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SRDBindingNavigator.Size = New System.Drawing.Size(48, 385)
        Me.SRDBindingNavigator.TabIndex = 73
        Me.SRDBindingNavigator.Text = "BindingNavigator1"
        '
        'SRDBindingSource
        '
        Me.SRDBindingSource.DataMember = "SRD"
        Me.SRDBindingSource.DataSource = Me.DrabeDexDataSet5
        '
        'DrabeDexDataSet5
        '
        Me.DrabeDexDataSet5.DataSetName = "drabeDexDataSet5"
        Me.DrabeDexDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(46, 17)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.BackColor = System.Drawing.Color.Gainsboro
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(46, 20)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(46, 20)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(46, 6)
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
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(46, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(46, 20)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(46, 20)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(46, 6)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(48, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(829, 385)
        Me.TabControl1.TabIndex = 74
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(SKJLIDLabel)
        Me.TabPage1.Controls.Add(ZHXXIDLabel)
        Me.TabPage1.Controls.Add(ZHMXIDLabel)
        Me.TabPage1.Controls.Add(YELabel)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.FKFSComboBox)
        Me.TabPage1.Controls.Add(SRDIDLabel)
        Me.TabPage1.Controls.Add(BHLabel)
        Me.TabPage1.Controls.Add(Me.BHTextBox)
        Me.TabPage1.Controls.Add(DateOnLabel)
        Me.TabPage1.Controls.Add(Me.DateOnDateTimePicker)
        Me.TabPage1.Controls.Add(KHLabel)
        Me.TabPage1.Controls.Add(Me.KHComboBox)
        Me.TabPage1.Controls.Add(GYSLabel)
        Me.TabPage1.Controls.Add(Me.GYSComboBox)
        Me.TabPage1.Controls.Add(LXLabel)
        Me.TabPage1.Controls.Add(Me.LXComboBox)
        Me.TabPage1.Controls.Add(FKFSLabel)
        Me.TabPage1.Controls.Add(PriceLabel)
        Me.TabPage1.Controls.Add(Me.PriceComboBox)
        Me.TabPage1.Controls.Add(StatusLabel)
        Me.TabPage1.Controls.Add(Me.StatusTextBox)
        Me.TabPage1.Controls.Add(ZHLabel)
        Me.TabPage1.Controls.Add(Me.ZHComboBox)
        Me.TabPage1.Controls.Add(JBRLabel)
        Me.TabPage1.Controls.Add(Me.JBRComboBox)
        Me.TabPage1.Controls.Add(BMLabel)
        Me.TabPage1.Controls.Add(Me.BMComboBox)
        Me.TabPage1.Controls.Add(DescriLabel)
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(Me.SRDIDTextBox)
        Me.TabPage1.Controls.Add(Me.YETextBox)
        Me.TabPage1.Controls.Add(Me.ZHXXIDTextBox)
        Me.TabPage1.Controls.Add(Me.ZHMXIDTextBox)
        Me.TabPage1.Controls.Add(Me.SKJLIDTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(821, 359)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细信息"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(354, 122)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(200, 21)
        Me.TextBox6.TabIndex = 125
        Me.TextBox6.Text = "0.00"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(294, 125)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 124
        Me.Label10.Text = "金额大写"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(461, 209)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 119
        Me.Button3.Text = "放弃"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(371, 209)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 118
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(461, 203)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 117
        Me.Button2.Text = "放弃"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(371, 203)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 116
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'FKFSComboBox
        '
        Me.FKFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SRDBindingSource, "FKFS", True))
        Me.FKFSComboBox.FormattingEnabled = True
        Me.FKFSComboBox.Location = New System.Drawing.Point(73, 95)
        Me.FKFSComboBox.Name = "FKFSComboBox"
        Me.FKFSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.FKFSComboBox.TabIndex = 26
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SRDBindingSource, "BH", True))
        Me.BHTextBox.Enabled = False
        Me.BHTextBox.Location = New System.Drawing.Point(73, 16)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BHTextBox.TabIndex = 3
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SRDBindingSource, "DateOn", True))
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(354, 13)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DateOnDateTimePicker.TabIndex = 5
        '
        'KHComboBox
        '
        Me.KHComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SRDBindingSource, "KH", True))
        Me.KHComboBox.FormattingEnabled = True
        Me.KHComboBox.Location = New System.Drawing.Point(73, 43)
        Me.KHComboBox.Name = "KHComboBox"
        Me.KHComboBox.Size = New System.Drawing.Size(200, 20)
        Me.KHComboBox.TabIndex = 7
        '
        'GYSComboBox
        '
        Me.GYSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SRDBindingSource, "GYS", True))
        Me.GYSComboBox.FormattingEnabled = True
        Me.GYSComboBox.Location = New System.Drawing.Point(354, 40)
        Me.GYSComboBox.Name = "GYSComboBox"
        Me.GYSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.GYSComboBox.TabIndex = 9
        '
        'LXComboBox
        '
        Me.LXComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SRDBindingSource, "LX", True))
        Me.LXComboBox.FormattingEnabled = True
        Me.LXComboBox.Location = New System.Drawing.Point(73, 69)
        Me.LXComboBox.Name = "LXComboBox"
        Me.LXComboBox.Size = New System.Drawing.Size(200, 20)
        Me.LXComboBox.TabIndex = 11
        '
        'PriceComboBox
        '
        Me.PriceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SRDBindingSource, "Price", True))
        Me.PriceComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriceComboBox.FormattingEnabled = True
        Me.PriceComboBox.Location = New System.Drawing.Point(73, 122)
        Me.PriceComboBox.Name = "PriceComboBox"
        Me.PriceComboBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PriceComboBox.Size = New System.Drawing.Size(200, 20)
        Me.PriceComboBox.TabIndex = 15
        Me.PriceComboBox.Text = "0.00"
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SRDBindingSource, "Status", True))
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.Location = New System.Drawing.Point(354, 66)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(200, 21)
        Me.StatusTextBox.TabIndex = 17
        '
        'ZHComboBox
        '
        Me.ZHComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SRDBindingSource, "ZH", True))
        Me.ZHComboBox.FormattingEnabled = True
        Me.ZHComboBox.Location = New System.Drawing.Point(354, 92)
        Me.ZHComboBox.Name = "ZHComboBox"
        Me.ZHComboBox.Size = New System.Drawing.Size(200, 20)
        Me.ZHComboBox.TabIndex = 19
        '
        'JBRComboBox
        '
        Me.JBRComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SRDBindingSource, "JBR", True))
        Me.JBRComboBox.FormattingEnabled = True
        Me.JBRComboBox.Location = New System.Drawing.Point(73, 148)
        Me.JBRComboBox.Name = "JBRComboBox"
        Me.JBRComboBox.Size = New System.Drawing.Size(200, 20)
        Me.JBRComboBox.TabIndex = 21
        '
        'BMComboBox
        '
        Me.BMComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SRDBindingSource, "BM", True))
        Me.BMComboBox.FormattingEnabled = True
        Me.BMComboBox.Location = New System.Drawing.Point(354, 148)
        Me.BMComboBox.Name = "BMComboBox"
        Me.BMComboBox.Size = New System.Drawing.Size(200, 20)
        Me.BMComboBox.TabIndex = 23
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SRDBindingSource, "Descri", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(73, 174)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(481, 21)
        Me.DescriTextBox.TabIndex = 25
        '
        'SRDIDTextBox
        '
        Me.SRDIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SRDBindingSource, "SRDID", True))
        Me.SRDIDTextBox.Location = New System.Drawing.Point(140, 174)
        Me.SRDIDTextBox.Name = "SRDIDTextBox"
        Me.SRDIDTextBox.Size = New System.Drawing.Size(84, 21)
        Me.SRDIDTextBox.TabIndex = 1
        '
        'YETextBox
        '
        Me.YETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHXXBindingSource, "YE", True))
        Me.YETextBox.Location = New System.Drawing.Point(250, 174)
        Me.YETextBox.Name = "YETextBox"
        Me.YETextBox.Size = New System.Drawing.Size(45, 21)
        Me.YETextBox.TabIndex = 120
        '
        'ZHXXBindingSource
        '
        Me.ZHXXBindingSource.DataMember = "ZHXX"
        Me.ZHXXBindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'DrabeDexDataSet4
        '
        Me.DrabeDexDataSet4.DataSetName = "drabeDexDataSet4"
        Me.DrabeDexDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ZHXXIDTextBox
        '
        Me.ZHXXIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHXXBindingSource, "ZHXXID", True))
        Me.ZHXXIDTextBox.Location = New System.Drawing.Point(272, 174)
        Me.ZHXXIDTextBox.Name = "ZHXXIDTextBox"
        Me.ZHXXIDTextBox.Size = New System.Drawing.Size(52, 21)
        Me.ZHXXIDTextBox.TabIndex = 122
        '
        'ZHMXIDTextBox
        '
        Me.ZHMXIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "ZHMXID", True))
        Me.ZHMXIDTextBox.Location = New System.Drawing.Point(196, 174)
        Me.ZHMXIDTextBox.Name = "ZHMXIDTextBox"
        Me.ZHMXIDTextBox.Size = New System.Drawing.Size(48, 21)
        Me.ZHMXIDTextBox.TabIndex = 121
        '
        'ZHMXBindingSource
        '
        Me.ZHMXBindingSource.DataMember = "ZHMX"
        Me.ZHMXBindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'SKJLIDTextBox
        '
        Me.SKJLIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SKJLBindingSource, "SKJLID", True))
        Me.SKJLIDTextBox.Location = New System.Drawing.Point(250, 174)
        Me.SKJLIDTextBox.Name = "SKJLIDTextBox"
        Me.SKJLIDTextBox.Size = New System.Drawing.Size(42, 21)
        Me.SKJLIDTextBox.TabIndex = 123
        '
        'SKJLBindingSource
        '
        Me.SKJLBindingSource.DataMember = "SKJL"
        Me.SKJLBindingSource.DataSource = Me.DrabeDexDataSet6
        '
        'DrabeDexDataSet6
        '
        Me.DrabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.DrabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SRDDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(563, 359)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表信息"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'SRDDataGridView
        '
        Me.SRDDataGridView.AllowUserToAddRows = False
        Me.SRDDataGridView.AutoGenerateColumns = False
        Me.SRDDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SRDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BHDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn, Me.KHDataGridViewTextBoxColumn, Me.GYSDataGridViewTextBoxColumn, Me.LXDataGridViewTextBoxColumn, Me.FKFSDataGridViewTextBoxColumn, Me.ZHDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.JBRDataGridViewTextBoxColumn, Me.BMDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn})
        Me.SRDDataGridView.DataSource = Me.SRDBindingSource
        Me.SRDDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SRDDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.SRDDataGridView.Name = "SRDDataGridView"
        Me.SRDDataGridView.ReadOnly = True
        Me.SRDDataGridView.RowTemplate.Height = 23
        Me.SRDDataGridView.Size = New System.Drawing.Size(557, 353)
        Me.SRDDataGridView.TabIndex = 52
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "收入单号"
        Me.BHDataGridViewTextBoxColumn.Name = "BHDataGridViewTextBoxColumn"
        Me.BHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateOnDataGridViewTextBoxColumn
        '
        Me.DateOnDataGridViewTextBoxColumn.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn.HeaderText = "时间"
        Me.DateOnDataGridViewTextBoxColumn.Name = "DateOnDataGridViewTextBoxColumn"
        Me.DateOnDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KHDataGridViewTextBoxColumn
        '
        Me.KHDataGridViewTextBoxColumn.DataPropertyName = "KH"
        Me.KHDataGridViewTextBoxColumn.HeaderText = "客户"
        Me.KHDataGridViewTextBoxColumn.Name = "KHDataGridViewTextBoxColumn"
        Me.KHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GYSDataGridViewTextBoxColumn
        '
        Me.GYSDataGridViewTextBoxColumn.DataPropertyName = "GYS"
        Me.GYSDataGridViewTextBoxColumn.HeaderText = "供应商"
        Me.GYSDataGridViewTextBoxColumn.Name = "GYSDataGridViewTextBoxColumn"
        Me.GYSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LXDataGridViewTextBoxColumn
        '
        Me.LXDataGridViewTextBoxColumn.DataPropertyName = "LX"
        Me.LXDataGridViewTextBoxColumn.HeaderText = "类型"
        Me.LXDataGridViewTextBoxColumn.Name = "LXDataGridViewTextBoxColumn"
        Me.LXDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FKFSDataGridViewTextBoxColumn
        '
        Me.FKFSDataGridViewTextBoxColumn.DataPropertyName = "FKFS"
        Me.FKFSDataGridViewTextBoxColumn.HeaderText = "付款方式"
        Me.FKFSDataGridViewTextBoxColumn.Name = "FKFSDataGridViewTextBoxColumn"
        Me.FKFSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZHDataGridViewTextBoxColumn
        '
        Me.ZHDataGridViewTextBoxColumn.DataPropertyName = "ZH"
        Me.ZHDataGridViewTextBoxColumn.HeaderText = "账户"
        Me.ZHDataGridViewTextBoxColumn.Name = "ZHDataGridViewTextBoxColumn"
        Me.ZHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "金额"
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        Me.PriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JBRDataGridViewTextBoxColumn
        '
        Me.JBRDataGridViewTextBoxColumn.DataPropertyName = "JBR"
        Me.JBRDataGridViewTextBoxColumn.HeaderText = "经办人"
        Me.JBRDataGridViewTextBoxColumn.Name = "JBRDataGridViewTextBoxColumn"
        Me.JBRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BMDataGridViewTextBoxColumn
        '
        Me.BMDataGridViewTextBoxColumn.DataPropertyName = "BM"
        Me.BMDataGridViewTextBoxColumn.HeaderText = "部门"
        Me.BMDataGridViewTextBoxColumn.Name = "BMDataGridViewTextBoxColumn"
        Me.BMDataGridViewTextBoxColumn.ReadOnly = True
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
        'ZHXXTableAdapter
        '
        Me.ZHXXTableAdapter.ClearBeforeFill = True
        '
        'ZHMXTableAdapter
        '
        Me.ZHMXTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CGTHTableAdapter = Nothing
        Me.TableAdapterManager.CKDNRTableAdapter = Nothing
        Me.TableAdapterManager.CKDTableAdapter = Nothing
        Me.TableAdapterManager.FKDNRTableAdapter = Nothing
        Me.TableAdapterManager.FKDTableAdapter = Nothing
        Me.TableAdapterManager.LSDDTableAdapter = Nothing
        Me.TableAdapterManager.LSNRTableAdapter = Nothing
        Me.TableAdapterManager.THNRTableAdapter = Nothing
        Me.TableAdapterManager.TKDTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSet4TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.YUFDTableAdapter = Nothing
        Me.TableAdapterManager.ZHMXTableAdapter = Me.ZHMXTableAdapter
        Me.TableAdapterManager.ZHXXTableAdapter = Me.ZHXXTableAdapter
        Me.TableAdapterManager.ZJRZTableAdapter = Nothing
        '
        'SKJLTableAdapter
        '
        Me.SKJLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.CusTableAdapter = Nothing
        Me.TableAdapterManager1.CZJLTableAdapter = Nothing
        Me.TableAdapterManager1.HireghNRTableAdapter = Nothing
        Me.TableAdapterManager1.JFTableAdapter = Nothing
        Me.TableAdapterManager1.JFXFTableAdapter = Nothing
        Me.TableAdapterManager1.LXJLTableAdapter = Nothing
        Me.TableAdapterManager1.SKJLTableAdapter = Me.SKJLTableAdapter
        Me.TableAdapterManager1.UpdateOrder = drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.YSTableAdapter = Nothing
        '
        'SRDTableAdapter
        '
        Me.SRDTableAdapter.ClearBeforeFill = True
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
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.分页模式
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
        'frmSRD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(877, 433)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.SRDBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSRD"
        Me.Text = "收入单"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.SRDBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SRDBindingNavigator.ResumeLayout(False)
        Me.SRDBindingNavigator.PerformLayout()
        CType(Me.SRDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.ZHXXBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZHMXBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SKJLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.SRDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents SRDBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents FKFSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents KHComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GYSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LXComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PriceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZHComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents JBRComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BMComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SRDIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YETextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SRDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DrabeDexDataSet5 As drabeDex.drabeDexDataSet5
    Friend WithEvents SRDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SRDTableAdapter As drabeDex.drabeDexDataSet5TableAdapters.SRDTableAdapter
    Friend WithEvents BHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GYSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKFSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JBRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrabeDexDataSet4 As drabeDex.drabeDexDataSet4
    Friend WithEvents ZHXXBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZHXXTableAdapter As drabeDex.drabeDexDataSet4TableAdapters.ZHXXTableAdapter
    Friend WithEvents ZHMXBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZHMXTableAdapter As drabeDex.drabeDexDataSet4TableAdapters.ZHMXTableAdapter
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet4TableAdapters.TableAdapterManager
    Friend WithEvents ZHXXIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZHMXIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DrabeDexDataSet6 As drabeDex.drabeDexDataSet6
    Friend WithEvents SKJLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SKJLTableAdapter As drabeDex.drabeDexDataSet6TableAdapters.SKJLTableAdapter
    Friend WithEvents TableAdapterManager1 As drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager
    Friend WithEvents SKJLIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DgVprint1 As VBprinter.DGVprint
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
