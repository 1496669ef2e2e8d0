<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCZ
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
        Dim CusBHLabel As System.Windows.Forms.Label
        Dim CusNameLabel As System.Windows.Forms.Label
        Dim JELabel As System.Windows.Forms.Label
        Dim DateOnLabel As System.Windows.Forms.Label
        Dim EmployeeLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim CZJLIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCZ))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.CZJLBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CZJLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet6 = New drabeDex.drabeDexDataSet6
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
        Me.JETextBox = New System.Windows.Forms.TextBox
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.EmployeeTextBox = New System.Windows.Forms.TextBox
        Me.DescriTextBox = New System.Windows.Forms.TextBox
        Me.CusBHTextBox = New System.Windows.Forms.TextBox
        Me.CusNameTextBox = New System.Windows.Forms.TextBox
        Me.CZJLIDTextBox = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.CZJLDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZHXXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet4 = New drabeDex.drabeDexDataSet4
        Me.CZJLTableAdapter = New drabeDex.drabeDexDataSet6TableAdapters.CZJLTableAdapter
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager
        Me.ZHXXTableAdapter = New drabeDex.drabeDexDataSet4TableAdapters.ZHXXTableAdapter
        Me.TableAdapterManager1 = New drabeDex.drabeDexDataSet4TableAdapters.TableAdapterManager
        Me.DgVprint1 = New VBprinter.DGVprint(Me.components)
        CusBHLabel = New System.Windows.Forms.Label
        CusNameLabel = New System.Windows.Forms.Label
        JELabel = New System.Windows.Forms.Label
        DateOnLabel = New System.Windows.Forms.Label
        EmployeeLabel = New System.Windows.Forms.Label
        DescriLabel = New System.Windows.Forms.Label
        CZJLIDLabel = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.CZJLBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CZJLBindingNavigator.SuspendLayout()
        CType(Me.CZJLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.CZJLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZHXXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CZJLIDLabel
        '
        CZJLIDLabel.AutoSize = True
        CZJLIDLabel.Location = New System.Drawing.Point(305, 108)
        CZJLIDLabel.Name = "CZJLIDLabel"
        CZJLIDLabel.Size = New System.Drawing.Size(47, 12)
        CZJLIDLabel.TabIndex = 0
        CZJLIDLabel.Text = "CZJLID:"
        CZJLIDLabel.Visible = False
        '
        'JELabel
        '
        JELabel.AutoSize = True
        JELabel.Location = New System.Drawing.Point(21, 102)
        JELabel.Name = "JELabel"
        JELabel.Size = New System.Drawing.Size(53, 12)
        JELabel.TabIndex = 2
        JELabel.Text = "充值金额"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(21, 63)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(53, 12)
        DateOnLabel.TabIndex = 4
        DateOnLabel.Text = "充值时间"
        '
        'EmployeeLabel
        '
        EmployeeLabel.AutoSize = True
        EmployeeLabel.Location = New System.Drawing.Point(317, 63)
        EmployeeLabel.Name = "EmployeeLabel"
        EmployeeLabel.Size = New System.Drawing.Size(41, 12)
        EmployeeLabel.TabIndex = 6
        EmployeeLabel.Text = "经办人"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(21, 138)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 8
        DescriLabel.Text = "备注"
        '
        'CusBHLabel
        '
        CusBHLabel.AutoSize = True
        CusBHLabel.Location = New System.Drawing.Point(21, 26)
        CusBHLabel.Name = "CusBHLabel"
        CusBHLabel.Size = New System.Drawing.Size(53, 12)
        CusBHLabel.TabIndex = 10
        CusBHLabel.Text = "会员卡号"
        '
        'CusNameLabel
        '
        CusNameLabel.AutoSize = True
        CusNameLabel.Location = New System.Drawing.Point(317, 26)
        CusNameLabel.Name = "CusNameLabel"
        CusNameLabel.Size = New System.Drawing.Size(53, 12)
        CusNameLabel.TabIndex = 12
        CusNameLabel.Text = "会员名称"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(691, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 71
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.InCDReader
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton1.Text = "充值"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "会员卡号", "会员名称"})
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
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 48)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.CZJLBindingNavigator)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(691, 389)
        Me.SplitContainer1.SplitterDistance = 25
        Me.SplitContainer1.TabIndex = 73
        '
        'CZJLBindingNavigator
        '
        Me.CZJLBindingNavigator.AddNewItem = Nothing
        Me.CZJLBindingNavigator.BindingSource = Me.CZJLBindingSource
        Me.CZJLBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CZJLBindingNavigator.DeleteItem = Nothing
        Me.CZJLBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.CZJLBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.CZJLBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CZJLBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CZJLBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CZJLBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CZJLBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CZJLBindingNavigator.Name = "CZJLBindingNavigator"
        Me.CZJLBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CZJLBindingNavigator.Size = New System.Drawing.Size(53, 389)
        Me.CZJLBindingNavigator.TabIndex = 75
        Me.CZJLBindingNavigator.Text = "BindingNavigator1"
        '
        'CZJLBindingSource
        '
        Me.CZJLBindingSource.DataMember = "CZJL"
        Me.CZJLBindingSource.DataSource = Me.DrabeDexDataSet6
        '
        'DrabeDexDataSet6
        '
        Me.DrabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.DrabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(662, 389)
        Me.TabControl1.TabIndex = 73
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(CZJLIDLabel)
        Me.TabPage1.Controls.Add(JELabel)
        Me.TabPage1.Controls.Add(Me.JETextBox)
        Me.TabPage1.Controls.Add(DateOnLabel)
        Me.TabPage1.Controls.Add(Me.DateOnDateTimePicker)
        Me.TabPage1.Controls.Add(EmployeeLabel)
        Me.TabPage1.Controls.Add(Me.EmployeeTextBox)
        Me.TabPage1.Controls.Add(DescriLabel)
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(CusBHLabel)
        Me.TabPage1.Controls.Add(Me.CusBHTextBox)
        Me.TabPage1.Controls.Add(CusNameLabel)
        Me.TabPage1.Controls.Add(Me.CusNameTextBox)
        Me.TabPage1.Controls.Add(Me.CZJLIDTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(654, 363)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细信息"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'JETextBox
        '
        Me.JETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CZJLBindingSource, "JE", True))
        Me.JETextBox.Enabled = False
        Me.JETextBox.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.JETextBox.Location = New System.Drawing.Point(86, 99)
        Me.JETextBox.Name = "JETextBox"
        Me.JETextBox.Size = New System.Drawing.Size(200, 21)
        Me.JETextBox.TabIndex = 3
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CZJLBindingSource, "DateOn", True))
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(86, 59)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DateOnDateTimePicker.TabIndex = 5
        '
        'EmployeeTextBox
        '
        Me.EmployeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CZJLBindingSource, "Employee", True))
        Me.EmployeeTextBox.Location = New System.Drawing.Point(382, 60)
        Me.EmployeeTextBox.Name = "EmployeeTextBox"
        Me.EmployeeTextBox.Size = New System.Drawing.Size(200, 21)
        Me.EmployeeTextBox.TabIndex = 7
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CZJLBindingSource, "Descri", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(86, 135)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(496, 21)
        Me.DescriTextBox.TabIndex = 9
        '
        'CusBHTextBox
        '
        Me.CusBHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CZJLBindingSource, "CusBH", True))
        Me.CusBHTextBox.Enabled = False
        Me.CusBHTextBox.Location = New System.Drawing.Point(86, 23)
        Me.CusBHTextBox.Name = "CusBHTextBox"
        Me.CusBHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.CusBHTextBox.TabIndex = 11
        '
        'CusNameTextBox
        '
        Me.CusNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CZJLBindingSource, "CusName", True))
        Me.CusNameTextBox.Enabled = False
        Me.CusNameTextBox.Location = New System.Drawing.Point(382, 23)
        Me.CusNameTextBox.Name = "CusNameTextBox"
        Me.CusNameTextBox.Size = New System.Drawing.Size(200, 21)
        Me.CusNameTextBox.TabIndex = 13
        '
        'CZJLIDTextBox
        '
        Me.CZJLIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CZJLBindingSource, "CZJLID", True))
        Me.CZJLIDTextBox.Location = New System.Drawing.Point(382, 135)
        Me.CZJLIDTextBox.Name = "CZJLIDTextBox"
        Me.CZJLIDTextBox.Size = New System.Drawing.Size(41, 21)
        Me.CZJLIDTextBox.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.CZJLDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(654, 365)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表信息"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CZJLDataGridView
        '
        Me.CZJLDataGridView.AllowUserToAddRows = False
        Me.CZJLDataGridView.AutoGenerateColumns = False
        Me.CZJLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CZJLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.CZJLDataGridView.DataSource = Me.CZJLBindingSource
        Me.CZJLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CZJLDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.CZJLDataGridView.Name = "CZJLDataGridView"
        Me.CZJLDataGridView.ReadOnly = True
        Me.CZJLDataGridView.RowTemplate.Height = 23
        Me.CZJLDataGridView.Size = New System.Drawing.Size(648, 359)
        Me.CZJLDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CusBH"
        Me.DataGridViewTextBoxColumn6.HeaderText = "会员卡号"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CusName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "会员名称"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "JE"
        Me.DataGridViewTextBoxColumn2.HeaderText = "金额"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DateOn"
        Me.DataGridViewTextBoxColumn3.HeaderText = "充值时间"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Employee"
        Me.DataGridViewTextBoxColumn4.HeaderText = "经办人"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Descri"
        Me.DataGridViewTextBoxColumn5.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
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
        'CZJLTableAdapter
        '
        Me.CZJLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CusTableAdapter = Nothing
        Me.TableAdapterManager.CZJLTableAdapter = Me.CZJLTableAdapter
        Me.TableAdapterManager.HireghNRTableAdapter = Nothing
        Me.TableAdapterManager.JFTableAdapter = Nothing
        Me.TableAdapterManager.JFXFTableAdapter = Nothing
        Me.TableAdapterManager.LXJLTableAdapter = Nothing
        Me.TableAdapterManager.SKJLTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.YSTableAdapter = Nothing
        '
        'ZHXXTableAdapter
        '
        Me.ZHXXTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.CGTHTableAdapter = Nothing
        Me.TableAdapterManager1.CKDNRTableAdapter = Nothing
        Me.TableAdapterManager1.CKDTableAdapter = Nothing
        Me.TableAdapterManager1.FKDNRTableAdapter = Nothing
        Me.TableAdapterManager1.FKDTableAdapter = Nothing
        Me.TableAdapterManager1.LSDDTableAdapter = Nothing
        Me.TableAdapterManager1.LSNRTableAdapter = Nothing
        Me.TableAdapterManager1.THNRTableAdapter = Nothing
        Me.TableAdapterManager1.TKDTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = drabeDex.drabeDexDataSet4TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.YUFDTableAdapter = Nothing
        Me.TableAdapterManager1.ZHMXTableAdapter = Nothing
        Me.TableAdapterManager1.ZHXXTableAdapter = Me.ZHXXTableAdapter
        Me.TableAdapterManager1.ZJRZTableAdapter = Nothing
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
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.Print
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
        'frmCZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(691, 437)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmCZ"
        Me.ShowIcon = False
        Me.Text = "会员充值"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.CZJLBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CZJLBindingNavigator.ResumeLayout(False)
        Me.CZJLBindingNavigator.PerformLayout()
        CType(Me.CZJLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.CZJLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZHXXBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DrabeDexDataSet6 As drabeDex.drabeDexDataSet6
    Friend WithEvents CZJLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CZJLTableAdapter As drabeDex.drabeDexDataSet6TableAdapters.CZJLTableAdapter
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager
    Friend WithEvents CZJLBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CZJLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CZJLIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JETextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EmployeeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CusBHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CusNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrabeDexDataSet4 As drabeDex.drabeDexDataSet4
    Friend WithEvents ZHXXBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZHXXTableAdapter As drabeDex.drabeDexDataSet4TableAdapters.ZHXXTableAdapter
    Friend WithEvents TableAdapterManager1 As drabeDex.drabeDexDataSet4TableAdapters.TableAdapterManager
    Friend WithEvents DgVprint1 As VBprinter.DGVprint
End Class
