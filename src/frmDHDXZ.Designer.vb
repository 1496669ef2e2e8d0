<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDHDXZ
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
        Dim DHDIDLabel As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim DDBHLabel As System.Windows.Forms.Label
        Dim DaetOnLabel As System.Windows.Forms.Label
        Dim CGLXLabel As System.Windows.Forms.Label
        Dim CKLabel As System.Windows.Forms.Label
        Dim GYSLabel As System.Windows.Forms.Label
        Dim JHSJLabel As System.Windows.Forms.Label
        Dim JBRLabel As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim BHLabel1 As System.Windows.Forms.Label
        Dim DQKCIDLabel As System.Windows.Forms.Label
        Dim RKDNRIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDHDXZ))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.DHDBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.DHDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.BHTextBox = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.DDBHTextBox = New System.Windows.Forms.TextBox
        Me.DaetOnDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.CGLXTextBox = New System.Windows.Forms.TextBox
        Me.CKTextBox = New System.Windows.Forms.TextBox
        Me.GYSTextBox = New System.Windows.Forms.TextBox
        Me.JHSJDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.JBRTextBox = New System.Windows.Forms.TextBox
        Me.BMTextBox = New System.Windows.Forms.TextBox
        Me.DescriTextBox = New System.Windows.Forms.TextBox
        Me.StatusTextBox = New System.Windows.Forms.TextBox
        Me.RKDNRIDTextBox = New System.Windows.Forms.TextBox
        Me.RKDNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DQKCIDTextBox = New System.Windows.Forms.TextBox
        Me.DQKCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BHTextBox1 = New System.Windows.Forms.TextBox
        Me.DHDNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DHDIDTextBox = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.DHDDataGridView = New System.Windows.Forms.DataGridView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DHDNRDataGridView = New System.Windows.Forms.DataGridView
        Me.DHDNRIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BHDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BMDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PriceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GuiGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JLDWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.确认入库ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DHDTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.DHDTableAdapter
        Me.DHDNRTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.DHDNRTableAdapter
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager
        Me.DQKCTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.DQKCTableAdapter
        Me.RKDNRTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.RKDNRTableAdapter
        Me.DHDIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DDBHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DaetOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CGLXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GYSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JBRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        DHDIDLabel = New System.Windows.Forms.Label
        BHLabel = New System.Windows.Forms.Label
        DDBHLabel = New System.Windows.Forms.Label
        DaetOnLabel = New System.Windows.Forms.Label
        CGLXLabel = New System.Windows.Forms.Label
        CKLabel = New System.Windows.Forms.Label
        GYSLabel = New System.Windows.Forms.Label
        JHSJLabel = New System.Windows.Forms.Label
        JBRLabel = New System.Windows.Forms.Label
        BMLabel = New System.Windows.Forms.Label
        DescriLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        BHLabel1 = New System.Windows.Forms.Label
        DQKCIDLabel = New System.Windows.Forms.Label
        RKDNRIDLabel = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        Me.DHDBindingNavigator.SuspendLayout()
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
        DHDIDLabel.Location = New System.Drawing.Point(8, 173)
        DHDIDLabel.Name = "DHDIDLabel"
        DHDIDLabel.Size = New System.Drawing.Size(41, 12)
        DHDIDLabel.TabIndex = 0
        DHDIDLabel.Text = "DHDID:"
        DHDIDLabel.Visible = False
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(14, 9)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(65, 12)
        BHLabel.TabIndex = 2
        BHLabel.Text = "到货单编号"
        '
        'DDBHLabel
        '
        DDBHLabel.AutoSize = True
        DDBHLabel.Location = New System.Drawing.Point(295, 12)
        DDBHLabel.Name = "DDBHLabel"
        DDBHLabel.Size = New System.Drawing.Size(65, 12)
        DDBHLabel.TabIndex = 4
        DDBHLabel.Text = "采购单编号"
        '
        'DaetOnLabel
        '
        DaetOnLabel.AutoSize = True
        DaetOnLabel.Location = New System.Drawing.Point(14, 37)
        DaetOnLabel.Name = "DaetOnLabel"
        DaetOnLabel.Size = New System.Drawing.Size(53, 12)
        DaetOnLabel.TabIndex = 6
        DaetOnLabel.Text = "到货时间"
        '
        'CGLXLabel
        '
        CGLXLabel.AutoSize = True
        CGLXLabel.Location = New System.Drawing.Point(14, 63)
        CGLXLabel.Name = "CGLXLabel"
        CGLXLabel.Size = New System.Drawing.Size(53, 12)
        CGLXLabel.TabIndex = 8
        CGLXLabel.Text = "采购类型"
        '
        'CKLabel
        '
        CKLabel.AutoSize = True
        CKLabel.Location = New System.Drawing.Point(14, 90)
        CKLabel.Name = "CKLabel"
        CKLabel.Size = New System.Drawing.Size(29, 12)
        CKLabel.TabIndex = 10
        CKLabel.Text = "仓库"
        '
        'GYSLabel
        '
        GYSLabel.AutoSize = True
        GYSLabel.Location = New System.Drawing.Point(295, 63)
        GYSLabel.Name = "GYSLabel"
        GYSLabel.Size = New System.Drawing.Size(41, 12)
        GYSLabel.TabIndex = 12
        GYSLabel.Text = "供应商"
        '
        'JHSJLabel
        '
        JHSJLabel.AutoSize = True
        JHSJLabel.Location = New System.Drawing.Point(295, 37)
        JHSJLabel.Name = "JHSJLabel"
        JHSJLabel.Size = New System.Drawing.Size(53, 12)
        JHSJLabel.TabIndex = 16
        JHSJLabel.Text = "采购时间"
        '
        'JBRLabel
        '
        JBRLabel.AutoSize = True
        JBRLabel.Location = New System.Drawing.Point(14, 117)
        JBRLabel.Name = "JBRLabel"
        JBRLabel.Size = New System.Drawing.Size(41, 12)
        JBRLabel.TabIndex = 46
        JBRLabel.Text = "经办人"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(295, 117)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(29, 12)
        BMLabel.TabIndex = 48
        BMLabel.Text = "部门"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(14, 144)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 50
        DescriLabel.Text = "备注"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(295, 90)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(29, 12)
        StatusLabel.TabIndex = 52
        StatusLabel.Text = "状态"
        '
        'BHLabel1
        '
        BHLabel1.AutoSize = True
        BHLabel1.Location = New System.Drawing.Point(84, 175)
        BHLabel1.Name = "BHLabel1"
        BHLabel1.Size = New System.Drawing.Size(23, 12)
        BHLabel1.TabIndex = 111
        BHLabel1.Text = "BH:"
        BHLabel1.Visible = False
        '
        'DQKCIDLabel
        '
        DQKCIDLabel.AutoSize = True
        DQKCIDLabel.Location = New System.Drawing.Point(157, 176)
        DQKCIDLabel.Name = "DQKCIDLabel"
        DQKCIDLabel.Size = New System.Drawing.Size(47, 12)
        DQKCIDLabel.TabIndex = 112
        DQKCIDLabel.Text = "DQKCID:"
        DQKCIDLabel.Visible = False
        '
        'RKDNRIDLabel
        '
        RKDNRIDLabel.AutoSize = True
        RKDNRIDLabel.Location = New System.Drawing.Point(244, 173)
        RKDNRIDLabel.Name = "RKDNRIDLabel"
        RKDNRIDLabel.Size = New System.Drawing.Size(53, 12)
        RKDNRIDLabel.TabIndex = 113
        RKDNRIDLabel.Text = "RKDNRID:"
        RKDNRIDLabel.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(663, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 33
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
        'DHDBindingNavigator
        '
        Me.DHDBindingNavigator.AddNewItem = Nothing
        Me.DHDBindingNavigator.AutoSize = False
        Me.DHDBindingNavigator.BackColor = System.Drawing.Color.Gainsboro
        Me.DHDBindingNavigator.BindingSource = Me.DHDBindingSource
        Me.DHDBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DHDBindingNavigator.DeleteItem = Nothing
        Me.DHDBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.DHDBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.DHDBindingNavigator.Location = New System.Drawing.Point(0, 48)
        Me.DHDBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DHDBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DHDBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DHDBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DHDBindingNavigator.Name = "DHDBindingNavigator"
        Me.DHDBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DHDBindingNavigator.Size = New System.Drawing.Size(52, 497)
        Me.DHDBindingNavigator.TabIndex = 34
        Me.DHDBindingNavigator.Text = "BindingNavigator1"
        '
        'DHDBindingSource
        '
        Me.DHDBindingSource.DataMember = "DHD"
        Me.DHDBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'DrabeDexDataSet3
        '
        Me.DrabeDexDataSet3.DataSetName = "drabeDexDataSet3"
        Me.DrabeDexDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(55, 51)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(595, 225)
        Me.TabControl1.TabIndex = 35
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(RKDNRIDLabel)
        Me.TabPage1.Controls.Add(DQKCIDLabel)
        Me.TabPage1.Controls.Add(BHLabel1)
        Me.TabPage1.Controls.Add(Me.BHTextBox)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(DHDIDLabel)
        Me.TabPage1.Controls.Add(BHLabel)
        Me.TabPage1.Controls.Add(DDBHLabel)
        Me.TabPage1.Controls.Add(Me.DDBHTextBox)
        Me.TabPage1.Controls.Add(DaetOnLabel)
        Me.TabPage1.Controls.Add(Me.DaetOnDateTimePicker)
        Me.TabPage1.Controls.Add(CGLXLabel)
        Me.TabPage1.Controls.Add(Me.CGLXTextBox)
        Me.TabPage1.Controls.Add(CKLabel)
        Me.TabPage1.Controls.Add(Me.CKTextBox)
        Me.TabPage1.Controls.Add(GYSLabel)
        Me.TabPage1.Controls.Add(Me.GYSTextBox)
        Me.TabPage1.Controls.Add(JHSJLabel)
        Me.TabPage1.Controls.Add(Me.JHSJDateTimePicker)
        Me.TabPage1.Controls.Add(JBRLabel)
        Me.TabPage1.Controls.Add(Me.JBRTextBox)
        Me.TabPage1.Controls.Add(BMLabel)
        Me.TabPage1.Controls.Add(Me.BMTextBox)
        Me.TabPage1.Controls.Add(DescriLabel)
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(StatusLabel)
        Me.TabPage1.Controls.Add(Me.StatusTextBox)
        Me.TabPage1.Controls.Add(Me.RKDNRIDTextBox)
        Me.TabPage1.Controls.Add(Me.DQKCIDTextBox)
        Me.TabPage1.Controls.Add(Me.BHTextBox1)
        Me.TabPage1.Controls.Add(Me.DHDIDTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(587, 199)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细信息"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource, "BH", True))
        Me.BHTextBox.Location = New System.Drawing.Point(85, 6)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BHTextBox.TabIndex = 111
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(474, 168)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 110
        Me.Button3.Text = "离开"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(382, 168)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 109
        Me.Button4.Text = "选择"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'DDBHTextBox
        '
        Me.DDBHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource, "DDBH", True))
        Me.DDBHTextBox.Enabled = False
        Me.DDBHTextBox.Location = New System.Drawing.Point(366, 9)
        Me.DDBHTextBox.Name = "DDBHTextBox"
        Me.DDBHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.DDBHTextBox.TabIndex = 5
        '
        'DaetOnDateTimePicker
        '
        Me.DaetOnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource, "DaetOn", True))
        Me.DaetOnDateTimePicker.Location = New System.Drawing.Point(85, 33)
        Me.DaetOnDateTimePicker.Name = "DaetOnDateTimePicker"
        Me.DaetOnDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DaetOnDateTimePicker.TabIndex = 7
        '
        'CGLXTextBox
        '
        Me.CGLXTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource, "CGLX", True))
        Me.CGLXTextBox.Location = New System.Drawing.Point(85, 60)
        Me.CGLXTextBox.Name = "CGLXTextBox"
        Me.CGLXTextBox.Size = New System.Drawing.Size(200, 21)
        Me.CGLXTextBox.TabIndex = 9
        '
        'CKTextBox
        '
        Me.CKTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource, "CK", True))
        Me.CKTextBox.Location = New System.Drawing.Point(85, 87)
        Me.CKTextBox.Name = "CKTextBox"
        Me.CKTextBox.Size = New System.Drawing.Size(200, 21)
        Me.CKTextBox.TabIndex = 11
        '
        'GYSTextBox
        '
        Me.GYSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource, "GYS", True))
        Me.GYSTextBox.Location = New System.Drawing.Point(366, 60)
        Me.GYSTextBox.Name = "GYSTextBox"
        Me.GYSTextBox.Size = New System.Drawing.Size(200, 21)
        Me.GYSTextBox.TabIndex = 13
        '
        'JHSJDateTimePicker
        '
        Me.JHSJDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource, "JHSJ", True))
        Me.JHSJDateTimePicker.Location = New System.Drawing.Point(366, 33)
        Me.JHSJDateTimePicker.Name = "JHSJDateTimePicker"
        Me.JHSJDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.JHSJDateTimePicker.TabIndex = 17
        '
        'JBRTextBox
        '
        Me.JBRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource, "JBR", True))
        Me.JBRTextBox.Location = New System.Drawing.Point(85, 114)
        Me.JBRTextBox.Name = "JBRTextBox"
        Me.JBRTextBox.Size = New System.Drawing.Size(200, 21)
        Me.JBRTextBox.TabIndex = 47
        '
        'BMTextBox
        '
        Me.BMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource, "BM", True))
        Me.BMTextBox.Location = New System.Drawing.Point(366, 114)
        Me.BMTextBox.Name = "BMTextBox"
        Me.BMTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BMTextBox.TabIndex = 49
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource, "Descri", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(85, 141)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(481, 21)
        Me.DescriTextBox.TabIndex = 51
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDBindingSource, "Status", True))
        Me.StatusTextBox.Location = New System.Drawing.Point(366, 87)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(200, 21)
        Me.StatusTextBox.TabIndex = 53
        '
        'RKDNRIDTextBox
        '
        Me.RKDNRIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RKDNRBindingSource, "RKDNRID", True))
        Me.RKDNRIDTextBox.Location = New System.Drawing.Point(323, 141)
        Me.RKDNRIDTextBox.Name = "RKDNRIDTextBox"
        Me.RKDNRIDTextBox.Size = New System.Drawing.Size(25, 21)
        Me.RKDNRIDTextBox.TabIndex = 114
        '
        'RKDNRBindingSource
        '
        Me.RKDNRBindingSource.DataMember = "RKDNR"
        Me.RKDNRBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'DQKCIDTextBox
        '
        Me.DQKCIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DQKCBindingSource, "DQKCID", True))
        Me.DQKCIDTextBox.Location = New System.Drawing.Point(344, 141)
        Me.DQKCIDTextBox.Name = "DQKCIDTextBox"
        Me.DQKCIDTextBox.Size = New System.Drawing.Size(28, 21)
        Me.DQKCIDTextBox.TabIndex = 113
        '
        'DQKCBindingSource
        '
        Me.DQKCBindingSource.DataMember = "DQKC"
        Me.DQKCBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'BHTextBox1
        '
        Me.BHTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DHDNRBindingSource, "BH", True))
        Me.BHTextBox1.Location = New System.Drawing.Point(246, 141)
        Me.BHTextBox1.Name = "BHTextBox1"
        Me.BHTextBox1.Size = New System.Drawing.Size(35, 21)
        Me.BHTextBox1.TabIndex = 112
        '
        'DHDNRBindingSource
        '
        Me.DHDNRBindingSource.DataMember = "DHDNR"
        Me.DHDNRBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'DHDIDTextBox
        '
        Me.DHDIDTextBox.Location = New System.Drawing.Point(105, 141)
        Me.DHDIDTextBox.Name = "DHDIDTextBox"
        Me.DHDIDTextBox.Size = New System.Drawing.Size(19, 21)
        Me.DHDIDTextBox.TabIndex = 1
        Me.DHDIDTextBox.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DHDDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(587, 199)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表信息"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DHDDataGridView
        '
        Me.DHDDataGridView.AllowUserToAddRows = False
        Me.DHDDataGridView.AutoGenerateColumns = False
        Me.DHDDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DHDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DHDIDDataGridViewTextBoxColumn, Me.BHDataGridViewTextBoxColumn, Me.DDBHDataGridViewTextBoxColumn, Me.DaetOnDataGridViewTextBoxColumn, Me.CGLXDataGridViewTextBoxColumn, Me.CKDataGridViewTextBoxColumn, Me.GYSDataGridViewTextBoxColumn, Me.JBRDataGridViewTextBoxColumn, Me.BMDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn})
        Me.DHDDataGridView.DataSource = Me.DHDBindingSource
        Me.DHDDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.DHDDataGridView.Name = "DHDDataGridView"
        Me.DHDDataGridView.ReadOnly = True
        Me.DHDDataGridView.RowTemplate.Height = 23
        Me.DHDDataGridView.Size = New System.Drawing.Size(575, 188)
        Me.DHDDataGridView.TabIndex = 34
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DHDNRDataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(55, 278)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(595, 258)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "到货内容"
        '
        'DHDNRDataGridView
        '
        Me.DHDNRDataGridView.AllowUserToAddRows = False
        Me.DHDNRDataGridView.AutoGenerateColumns = False
        Me.DHDNRDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DHDNRDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DHDNRIDDataGridViewTextBoxColumn, Me.BHDataGridViewTextBoxColumn1, Me.BMDataGridViewTextBoxColumn1, Me.MCDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn1, Me.GuiGDataGridViewTextBoxColumn, Me.JLDWDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn1})
        Me.DHDNRDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DHDNRDataGridView.DataSource = Me.DHDNRBindingSource
        Me.DHDNRDataGridView.Location = New System.Drawing.Point(6, 20)
        Me.DHDNRDataGridView.Name = "DHDNRDataGridView"
        Me.DHDNRDataGridView.ReadOnly = True
        Me.DHDNRDataGridView.RowTemplate.Height = 23
        Me.DHDNRDataGridView.Size = New System.Drawing.Size(575, 220)
        Me.DHDNRDataGridView.TabIndex = 0
        '
        'DHDNRIDDataGridViewTextBoxColumn
        '
        Me.DHDNRIDDataGridViewTextBoxColumn.DataPropertyName = "DHDNRID"
        Me.DHDNRIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.DHDNRIDDataGridViewTextBoxColumn.Name = "DHDNRIDDataGridViewTextBoxColumn"
        Me.DHDNRIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.DHDNRIDDataGridViewTextBoxColumn.Width = 50
        '
        'BHDataGridViewTextBoxColumn1
        '
        Me.BHDataGridViewTextBoxColumn1.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn1.HeaderText = "到货单号"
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
        Me.PriceDataGridViewTextBoxColumn1.HeaderText = "金额"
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
        Me.GuiGDataGridViewTextBoxColumn.Width = 80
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
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.确认入库ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(125, 26)
        '
        '确认入库ToolStripMenuItem
        '
        Me.确认入库ToolStripMenuItem.Name = "确认入库ToolStripMenuItem"
        Me.确认入库ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.确认入库ToolStripMenuItem.Text = "确认入库"
        '
        'DHDTableAdapter
        '
        Me.DHDTableAdapter.ClearBeforeFill = True
        '
        'DHDNRTableAdapter
        '
        Me.DHDNRTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.DHDNRTableAdapter = Me.DHDNRTableAdapter
        Me.TableAdapterManager.DHDTableAdapter = Me.DHDTableAdapter
        Me.TableAdapterManager.DQKCTableAdapter = Me.DQKCTableAdapter
        Me.TableAdapterManager.GYSXZTableAdapter = Nothing
        Me.TableAdapterManager.KCZNRTableAdapter = Nothing
        Me.TableAdapterManager.KCZTableAdapter = Nothing
        Me.TableAdapterManager.LSXJNRTableAdapter = Nothing
        Me.TableAdapterManager.RKDNRTableAdapter = Me.RKDNRTableAdapter
        Me.TableAdapterManager.RKDTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.XJDYDDTableAdapter = Nothing
        Me.TableAdapterManager.YFDTableAdapter = Nothing
        '
        'DQKCTableAdapter
        '
        Me.DQKCTableAdapter.ClearBeforeFill = True
        '
        'RKDNRTableAdapter
        '
        Me.RKDNRTableAdapter.ClearBeforeFill = True
        '
        'DHDIDDataGridViewTextBoxColumn
        '
        Me.DHDIDDataGridViewTextBoxColumn.DataPropertyName = "DHDID"
        Me.DHDIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.DHDIDDataGridViewTextBoxColumn.Name = "DHDIDDataGridViewTextBoxColumn"
        Me.DHDIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.DHDIDDataGridViewTextBoxColumn.Visible = False
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "到货单号"
        Me.BHDataGridViewTextBoxColumn.Name = "BHDataGridViewTextBoxColumn"
        Me.BHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DDBHDataGridViewTextBoxColumn
        '
        Me.DDBHDataGridViewTextBoxColumn.DataPropertyName = "DDBH"
        Me.DDBHDataGridViewTextBoxColumn.HeaderText = "订单编号"
        Me.DDBHDataGridViewTextBoxColumn.Name = "DDBHDataGridViewTextBoxColumn"
        Me.DDBHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DaetOnDataGridViewTextBoxColumn
        '
        Me.DaetOnDataGridViewTextBoxColumn.DataPropertyName = "DaetOn"
        Me.DaetOnDataGridViewTextBoxColumn.HeaderText = "到货时间"
        Me.DaetOnDataGridViewTextBoxColumn.Name = "DaetOnDataGridViewTextBoxColumn"
        Me.DaetOnDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CGLXDataGridViewTextBoxColumn
        '
        Me.CGLXDataGridViewTextBoxColumn.DataPropertyName = "CGLX"
        Me.CGLXDataGridViewTextBoxColumn.HeaderText = "采购类型"
        Me.CGLXDataGridViewTextBoxColumn.Name = "CGLXDataGridViewTextBoxColumn"
        Me.CGLXDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CKDataGridViewTextBoxColumn
        '
        Me.CKDataGridViewTextBoxColumn.DataPropertyName = "CK"
        Me.CKDataGridViewTextBoxColumn.HeaderText = "仓库"
        Me.CKDataGridViewTextBoxColumn.Name = "CKDataGridViewTextBoxColumn"
        Me.CKDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GYSDataGridViewTextBoxColumn
        '
        Me.GYSDataGridViewTextBoxColumn.DataPropertyName = "GYS"
        Me.GYSDataGridViewTextBoxColumn.HeaderText = "供应商"
        Me.GYSDataGridViewTextBoxColumn.Name = "GYSDataGridViewTextBoxColumn"
        Me.GYSDataGridViewTextBoxColumn.ReadOnly = True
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
        'frmDHDXZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(663, 545)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DHDBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDHDXZ"
        Me.ShowIcon = False
        Me.Text = "查找"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.DHDBindingNavigator.ResumeLayout(False)
        Me.DHDBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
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
    Friend WithEvents DHDBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents DHDIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DDBHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DaetOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CGLXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CKTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GYSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JHSJDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents JBRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DHDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DHDNRDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DrabeDexDataSet3 As drabeDex.drabeDexDataSet3
    Friend WithEvents DHDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DHDTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.DHDTableAdapter
    Friend WithEvents DHDNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DHDNRTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.DHDNRTableAdapter
    Friend WithEvents DHDNRIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BHDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BMDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GuiGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JLDWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager
    Friend WithEvents BHTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DQKCTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.DQKCTableAdapter
    Friend WithEvents DQKCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DQKCIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RKDNRTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.RKDNRTableAdapter
    Friend WithEvents RKDNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RKDNRIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 确认入库ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DHDIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DDBHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DaetOnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CGLXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GYSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JBRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
