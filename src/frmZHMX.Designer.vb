<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZHMX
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
        Dim ZHMXIDLabel As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim DateOnLabel As System.Windows.Forms.Label
        Dim ZHLabel As System.Windows.Forms.Label
        Dim DaiLabel As System.Windows.Forms.Label
        Dim JieLabel As System.Windows.Forms.Label
        Dim YuELabel As System.Windows.Forms.Label
        Dim ZhaiYaoLabel As System.Windows.Forms.Label
        Dim JBRLabel As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZHMX))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ZHMXBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ZHMXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet4 = New drabeDex.drabeDexDataSet4()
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
        Me.BHTextBox = New System.Windows.Forms.TextBox()
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ZHComboBox = New System.Windows.Forms.ComboBox()
        Me.DaiTextBox = New System.Windows.Forms.TextBox()
        Me.JieTextBox = New System.Windows.Forms.TextBox()
        Me.YuETextBox = New System.Windows.Forms.TextBox()
        Me.ZhaiYaoTextBox = New System.Windows.Forms.TextBox()
        Me.JBRComboBox = New System.Windows.Forms.ComboBox()
        Me.BMComboBox = New System.Windows.Forms.ComboBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.ZHMXIDTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ZHMXDataGridView = New System.Windows.Forms.DataGridView()
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DaiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YuEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZhaiYaoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JBRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZHMXTableAdapter = New drabeDex.drabeDexDataSet4TableAdapters.ZHMXTableAdapter()
        Me.DgVprint1 = New VBprinter.DGVprint(Me.components)
        ZHMXIDLabel = New System.Windows.Forms.Label()
        BHLabel = New System.Windows.Forms.Label()
        DateOnLabel = New System.Windows.Forms.Label()
        ZHLabel = New System.Windows.Forms.Label()
        DaiLabel = New System.Windows.Forms.Label()
        JieLabel = New System.Windows.Forms.Label()
        YuELabel = New System.Windows.Forms.Label()
        ZhaiYaoLabel = New System.Windows.Forms.Label()
        JBRLabel = New System.Windows.Forms.Label()
        BMLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.ZHMXBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ZHMXIDLabel
        '
        ZHMXIDLabel.AutoSize = True
        ZHMXIDLabel.Location = New System.Drawing.Point(222, 365)
        ZHMXIDLabel.Name = "ZHMXIDLabel"
        ZHMXIDLabel.Size = New System.Drawing.Size(47, 12)
        ZHMXIDLabel.TabIndex = 0
        ZHMXIDLabel.Text = "ZHMXID:"
        ZHMXIDLabel.Visible = False
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(21, 31)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(53, 12)
        BHLabel.TabIndex = 2
        BHLabel.Text = "收支单号"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(21, 59)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(53, 12)
        DateOnLabel.TabIndex = 4
        DateOnLabel.Text = "产生时间"
        '
        'ZHLabel
        '
        ZHLabel.AutoSize = True
        ZHLabel.Location = New System.Drawing.Point(300, 59)
        ZHLabel.Name = "ZHLabel"
        ZHLabel.Size = New System.Drawing.Size(29, 12)
        ZHLabel.TabIndex = 6
        ZHLabel.Text = "账户"
        '
        'DaiLabel
        '
        DaiLabel.AutoSize = True
        DaiLabel.Location = New System.Drawing.Point(21, 85)
        DaiLabel.Name = "DaiLabel"
        DaiLabel.Size = New System.Drawing.Size(41, 12)
        DaiLabel.TabIndex = 8
        DaiLabel.Text = "贷(减)"
        '
        'JieLabel
        '
        JieLabel.AutoSize = True
        JieLabel.Location = New System.Drawing.Point(300, 85)
        JieLabel.Name = "JieLabel"
        JieLabel.Size = New System.Drawing.Size(41, 12)
        JieLabel.TabIndex = 10
        JieLabel.Text = "借(增)"
        '
        'YuELabel
        '
        YuELabel.AutoSize = True
        YuELabel.Location = New System.Drawing.Point(21, 112)
        YuELabel.Name = "YuELabel"
        YuELabel.Size = New System.Drawing.Size(29, 12)
        YuELabel.TabIndex = 12
        YuELabel.Text = "余额"
        '
        'ZhaiYaoLabel
        '
        ZhaiYaoLabel.AutoSize = True
        ZhaiYaoLabel.Location = New System.Drawing.Point(21, 139)
        ZhaiYaoLabel.Name = "ZhaiYaoLabel"
        ZhaiYaoLabel.Size = New System.Drawing.Size(29, 12)
        ZhaiYaoLabel.TabIndex = 14
        ZhaiYaoLabel.Text = "摘要"
        '
        'JBRLabel
        '
        JBRLabel.AutoSize = True
        JBRLabel.Location = New System.Drawing.Point(21, 166)
        JBRLabel.Name = "JBRLabel"
        JBRLabel.Size = New System.Drawing.Size(41, 12)
        JBRLabel.TabIndex = 16
        JBRLabel.Text = "经办人"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(300, 166)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(29, 12)
        BMLabel.TabIndex = 18
        BMLabel.Text = "部门"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(300, 112)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(29, 12)
        StatusLabel.TabIndex = 20
        StatusLabel.Text = "状态"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(21, 192)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 22
        DescriLabel.Text = "备注"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(684, 46)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 52
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.Stylewriter_2
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton3.Text = "报表"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 46)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(55, 43)
        Me.ToolStripLabel1.Text = "查询条件"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "收支单号", "时间", "账户", "经办人", "部门"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(101, 46)
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.DropDownWidth = 55
        Me.ToolStripComboBox2.Items.AddRange(New Object() {">", ">=", "=", "<", "<="})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(75, 46)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 46)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.Sherlock
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.appico
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(35, 43)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ZHMXBindingNavigator
        '
        Me.ZHMXBindingNavigator.AddNewItem = Nothing
        Me.ZHMXBindingNavigator.AutoSize = False
        Me.ZHMXBindingNavigator.BackColor = System.Drawing.Color.Gainsboro
        Me.ZHMXBindingNavigator.BindingSource = Me.ZHMXBindingSource
        Me.ZHMXBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ZHMXBindingNavigator.DeleteItem = Nothing
        Me.ZHMXBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.ZHMXBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.ZHMXBindingNavigator.Location = New System.Drawing.Point(0, 46)
        Me.ZHMXBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ZHMXBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ZHMXBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ZHMXBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ZHMXBindingNavigator.Name = "ZHMXBindingNavigator"
        Me.ZHMXBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ZHMXBindingNavigator.Size = New System.Drawing.Size(51, 451)
        Me.ZHMXBindingNavigator.TabIndex = 53
        Me.ZHMXBindingNavigator.Text = "BindingNavigator1"
        '
        'ZHMXBindingSource
        '
        Me.ZHMXBindingSource.DataMember = "ZHMX"
        Me.ZHMXBindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'DrabeDexDataSet4
        '
        Me.DrabeDexDataSet4.DataSetName = "drabeDexDataSet4"
        Me.DrabeDexDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(49, 15)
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(51, 46)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(633, 451)
        Me.TabControl1.TabIndex = 54
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(ZHMXIDLabel)
        Me.TabPage1.Controls.Add(BHLabel)
        Me.TabPage1.Controls.Add(Me.BHTextBox)
        Me.TabPage1.Controls.Add(DateOnLabel)
        Me.TabPage1.Controls.Add(Me.DateOnDateTimePicker)
        Me.TabPage1.Controls.Add(ZHLabel)
        Me.TabPage1.Controls.Add(Me.ZHComboBox)
        Me.TabPage1.Controls.Add(DaiLabel)
        Me.TabPage1.Controls.Add(Me.DaiTextBox)
        Me.TabPage1.Controls.Add(JieLabel)
        Me.TabPage1.Controls.Add(Me.JieTextBox)
        Me.TabPage1.Controls.Add(YuELabel)
        Me.TabPage1.Controls.Add(Me.YuETextBox)
        Me.TabPage1.Controls.Add(ZhaiYaoLabel)
        Me.TabPage1.Controls.Add(Me.ZhaiYaoTextBox)
        Me.TabPage1.Controls.Add(JBRLabel)
        Me.TabPage1.Controls.Add(Me.JBRComboBox)
        Me.TabPage1.Controls.Add(BMLabel)
        Me.TabPage1.Controls.Add(Me.BMComboBox)
        Me.TabPage1.Controls.Add(StatusLabel)
        Me.TabPage1.Controls.Add(Me.StatusTextBox)
        Me.TabPage1.Controls.Add(DescriLabel)
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(Me.ZHMXIDTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(625, 425)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细信息"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "BH", True))
        Me.BHTextBox.Enabled = False
        Me.BHTextBox.Location = New System.Drawing.Point(86, 28)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BHTextBox.TabIndex = 3
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "DateOn", True))
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(86, 55)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DateOnDateTimePicker.TabIndex = 5
        '
        'ZHComboBox
        '
        Me.ZHComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "ZH", True))
        Me.ZHComboBox.FormattingEnabled = True
        Me.ZHComboBox.Location = New System.Drawing.Point(365, 56)
        Me.ZHComboBox.Name = "ZHComboBox"
        Me.ZHComboBox.Size = New System.Drawing.Size(200, 20)
        Me.ZHComboBox.TabIndex = 7
        '
        'DaiTextBox
        '
        Me.DaiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "Dai", True))
        Me.DaiTextBox.Location = New System.Drawing.Point(86, 82)
        Me.DaiTextBox.Name = "DaiTextBox"
        Me.DaiTextBox.Size = New System.Drawing.Size(200, 21)
        Me.DaiTextBox.TabIndex = 9
        '
        'JieTextBox
        '
        Me.JieTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "Jie", True))
        Me.JieTextBox.Location = New System.Drawing.Point(365, 82)
        Me.JieTextBox.Name = "JieTextBox"
        Me.JieTextBox.Size = New System.Drawing.Size(200, 21)
        Me.JieTextBox.TabIndex = 11
        '
        'YuETextBox
        '
        Me.YuETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "YuE", True))
        Me.YuETextBox.Enabled = False
        Me.YuETextBox.Location = New System.Drawing.Point(86, 109)
        Me.YuETextBox.Name = "YuETextBox"
        Me.YuETextBox.Size = New System.Drawing.Size(200, 21)
        Me.YuETextBox.TabIndex = 13
        '
        'ZhaiYaoTextBox
        '
        Me.ZhaiYaoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "ZhaiYao", True))
        Me.ZhaiYaoTextBox.Location = New System.Drawing.Point(86, 136)
        Me.ZhaiYaoTextBox.Name = "ZhaiYaoTextBox"
        Me.ZhaiYaoTextBox.Size = New System.Drawing.Size(479, 21)
        Me.ZhaiYaoTextBox.TabIndex = 15
        '
        'JBRComboBox
        '
        Me.JBRComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "JBR", True))
        Me.JBRComboBox.FormattingEnabled = True
        Me.JBRComboBox.Location = New System.Drawing.Point(86, 163)
        Me.JBRComboBox.Name = "JBRComboBox"
        Me.JBRComboBox.Size = New System.Drawing.Size(200, 20)
        Me.JBRComboBox.TabIndex = 17
        '
        'BMComboBox
        '
        Me.BMComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "BM", True))
        Me.BMComboBox.FormattingEnabled = True
        Me.BMComboBox.Location = New System.Drawing.Point(365, 163)
        Me.BMComboBox.Name = "BMComboBox"
        Me.BMComboBox.Size = New System.Drawing.Size(200, 20)
        Me.BMComboBox.TabIndex = 19
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "Status", True))
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.Location = New System.Drawing.Point(365, 109)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(200, 21)
        Me.StatusTextBox.TabIndex = 21
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "Descri", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(86, 189)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(479, 21)
        Me.DescriTextBox.TabIndex = 23
        '
        'ZHMXIDTextBox
        '
        Me.ZHMXIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "ZHMXID", True))
        Me.ZHMXIDTextBox.Location = New System.Drawing.Point(302, 189)
        Me.ZHMXIDTextBox.Name = "ZHMXIDTextBox"
        Me.ZHMXIDTextBox.Size = New System.Drawing.Size(86, 21)
        Me.ZHMXIDTextBox.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ZHMXDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(625, 428)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表信息"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ZHMXDataGridView
        '
        Me.ZHMXDataGridView.AllowUserToAddRows = False
        Me.ZHMXDataGridView.AutoGenerateColumns = False
        Me.ZHMXDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ZHMXDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BHDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn, Me.ZHDataGridViewTextBoxColumn, Me.DaiDataGridViewTextBoxColumn, Me.JieDataGridViewTextBoxColumn, Me.YuEDataGridViewTextBoxColumn, Me.ZhaiYaoDataGridViewTextBoxColumn, Me.JBRDataGridViewTextBoxColumn, Me.BMDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn})
        Me.ZHMXDataGridView.DataSource = Me.ZHMXBindingSource
        Me.ZHMXDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZHMXDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.ZHMXDataGridView.Name = "ZHMXDataGridView"
        Me.ZHMXDataGridView.ReadOnly = True
        Me.ZHMXDataGridView.RowTemplate.Height = 23
        Me.ZHMXDataGridView.Size = New System.Drawing.Size(619, 422)
        Me.ZHMXDataGridView.TabIndex = 53
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "收支单号"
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
        'ZHDataGridViewTextBoxColumn
        '
        Me.ZHDataGridViewTextBoxColumn.DataPropertyName = "ZH"
        Me.ZHDataGridViewTextBoxColumn.HeaderText = "账户"
        Me.ZHDataGridViewTextBoxColumn.Name = "ZHDataGridViewTextBoxColumn"
        Me.ZHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DaiDataGridViewTextBoxColumn
        '
        Me.DaiDataGridViewTextBoxColumn.DataPropertyName = "Dai"
        Me.DaiDataGridViewTextBoxColumn.HeaderText = "贷(减)"
        Me.DaiDataGridViewTextBoxColumn.Name = "DaiDataGridViewTextBoxColumn"
        Me.DaiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JieDataGridViewTextBoxColumn
        '
        Me.JieDataGridViewTextBoxColumn.DataPropertyName = "Jie"
        Me.JieDataGridViewTextBoxColumn.HeaderText = "借(增)"
        Me.JieDataGridViewTextBoxColumn.Name = "JieDataGridViewTextBoxColumn"
        Me.JieDataGridViewTextBoxColumn.ReadOnly = True
        '
        'YuEDataGridViewTextBoxColumn
        '
        Me.YuEDataGridViewTextBoxColumn.DataPropertyName = "YuE"
        Me.YuEDataGridViewTextBoxColumn.HeaderText = "余额"
        Me.YuEDataGridViewTextBoxColumn.Name = "YuEDataGridViewTextBoxColumn"
        Me.YuEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZhaiYaoDataGridViewTextBoxColumn
        '
        Me.ZhaiYaoDataGridViewTextBoxColumn.DataPropertyName = "ZhaiYao"
        Me.ZhaiYaoDataGridViewTextBoxColumn.HeaderText = "摘要"
        Me.ZhaiYaoDataGridViewTextBoxColumn.Name = "ZhaiYaoDataGridViewTextBoxColumn"
        Me.ZhaiYaoDataGridViewTextBoxColumn.ReadOnly = True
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
        'ZHMXTableAdapter
        '
        Me.ZHMXTableAdapter.ClearBeforeFill = True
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
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.myDgPrint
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
        'frmZHMX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 497)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ZHMXBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmZHMX"
        Me.ShowIcon = False
        Me.Text = "现金银行"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ZHMXBindingNavigator.ResumeLayout(False)
        Me.ZHMXBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZHMXBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ZHComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DaiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JieTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YuETextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZhaiYaoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JBRComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BMComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZHMXIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ZHMXDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DrabeDexDataSet4 As drabeDex.drabeDexDataSet4
    Friend WithEvents ZHMXBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZHMXTableAdapter As drabeDex.drabeDexDataSet4TableAdapters.ZHMXTableAdapter
    Friend WithEvents BHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DaiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JieDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YuEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZhaiYaoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JBRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DgVprint1 As VBprinter.DGVprint
End Class
