<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRKD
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
        Dim DHDLabel As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim DateOnLabel As System.Windows.Forms.Label
        Dim LXLabel As System.Windows.Forms.Label
        Dim CKLabel As System.Windows.Forms.Label
        Dim GYSLabel As System.Windows.Forms.Label
        Dim JBRLabel As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim RKDIDLabel As System.Windows.Forms.Label
        Dim LXRLabel As System.Windows.Forms.Label
        Dim CKLabel1 As System.Windows.Forms.Label
        Dim BHLabel1 As System.Windows.Forms.Label
        Dim BHLabel2 As System.Windows.Forms.Label
        Dim BHLabel3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRKD))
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
        Me.RKDBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.RKDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DHDTextBox = New System.Windows.Forms.TextBox
        Me.StatusTextBox = New System.Windows.Forms.TextBox
        Me.DescriTextBox = New System.Windows.Forms.TextBox
        Me.LXComboBox = New System.Windows.Forms.ComboBox
        Me.CKComboBox = New System.Windows.Forms.ComboBox
        Me.GYSComboBox = New System.Windows.Forms.ComboBox
        Me.JBRComboBox = New System.Windows.Forms.ComboBox
        Me.BMComboBox = New System.Windows.Forms.ComboBox
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.BHTextBox = New System.Windows.Forms.TextBox
        Me.RKDIDTextBox = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.BHTextBox3 = New System.Windows.Forms.TextBox
        Me.DQKCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BHTextBox2 = New System.Windows.Forms.TextBox
        Me.KCZNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CKComboBox1 = New System.Windows.Forms.ComboBox
        Me.DHDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LXRTextBox = New System.Windows.Forms.TextBox
        Me.YFDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BHTextBox1 = New System.Windows.Forms.TextBox
        Me.KCZBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.RKDDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RKDNRDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RKDNRBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.RKDNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RKDNRTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.RKDNRTableAdapter
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager
        Me.DHDTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.DHDTableAdapter
        Me.DQKCTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.DQKCTableAdapter
        Me.KCZNRTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.KCZNRTableAdapter
        Me.KCZTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.KCZTableAdapter
        Me.RKDTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.RKDTableAdapter
        Me.YFDTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.YFDTableAdapter
        Me.KCZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DgVprint1 = New VBprinter.DGVprint(Me.components)
        DHDLabel = New System.Windows.Forms.Label
        BHLabel = New System.Windows.Forms.Label
        DateOnLabel = New System.Windows.Forms.Label
        LXLabel = New System.Windows.Forms.Label
        CKLabel = New System.Windows.Forms.Label
        GYSLabel = New System.Windows.Forms.Label
        JBRLabel = New System.Windows.Forms.Label
        BMLabel = New System.Windows.Forms.Label
        DescriLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        RKDIDLabel = New System.Windows.Forms.Label
        LXRLabel = New System.Windows.Forms.Label
        CKLabel1 = New System.Windows.Forms.Label
        BHLabel1 = New System.Windows.Forms.Label
        BHLabel2 = New System.Windows.Forms.Label
        BHLabel3 = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        CType(Me.RKDBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RKDBindingNavigator.SuspendLayout()
        CType(Me.RKDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DQKCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KCZNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DHDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YFDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KCZBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.RKDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.RKDNRDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RKDNRBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.RKDNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KCZBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DHDLabel
        '
        DHDLabel.AutoSize = True
        DHDLabel.Location = New System.Drawing.Point(351, 26)
        DHDLabel.Name = "DHDLabel"
        DHDLabel.Size = New System.Drawing.Size(65, 12)
        DHDLabel.TabIndex = 20
        DHDLabel.Text = "到货单编号"
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(18, 26)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(65, 12)
        BHLabel.TabIndex = 2
        BHLabel.Text = "入库单编号"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(18, 58)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(53, 12)
        DateOnLabel.TabIndex = 4
        DateOnLabel.Text = "入库时间"
        '
        'LXLabel
        '
        LXLabel.AutoSize = True
        LXLabel.Location = New System.Drawing.Point(351, 58)
        LXLabel.Name = "LXLabel"
        LXLabel.Size = New System.Drawing.Size(53, 12)
        LXLabel.TabIndex = 6
        LXLabel.Text = "入库类型"
        '
        'CKLabel
        '
        CKLabel.AutoSize = True
        CKLabel.Location = New System.Drawing.Point(18, 84)
        CKLabel.Name = "CKLabel"
        CKLabel.Size = New System.Drawing.Size(29, 12)
        CKLabel.TabIndex = 8
        CKLabel.Text = "仓库"
        '
        'GYSLabel
        '
        GYSLabel.AutoSize = True
        GYSLabel.Location = New System.Drawing.Point(351, 84)
        GYSLabel.Name = "GYSLabel"
        GYSLabel.Size = New System.Drawing.Size(41, 12)
        GYSLabel.TabIndex = 10
        GYSLabel.Text = "供应商"
        '
        'JBRLabel
        '
        JBRLabel.AutoSize = True
        JBRLabel.Location = New System.Drawing.Point(18, 137)
        JBRLabel.Name = "JBRLabel"
        JBRLabel.Size = New System.Drawing.Size(41, 12)
        JBRLabel.TabIndex = 12
        JBRLabel.Text = "经办人"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(351, 137)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(29, 12)
        BMLabel.TabIndex = 14
        BMLabel.Text = "部门"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(18, 163)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 16
        DescriLabel.Text = "备注"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(18, 110)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(29, 12)
        StatusLabel.TabIndex = 18
        StatusLabel.Text = "状态"
        '
        'RKDIDLabel
        '
        RKDIDLabel.AutoSize = True
        RKDIDLabel.Location = New System.Drawing.Point(270, 232)
        RKDIDLabel.Name = "RKDIDLabel"
        RKDIDLabel.Size = New System.Drawing.Size(41, 12)
        RKDIDLabel.TabIndex = 112
        RKDIDLabel.Text = "RKDID:"
        RKDIDLabel.Visible = False
        '
        'LXRLabel
        '
        LXRLabel.AutoSize = True
        LXRLabel.Location = New System.Drawing.Point(8, 200)
        LXRLabel.Name = "LXRLabel"
        LXRLabel.Size = New System.Drawing.Size(29, 12)
        LXRLabel.TabIndex = 123
        LXRLabel.Text = "LXR:"
        LXRLabel.Visible = False
        '
        'CKLabel1
        '
        CKLabel1.AutoSize = True
        CKLabel1.Location = New System.Drawing.Point(178, 200)
        CKLabel1.Name = "CKLabel1"
        CKLabel1.Size = New System.Drawing.Size(23, 12)
        CKLabel1.TabIndex = 124
        CKLabel1.Text = "CK:"
        CKLabel1.Visible = False
        '
        'BHLabel1
        '
        BHLabel1.AutoSize = True
        BHLabel1.Location = New System.Drawing.Point(14, 235)
        BHLabel1.Name = "BHLabel1"
        BHLabel1.Size = New System.Drawing.Size(23, 12)
        BHLabel1.TabIndex = 125
        BHLabel1.Text = "BH:"
        BHLabel1.Visible = False
        '
        'BHLabel2
        '
        BHLabel2.AutoSize = True
        BHLabel2.Location = New System.Drawing.Point(200, 238)
        BHLabel2.Name = "BHLabel2"
        BHLabel2.Size = New System.Drawing.Size(23, 12)
        BHLabel2.TabIndex = 126
        BHLabel2.Text = "BH:"
        BHLabel2.Visible = False
        '
        'BHLabel3
        '
        BHLabel3.AutoSize = True
        BHLabel3.Location = New System.Drawing.Point(458, 235)
        BHLabel3.Name = "BHLabel3"
        BHLabel3.Size = New System.Drawing.Size(23, 12)
        BHLabel3.TabIndex = 127
        BHLabel3.Text = "BH:"
        BHLabel3.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(775, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 68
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
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "入库单编号", "到货单编号", "入库类型", "仓库", "供应商", "经办人", "申请部门", "状态"})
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
        'RKDBindingNavigator
        '
        Me.RKDBindingNavigator.AddNewItem = Nothing
        Me.RKDBindingNavigator.AutoSize = False
        Me.RKDBindingNavigator.BackColor = System.Drawing.Color.Gainsboro
        Me.RKDBindingNavigator.BindingSource = Me.RKDBindingSource
        Me.RKDBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.RKDBindingNavigator.DeleteItem = Nothing
        Me.RKDBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.RKDBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.RKDBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.RKDBindingNavigator.Location = New System.Drawing.Point(0, 48)
        Me.RKDBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.RKDBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.RKDBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.RKDBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.RKDBindingNavigator.Name = "RKDBindingNavigator"
        Me.RKDBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.RKDBindingNavigator.Size = New System.Drawing.Size(51, 444)
        Me.RKDBindingNavigator.Stretch = True
        Me.RKDBindingNavigator.TabIndex = 70
        Me.RKDBindingNavigator.Text = "BindingNavigator1"
        '
        'RKDBindingSource
        '
        Me.RKDBindingSource.DataMember = "RKD"
        Me.RKDBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'DrabeDexDataSet3
        '
        Me.DrabeDexDataSet3.DataSetName = "drabeDexDataSet3"
        Me.DrabeDexDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(49, 17)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(49, 20)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(49, 20)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(49, 6)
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
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(49, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(49, 20)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(49, 20)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(49, 6)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(51, 48)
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
        Me.SplitContainer1.Size = New System.Drawing.Size(724, 444)
        Me.SplitContainer1.SplitterDistance = 292
        Me.SplitContainer1.TabIndex = 71
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(724, 292)
        Me.TabControl1.TabIndex = 70
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(BHLabel3)
        Me.TabPage1.Controls.Add(BHLabel2)
        Me.TabPage1.Controls.Add(BHLabel1)
        Me.TabPage1.Controls.Add(CKLabel1)
        Me.TabPage1.Controls.Add(LXRLabel)
        Me.TabPage1.Controls.Add(Me.DHDTextBox)
        Me.TabPage1.Controls.Add(Me.StatusTextBox)
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(Me.LXComboBox)
        Me.TabPage1.Controls.Add(Me.CKComboBox)
        Me.TabPage1.Controls.Add(Me.GYSComboBox)
        Me.TabPage1.Controls.Add(Me.JBRComboBox)
        Me.TabPage1.Controls.Add(Me.BMComboBox)
        Me.TabPage1.Controls.Add(Me.DateOnDateTimePicker)
        Me.TabPage1.Controls.Add(Me.BHTextBox)
        Me.TabPage1.Controls.Add(RKDIDLabel)
        Me.TabPage1.Controls.Add(Me.RKDIDTextBox)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(DHDLabel)
        Me.TabPage1.Controls.Add(BHLabel)
        Me.TabPage1.Controls.Add(DateOnLabel)
        Me.TabPage1.Controls.Add(LXLabel)
        Me.TabPage1.Controls.Add(CKLabel)
        Me.TabPage1.Controls.Add(GYSLabel)
        Me.TabPage1.Controls.Add(JBRLabel)
        Me.TabPage1.Controls.Add(BMLabel)
        Me.TabPage1.Controls.Add(DescriLabel)
        Me.TabPage1.Controls.Add(StatusLabel)
        Me.TabPage1.Controls.Add(Me.BHTextBox3)
        Me.TabPage1.Controls.Add(Me.BHTextBox2)
        Me.TabPage1.Controls.Add(Me.CKComboBox1)
        Me.TabPage1.Controls.Add(Me.LXRTextBox)
        Me.TabPage1.Controls.Add(Me.BHTextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(716, 266)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细详细"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DHDTextBox
        '
        Me.DHDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RKDBindingSource, "DHD", True))
        Me.DHDTextBox.Enabled = False
        Me.DHDTextBox.Location = New System.Drawing.Point(426, 23)
        Me.DHDTextBox.Name = "DHDTextBox"
        Me.DHDTextBox.Size = New System.Drawing.Size(179, 21)
        Me.DHDTextBox.TabIndex = 123
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RKDBindingSource, "Status", True))
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.Location = New System.Drawing.Point(89, 107)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(200, 21)
        Me.StatusTextBox.TabIndex = 122
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RKDBindingSource, "Descri", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(89, 163)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(516, 21)
        Me.DescriTextBox.TabIndex = 121
        '
        'LXComboBox
        '
        Me.LXComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RKDBindingSource, "LX", True))
        Me.LXComboBox.FormattingEnabled = True
        Me.LXComboBox.Items.AddRange(New Object() {"直接入库", "采购入库", "退货入库"})
        Me.LXComboBox.Location = New System.Drawing.Point(426, 50)
        Me.LXComboBox.Name = "LXComboBox"
        Me.LXComboBox.Size = New System.Drawing.Size(179, 20)
        Me.LXComboBox.TabIndex = 120
        '
        'CKComboBox
        '
        Me.CKComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RKDBindingSource, "CK", True))
        Me.CKComboBox.FormattingEnabled = True
        Me.CKComboBox.Location = New System.Drawing.Point(89, 81)
        Me.CKComboBox.Name = "CKComboBox"
        Me.CKComboBox.Size = New System.Drawing.Size(200, 20)
        Me.CKComboBox.TabIndex = 119
        '
        'GYSComboBox
        '
        Me.GYSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RKDBindingSource, "GYS", True))
        Me.GYSComboBox.FormattingEnabled = True
        Me.GYSComboBox.Location = New System.Drawing.Point(426, 81)
        Me.GYSComboBox.Name = "GYSComboBox"
        Me.GYSComboBox.Size = New System.Drawing.Size(179, 20)
        Me.GYSComboBox.TabIndex = 118
        '
        'JBRComboBox
        '
        Me.JBRComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RKDBindingSource, "JBR", True))
        Me.JBRComboBox.FormattingEnabled = True
        Me.JBRComboBox.Location = New System.Drawing.Point(89, 134)
        Me.JBRComboBox.Name = "JBRComboBox"
        Me.JBRComboBox.Size = New System.Drawing.Size(200, 20)
        Me.JBRComboBox.TabIndex = 117
        '
        'BMComboBox
        '
        Me.BMComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RKDBindingSource, "BM", True))
        Me.BMComboBox.FormattingEnabled = True
        Me.BMComboBox.Location = New System.Drawing.Point(426, 134)
        Me.BMComboBox.Name = "BMComboBox"
        Me.BMComboBox.Size = New System.Drawing.Size(179, 20)
        Me.BMComboBox.TabIndex = 116
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.RKDBindingSource, "DateOn", True))
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(89, 52)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DateOnDateTimePicker.TabIndex = 115
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RKDBindingSource, "BH", True))
        Me.BHTextBox.Enabled = False
        Me.BHTextBox.Location = New System.Drawing.Point(89, 24)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BHTextBox.TabIndex = 114
        '
        'RKDIDTextBox
        '
        Me.RKDIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RKDBindingSource, "RKDID", True))
        Me.RKDIDTextBox.Location = New System.Drawing.Point(309, 163)
        Me.RKDIDTextBox.Name = "RKDIDTextBox"
        Me.RKDIDTextBox.Size = New System.Drawing.Size(38, 21)
        Me.RKDIDTextBox.TabIndex = 113
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(628, 24)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 24)
        Me.Button5.TabIndex = 112
        Me.Button5.Text = "选择"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(437, 194)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 111
        Me.Button3.Text = "保存"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(530, 194)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 110
        Me.Button4.Text = "放弃"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(437, 187)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 108
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(530, 187)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 109
        Me.Button2.Text = "放弃"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'BHTextBox3
        '
        Me.BHTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DQKCBindingSource, "BH", True))
        Me.BHTextBox3.Location = New System.Drawing.Point(353, 163)
        Me.BHTextBox3.Name = "BHTextBox3"
        Me.BHTextBox3.Size = New System.Drawing.Size(50, 21)
        Me.BHTextBox3.TabIndex = 128
        '
        'DQKCBindingSource
        '
        Me.DQKCBindingSource.DataMember = "DQKC"
        Me.DQKCBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'BHTextBox2
        '
        Me.BHTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KCZNRBindingSource, "BH", True))
        Me.BHTextBox2.Location = New System.Drawing.Point(268, 163)
        Me.BHTextBox2.Name = "BHTextBox2"
        Me.BHTextBox2.Size = New System.Drawing.Size(35, 21)
        Me.BHTextBox2.TabIndex = 127
        '
        'KCZNRBindingSource
        '
        Me.KCZNRBindingSource.DataMember = "KCZNR"
        Me.KCZNRBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'CKComboBox1
        '
        Me.CKComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource, "CK", True))
        Me.CKComboBox1.FormattingEnabled = True
        Me.CKComboBox1.Location = New System.Drawing.Point(205, 164)
        Me.CKComboBox1.Name = "CKComboBox1"
        Me.CKComboBox1.Size = New System.Drawing.Size(57, 20)
        Me.CKComboBox1.TabIndex = 125
        '
        'DHDBindingSource
        '
        Me.DHDBindingSource.DataMember = "DHD"
        Me.DHDBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'LXRTextBox
        '
        Me.LXRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YFDBindingSource, "LXR", True))
        Me.LXRTextBox.Location = New System.Drawing.Point(380, 163)
        Me.LXRTextBox.Name = "LXRTextBox"
        Me.LXRTextBox.Size = New System.Drawing.Size(56, 21)
        Me.LXRTextBox.TabIndex = 124
        '
        'YFDBindingSource
        '
        Me.YFDBindingSource.DataMember = "YFD"
        Me.YFDBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'BHTextBox1
        '
        Me.BHTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KCZBindingSource1, "BH", True))
        Me.BHTextBox1.Location = New System.Drawing.Point(89, 164)
        Me.BHTextBox1.Name = "BHTextBox1"
        Me.BHTextBox1.Size = New System.Drawing.Size(40, 21)
        Me.BHTextBox1.TabIndex = 126
        '
        'KCZBindingSource1
        '
        Me.KCZBindingSource1.DataMember = "KCZ"
        Me.KCZBindingSource1.DataSource = Me.DrabeDexDataSet3
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.RKDDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(716, 266)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表信息"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RKDDataGridView
        '
        Me.RKDDataGridView.AllowUserToAddRows = False
        Me.RKDDataGridView.AutoGenerateColumns = False
        Me.RKDDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RKDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.RKDDataGridView.DataSource = Me.RKDBindingSource
        Me.RKDDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RKDDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.RKDDataGridView.Name = "RKDDataGridView"
        Me.RKDDataGridView.ReadOnly = True
        Me.RKDDataGridView.RowTemplate.Height = 23
        Me.RKDDataGridView.Size = New System.Drawing.Size(710, 260)
        Me.RKDDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "RKDID"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 20
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn11.HeaderText = "入库单号"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "DHD"
        Me.DataGridViewTextBoxColumn20.HeaderText = "到货单号"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "DateOn"
        Me.DataGridViewTextBoxColumn12.HeaderText = "入库时间"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LX"
        Me.DataGridViewTextBoxColumn13.HeaderText = "入库类型"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "CK"
        Me.DataGridViewTextBoxColumn14.HeaderText = "仓库"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "GYS"
        Me.DataGridViewTextBoxColumn15.HeaderText = "供应商"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "JBR"
        Me.DataGridViewTextBoxColumn16.HeaderText = "经办人"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "BM"
        Me.DataGridViewTextBoxColumn17.HeaderText = "部门"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Descri"
        Me.DataGridViewTextBoxColumn18.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn19.HeaderText = "状态"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RKDNRDataGridView)
        Me.GroupBox1.Controls.Add(Me.ToolStrip2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(724, 148)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "入库内容"
        '
        'RKDNRDataGridView
        '
        Me.RKDNRDataGridView.AllowUserToAddRows = False
        Me.RKDNRDataGridView.AutoGenerateColumns = False
        Me.RKDNRDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RKDNRDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.RKDNRDataGridView.DataSource = Me.RKDNRBindingSource1
        Me.RKDNRDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RKDNRDataGridView.Location = New System.Drawing.Point(3, 60)
        Me.RKDNRDataGridView.Name = "RKDNRDataGridView"
        Me.RKDNRDataGridView.ReadOnly = True
        Me.RKDNRDataGridView.RowTemplate.Height = 23
        Me.RKDNRDataGridView.Size = New System.Drawing.Size(718, 85)
        Me.RKDNRDataGridView.TabIndex = 49
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "RKDNRID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn2.HeaderText = "入库单号"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "BM"
        Me.DataGridViewTextBoxColumn3.HeaderText = "物品编码"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MC"
        Me.DataGridViewTextBoxColumn4.HeaderText = "物品编码"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SL"
        Me.DataGridViewTextBoxColumn5.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn6.HeaderText = "金额"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "GuiG"
        Me.DataGridViewTextBoxColumn7.HeaderText = "规格"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "JLDW"
        Me.DataGridViewTextBoxColumn8.HeaderText = "计量单位"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Descri"
        Me.DataGridViewTextBoxColumn9.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'RKDNRBindingSource1
        '
        Me.RKDNRBindingSource1.DataMember = "RKDNR"
        Me.RKDNRBindingSource1.DataSource = Me.DrabeDexDataSet3
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton10, Me.ToolStripButton14, Me.ToolStripSeparator2})
        Me.ToolStrip2.Location = New System.Drawing.Point(3, 17)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(718, 43)
        Me.ToolStrip2.Stretch = True
        Me.ToolStrip2.TabIndex = 49
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Enabled = False
        Me.ToolStripButton4.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 40)
        Me.ToolStripButton4.Text = "新建"
        Me.ToolStripButton4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Enabled = False
        Me.ToolStripButton10.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_20
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(36, 40)
        Me.ToolStripButton10.Text = "修改"
        Me.ToolStripButton10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Enabled = False
        Me.ToolStripButton14.Image = My.Resources.Resources.eTrash_empty
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(36, 40)
        Me.ToolStripButton14.Text = "删除"
        Me.ToolStripButton14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 43)
        '
        'RKDNRBindingSource
        '
        Me.RKDNRBindingSource.DataSource = Me.DrabeDexDataSet3
        Me.RKDNRBindingSource.Position = 0
        '
        'RKDNRTableAdapter
        '
        Me.RKDNRTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CGDDNRTableAdapter = Nothing
        Me.TableAdapterManager.CGDDTableAdapter = Nothing
        Me.TableAdapterManager.CGHTTableAdapter = Nothing
        Me.TableAdapterManager.CGSQNRTableAdapter = Nothing
        Me.TableAdapterManager.CGSQTableAdapter = Nothing
        Me.TableAdapterManager.CGTHTableAdapter = Nothing
        Me.TableAdapterManager.CGXJDTableAdapter = Nothing
        Me.TableAdapterManager.CGXJNRTableAdapter = Nothing
        Me.TableAdapterManager.DHDNRTableAdapter = Nothing
        Me.TableAdapterManager.DHDTableAdapter = Me.DHDTableAdapter
        Me.TableAdapterManager.DQKCTableAdapter = Me.DQKCTableAdapter
        Me.TableAdapterManager.GYSXZTableAdapter = Nothing
        Me.TableAdapterManager.KCZNRTableAdapter = Me.KCZNRTableAdapter
        Me.TableAdapterManager.KCZTableAdapter = Me.KCZTableAdapter
        Me.TableAdapterManager.LSXJNRTableAdapter = Nothing
        Me.TableAdapterManager.RKDNRTableAdapter = Me.RKDNRTableAdapter
        Me.TableAdapterManager.RKDTableAdapter = Me.RKDTableAdapter
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.XJDYDDTableAdapter = Nothing
        Me.TableAdapterManager.YFDTableAdapter = Me.YFDTableAdapter
        '
        'DHDTableAdapter
        '
        Me.DHDTableAdapter.ClearBeforeFill = True
        '
        'DQKCTableAdapter
        '
        Me.DQKCTableAdapter.ClearBeforeFill = True
        '
        'KCZNRTableAdapter
        '
        Me.KCZNRTableAdapter.ClearBeforeFill = True
        '
        'KCZTableAdapter
        '
        Me.KCZTableAdapter.ClearBeforeFill = True
        '
        'RKDTableAdapter
        '
        Me.RKDTableAdapter.ClearBeforeFill = True
        '
        'YFDTableAdapter
        '
        Me.YFDTableAdapter.ClearBeforeFill = True
        '
        'KCZBindingSource
        '
        Me.KCZBindingSource.DataSource = Me.DrabeDexDataSet3
        Me.KCZBindingSource.Position = 0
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
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.式样1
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
        'frmRKD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(775, 492)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.RKDBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRKD"
        Me.Text = "入库单"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.RKDBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RKDBindingNavigator.ResumeLayout(False)
        Me.RKDBindingNavigator.PerformLayout()
        CType(Me.RKDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DQKCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KCZNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DHDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YFDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KCZBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.RKDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.RKDNRDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RKDNRBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.RKDNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KCZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents RKDBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DrabeDexDataSet3 As drabeDex.drabeDexDataSet3
    Friend WithEvents RKDNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RKDNRBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents RKDNRTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.RKDNRTableAdapter
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager
    Friend WithEvents RKDNRDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RKDTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.RKDTableAdapter
    Friend WithEvents RKDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RKDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LXComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CKComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GYSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents JBRComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BMComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RKDIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DHDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YFDTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.YFDTableAdapter
    Friend WithEvents YFDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LXRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DHDTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.DHDTableAdapter
    Friend WithEvents DHDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CKComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents KCZBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KCZTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.KCZTableAdapter
    Friend WithEvents KCZBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents BHTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents KCZNRTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.KCZNRTableAdapter
    Friend WithEvents KCZNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BHTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DQKCTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.DQKCTableAdapter
    Friend WithEvents DQKCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BHTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents DgVprint1 As VBprinter.DGVprint
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
