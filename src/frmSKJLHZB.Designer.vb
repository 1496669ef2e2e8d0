<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSKJLHZB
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel12 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel13 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel14 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel15 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel16 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox7 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SKJL1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Expr1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SKJL1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet10 = New drabeDex.drabeDexDataSet10()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.CKDDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CusBHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CusNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SKFSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmployeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SKJLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet6 = New drabeDex.drabeDexDataSet6()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.CKD2DataGridView = New System.Windows.Forms.DataGridView()
        Me.Employee = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SKJLIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SKJLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Chart4 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer10 = New System.Windows.Forms.SplitContainer()
        Me.CKD3DataGridView = New System.Windows.Forms.DataGridView()
        Me.CusNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SKJLIDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SKJL2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Chart5 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SKJLTableAdapter = New drabeDex.drabeDexDataSet10TableAdapters.SKJLTableAdapter()
        Me.SKJL1TableAdapter = New drabeDex.drabeDexDataSet10TableAdapters.SKJL1TableAdapter()
        Me.SKJL2TableAdapter = New drabeDex.drabeDexDataSet10TableAdapters.SKJL2TableAdapter()
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet10TableAdapters.TableAdapterManager()
        Me.SKJLTableAdapter1 = New drabeDex.drabeDexDataSet6TableAdapters.SKJLTableAdapter()
        Me.ToolStripLabel9 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox3 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel10 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel11 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.Panel2.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        Me.SplitContainer10.Panel1.SuspendLayout()
        Me.SplitContainer10.Panel2.SuspendLayout()
        Me.SplitContainer10.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel12, Me.ToolStripLabel13, Me.ToolStripLabel14, Me.ToolStripLabel15, Me.ToolStripLabel16, Me.ToolStripLabel6, Me.ToolStripComboBox7, Me.ToolStripLabel9, Me.ToolStripComboBox3, Me.ToolStripLabel10, Me.ToolStripLabel11, Me.ToolStripButton5, Me.ToolStripButton1, Me.ToolStripButton2})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(993, 48)
        Me.ToolStrip2.Stretch = True
        Me.ToolStrip2.TabIndex = 36
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel12
        '
        Me.ToolStripLabel12.Name = "ToolStripLabel12"
        Me.ToolStripLabel12.Size = New System.Drawing.Size(76, 45)
        Me.ToolStripLabel12.Text = "收款时间 起 "
        '
        'ToolStripLabel13
        '
        Me.ToolStripLabel13.Name = "ToolStripLabel13"
        Me.ToolStripLabel13.Size = New System.Drawing.Size(106, 45)
        Me.ToolStripLabel13.Text = "ToolStripLabel13"
        '
        'ToolStripLabel14
        '
        Me.ToolStripLabel14.Name = "ToolStripLabel14"
        Me.ToolStripLabel14.Size = New System.Drawing.Size(24, 45)
        Me.ToolStripLabel14.Text = " 止"
        '
        'ToolStripLabel15
        '
        Me.ToolStripLabel15.Name = "ToolStripLabel15"
        Me.ToolStripLabel15.Size = New System.Drawing.Size(106, 45)
        Me.ToolStripLabel15.Text = "ToolStripLabel15"
        '
        'ToolStripLabel16
        '
        Me.ToolStripLabel16.Name = "ToolStripLabel16"
        Me.ToolStripLabel16.Size = New System.Drawing.Size(16, 45)
        Me.ToolStripLabel16.Text = "  "
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(56, 45)
        Me.ToolStripLabel6.Text = "收款类型"
        '
        'ToolStripComboBox7
        '
        Me.ToolStripComboBox7.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox7.Items.AddRange(New Object() {"显示全部"})
        Me.ToolStripComboBox7.Name = "ToolStripComboBox7"
        Me.ToolStripComboBox7.Size = New System.Drawing.Size(101, 48)
        Me.ToolStripComboBox7.Text = "显示全部"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.appico
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton2.Text = "关闭"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(214, 15)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(110, 21)
        Me.DateTimePicker2.TabIndex = 39
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(85, 15)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(110, 21)
        Me.DateTimePicker1.TabIndex = 38
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(993, 534)
        Me.TabControl1.TabIndex = 41
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SplitContainer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(985, 508)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "收款类型"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.CKDDataGridView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(979, 502)
        Me.SplitContainer1.SplitterDistance = 234
        Me.SplitContainer1.TabIndex = 1
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.Controls.Add(Me.SKJL1DataGridView)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Chart1)
        Me.SplitContainer2.Size = New System.Drawing.Size(979, 234)
        Me.SplitContainer2.SplitterDistance = 459
        Me.SplitContainer2.TabIndex = 0
        '
        'SKJL1DataGridView
        '
        Me.SKJL1DataGridView.AllowUserToAddRows = False
        Me.SKJL1DataGridView.AutoGenerateColumns = False
        Me.SKJL1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SKJL1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn1, Me.Expr1})
        Me.SKJL1DataGridView.DataSource = Me.SKJL1BindingSource
        Me.SKJL1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SKJL1DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.SKJL1DataGridView.Name = "SKJL1DataGridView"
        Me.SKJL1DataGridView.ReadOnly = True
        Me.SKJL1DataGridView.RowTemplate.Height = 23
        Me.SKJL1DataGridView.Size = New System.Drawing.Size(459, 234)
        Me.SKJL1DataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SKFS"
        Me.DataGridViewTextBoxColumn2.HeaderText = "收入类型"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SKJLID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "单据数量"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Expr1
        '
        Me.Expr1.DataPropertyName = "Expr1"
        Me.Expr1.HeaderText = "金额"
        Me.Expr1.Name = "Expr1"
        Me.Expr1.ReadOnly = True
        '
        'SKJL1BindingSource
        '
        Me.SKJL1BindingSource.DataMember = "SKJL1"
        Me.SKJL1BindingSource.DataSource = Me.DrabeDexDataSet10
        '
        'DrabeDexDataSet10
        '
        Me.DrabeDexDataSet10.DataSetName = "drabeDexDataSet10"
        Me.DrabeDexDataSet10.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Chart1
        '
        ChartArea4.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea4)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend4.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend4)
        Me.Chart1.Location = New System.Drawing.Point(0, 0)
        Me.Chart1.Name = "Chart1"
        Series4.ChartArea = "ChartArea1"
        Series4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Series4.Legend = "Legend1"
        Series4.Name = "金额"
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Size = New System.Drawing.Size(516, 234)
        Me.Chart1.TabIndex = 11
        Me.Chart1.Text = "Chart1"
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title1.Name = "Title1"
        Title1.Text = "收款汇总表--收款类型"
        Me.Chart1.Titles.Add(Title1)
        '
        'CKDDataGridView1
        '
        Me.CKDDataGridView1.AllowUserToAddRows = False
        Me.CKDDataGridView1.AutoGenerateColumns = False
        Me.CKDDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CKDDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BHDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn, Me.CusBHDataGridViewTextBoxColumn, Me.CusNameDataGridViewTextBoxColumn1, Me.SKFSDataGridViewTextBoxColumn, Me.SKDataGridViewTextBoxColumn, Me.ZLDataGridViewTextBoxColumn, Me.EmployeeDataGridViewTextBoxColumn})
        Me.CKDDataGridView1.DataSource = Me.SKJLBindingSource1
        Me.CKDDataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CKDDataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.CKDDataGridView1.Name = "CKDDataGridView1"
        Me.CKDDataGridView1.ReadOnly = True
        Me.CKDDataGridView1.RowTemplate.Height = 23
        Me.CKDDataGridView1.Size = New System.Drawing.Size(979, 264)
        Me.CKDDataGridView1.TabIndex = 0
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "单据编号"
        Me.BHDataGridViewTextBoxColumn.Name = "BHDataGridViewTextBoxColumn"
        Me.BHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateOnDataGridViewTextBoxColumn
        '
        Me.DateOnDataGridViewTextBoxColumn.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn.HeaderText = "单据时间"
        Me.DateOnDataGridViewTextBoxColumn.Name = "DateOnDataGridViewTextBoxColumn"
        Me.DateOnDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CusBHDataGridViewTextBoxColumn
        '
        Me.CusBHDataGridViewTextBoxColumn.DataPropertyName = "CusBH"
        Me.CusBHDataGridViewTextBoxColumn.HeaderText = "会员卡号"
        Me.CusBHDataGridViewTextBoxColumn.Name = "CusBHDataGridViewTextBoxColumn"
        Me.CusBHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CusNameDataGridViewTextBoxColumn1
        '
        Me.CusNameDataGridViewTextBoxColumn1.DataPropertyName = "CusName"
        Me.CusNameDataGridViewTextBoxColumn1.HeaderText = "会员名称"
        Me.CusNameDataGridViewTextBoxColumn1.Name = "CusNameDataGridViewTextBoxColumn1"
        Me.CusNameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SKFSDataGridViewTextBoxColumn
        '
        Me.SKFSDataGridViewTextBoxColumn.DataPropertyName = "SKFS"
        Me.SKFSDataGridViewTextBoxColumn.HeaderText = "收款类型"
        Me.SKFSDataGridViewTextBoxColumn.Name = "SKFSDataGridViewTextBoxColumn"
        Me.SKFSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SKDataGridViewTextBoxColumn
        '
        Me.SKDataGridViewTextBoxColumn.DataPropertyName = "SK"
        Me.SKDataGridViewTextBoxColumn.HeaderText = "收款"
        Me.SKDataGridViewTextBoxColumn.Name = "SKDataGridViewTextBoxColumn"
        Me.SKDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZLDataGridViewTextBoxColumn
        '
        Me.ZLDataGridViewTextBoxColumn.DataPropertyName = "ZL"
        Me.ZLDataGridViewTextBoxColumn.HeaderText = "找零"
        Me.ZLDataGridViewTextBoxColumn.Name = "ZLDataGridViewTextBoxColumn"
        Me.ZLDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EmployeeDataGridViewTextBoxColumn
        '
        Me.EmployeeDataGridViewTextBoxColumn.DataPropertyName = "Employee"
        Me.EmployeeDataGridViewTextBoxColumn.HeaderText = "经办人"
        Me.EmployeeDataGridViewTextBoxColumn.Name = "EmployeeDataGridViewTextBoxColumn"
        Me.EmployeeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SKJLBindingSource1
        '
        Me.SKJLBindingSource1.DataMember = "SKJL"
        Me.SKJLBindingSource1.DataSource = Me.DrabeDexDataSet6
        '
        'DrabeDexDataSet6
        '
        Me.DrabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.DrabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.SplitContainer7)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(977, 426)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "经办人"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.SplitContainer8)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer7.Size = New System.Drawing.Size(977, 426)
        Me.SplitContainer7.SplitterDistance = 203
        Me.SplitContainer7.TabIndex = 1
        '
        'SplitContainer8
        '
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer8.Name = "SplitContainer8"
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.CKD2DataGridView)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.Chart4)
        Me.SplitContainer8.Size = New System.Drawing.Size(977, 203)
        Me.SplitContainer8.SplitterDistance = 453
        Me.SplitContainer8.TabIndex = 0
        '
        'CKD2DataGridView
        '
        Me.CKD2DataGridView.AllowUserToAddRows = False
        Me.CKD2DataGridView.AutoGenerateColumns = False
        Me.CKD2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CKD2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Employee, Me.SKJLIDDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3})
        Me.CKD2DataGridView.DataSource = Me.SKJLBindingSource
        Me.CKD2DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CKD2DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CKD2DataGridView.Name = "CKD2DataGridView"
        Me.CKD2DataGridView.ReadOnly = True
        Me.CKD2DataGridView.RowTemplate.Height = 23
        Me.CKD2DataGridView.Size = New System.Drawing.Size(453, 203)
        Me.CKD2DataGridView.TabIndex = 1
        '
        'Employee
        '
        Me.Employee.DataPropertyName = "Employee"
        Me.Employee.HeaderText = "经办人"
        Me.Employee.Name = "Employee"
        Me.Employee.ReadOnly = True
        '
        'SKJLIDDataGridViewTextBoxColumn1
        '
        Me.SKJLIDDataGridViewTextBoxColumn1.DataPropertyName = "SKJLID"
        Me.SKJLIDDataGridViewTextBoxColumn1.HeaderText = "单据数量"
        Me.SKJLIDDataGridViewTextBoxColumn1.Name = "SKJLIDDataGridViewTextBoxColumn1"
        Me.SKJLIDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Expr1"
        Me.DataGridViewTextBoxColumn3.HeaderText = "金额"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SKJLBindingSource
        '
        Me.SKJLBindingSource.DataMember = "SKJL"
        Me.SKJLBindingSource.DataSource = Me.DrabeDexDataSet10
        '
        'Chart4
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart4.ChartAreas.Add(ChartArea1)
        Me.Chart4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend1.Name = "Legend1"
        Me.Chart4.Legends.Add(Legend1)
        Me.Chart4.Location = New System.Drawing.Point(0, 0)
        Me.Chart4.Name = "Chart4"
        Series1.ChartArea = "ChartArea1"
        Series1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Series1.Legend = "Legend1"
        Series1.Name = "金额"
        Me.Chart4.Series.Add(Series1)
        Me.Chart4.Size = New System.Drawing.Size(520, 203)
        Me.Chart4.TabIndex = 12
        Me.Chart4.Text = "Chart4"
        Title2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title2.Name = "Title1"
        Title2.Text = "收款汇总表--经办人"
        Me.Chart4.Titles.Add(Title2)
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.DataGridView1.DataSource = Me.SKJLBindingSource1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(977, 219)
        Me.DataGridView1.TabIndex = 1
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn5.HeaderText = "单据编号"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "DateOn"
        Me.DataGridViewTextBoxColumn6.HeaderText = "单据时间"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CusBH"
        Me.DataGridViewTextBoxColumn7.HeaderText = "会员卡号"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CusName"
        Me.DataGridViewTextBoxColumn8.HeaderText = "会员名称"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "SKFS"
        Me.DataGridViewTextBoxColumn9.HeaderText = "收款类型"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "SK"
        Me.DataGridViewTextBoxColumn10.HeaderText = "收款"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ZL"
        Me.DataGridViewTextBoxColumn11.HeaderText = "找零"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Employee"
        Me.DataGridViewTextBoxColumn12.HeaderText = "经办人"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.SplitContainer9)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(977, 426)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "客户名称"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'SplitContainer9
        '
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer9.Name = "SplitContainer9"
        Me.SplitContainer9.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer9.Panel1
        '
        Me.SplitContainer9.Panel1.Controls.Add(Me.SplitContainer10)
        '
        'SplitContainer9.Panel2
        '
        Me.SplitContainer9.Panel2.Controls.Add(Me.DataGridView2)
        Me.SplitContainer9.Size = New System.Drawing.Size(977, 426)
        Me.SplitContainer9.SplitterDistance = 208
        Me.SplitContainer9.TabIndex = 1
        '
        'SplitContainer10
        '
        Me.SplitContainer10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer10.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer10.Name = "SplitContainer10"
        '
        'SplitContainer10.Panel1
        '
        Me.SplitContainer10.Panel1.Controls.Add(Me.CKD3DataGridView)
        '
        'SplitContainer10.Panel2
        '
        Me.SplitContainer10.Panel2.Controls.Add(Me.Chart5)
        Me.SplitContainer10.Size = New System.Drawing.Size(977, 208)
        Me.SplitContainer10.SplitterDistance = 445
        Me.SplitContainer10.TabIndex = 0
        '
        'CKD3DataGridView
        '
        Me.CKD3DataGridView.AllowUserToAddRows = False
        Me.CKD3DataGridView.AutoGenerateColumns = False
        Me.CKD3DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CKD3DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CusNameDataGridViewTextBoxColumn, Me.SKJLIDDataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4})
        Me.CKD3DataGridView.DataSource = Me.SKJL2BindingSource
        Me.CKD3DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CKD3DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CKD3DataGridView.Name = "CKD3DataGridView"
        Me.CKD3DataGridView.ReadOnly = True
        Me.CKD3DataGridView.RowTemplate.Height = 23
        Me.CKD3DataGridView.Size = New System.Drawing.Size(445, 208)
        Me.CKD3DataGridView.TabIndex = 1
        '
        'CusNameDataGridViewTextBoxColumn
        '
        Me.CusNameDataGridViewTextBoxColumn.DataPropertyName = "CusName"
        Me.CusNameDataGridViewTextBoxColumn.HeaderText = "客户名称"
        Me.CusNameDataGridViewTextBoxColumn.Name = "CusNameDataGridViewTextBoxColumn"
        Me.CusNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SKJLIDDataGridViewTextBoxColumn2
        '
        Me.SKJLIDDataGridViewTextBoxColumn2.DataPropertyName = "SKJLID"
        Me.SKJLIDDataGridViewTextBoxColumn2.HeaderText = "单据数量"
        Me.SKJLIDDataGridViewTextBoxColumn2.Name = "SKJLIDDataGridViewTextBoxColumn2"
        Me.SKJLIDDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Expr1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "金额"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SKJL2BindingSource
        '
        Me.SKJL2BindingSource.DataMember = "SKJL2"
        Me.SKJL2BindingSource.DataSource = Me.DrabeDexDataSet10
        '
        'Chart5
        '
        ChartArea2.Name = "ChartArea1"
        Me.Chart5.ChartAreas.Add(ChartArea2)
        Me.Chart5.DataSource = Me.SKJL2BindingSource
        Me.Chart5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend2.Name = "Legend1"
        Me.Chart5.Legends.Add(Legend2)
        Me.Chart5.Location = New System.Drawing.Point(0, 0)
        Me.Chart5.Name = "Chart5"
        Series2.ChartArea = "ChartArea1"
        Series2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Series2.Legend = "Legend1"
        Series2.Name = "金额"
        Me.Chart5.Series.Add(Series2)
        Me.Chart5.Size = New System.Drawing.Size(528, 208)
        Me.Chart5.TabIndex = 12
        Me.Chart5.Text = "Chart5"
        Title3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title3.Name = "Title1"
        Title3.Text = "收款汇总表--客户名称"
        Me.Chart5.Titles.Add(Title3)
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.DataGridView2.DataSource = Me.SKJLBindingSource1
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 23
        Me.DataGridView2.Size = New System.Drawing.Size(977, 214)
        Me.DataGridView2.TabIndex = 1
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn13.HeaderText = "单据编号"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "DateOn"
        Me.DataGridViewTextBoxColumn14.HeaderText = "单据时间"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "CusBH"
        Me.DataGridViewTextBoxColumn15.HeaderText = "客户编号"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "CusName"
        Me.DataGridViewTextBoxColumn16.HeaderText = "客户名称"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "SKFS"
        Me.DataGridViewTextBoxColumn17.HeaderText = "收款类型"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "SK"
        Me.DataGridViewTextBoxColumn18.HeaderText = "收款"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "ZL"
        Me.DataGridViewTextBoxColumn19.HeaderText = "找零"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Employee"
        Me.DataGridViewTextBoxColumn20.HeaderText = "经办人"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SKJLTableAdapter
        '
        Me.SKJLTableAdapter.ClearBeforeFill = True
        '
        'SKJL1TableAdapter
        '
        Me.SKJL1TableAdapter.ClearBeforeFill = True
        '
        'SKJL2TableAdapter
        '
        Me.SKJL2TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CKD1TableAdapter = Nothing
        Me.TableAdapterManager.CKD2TableAdapter = Nothing
        Me.TableAdapterManager.CKD3TableAdapter = Nothing
        Me.TableAdapterManager.CKD4TableAdapter = Nothing
        Me.TableAdapterManager.CKDTableAdapter = Nothing
        Me.TableAdapterManager.RKD1TableAdapter = Nothing
        Me.TableAdapterManager.RKD2TableAdapter = Nothing
        Me.TableAdapterManager.RKD3TableAdapter = Nothing
        Me.TableAdapterManager.RKD4TableAdapter = Nothing
        Me.TableAdapterManager.RKD5TableAdapter = Nothing
        Me.TableAdapterManager.RKDTableAdapter = Nothing
        Me.TableAdapterManager.SKJL1TableAdapter = Me.SKJL1TableAdapter
        Me.TableAdapterManager.SKJL2TableAdapter = Me.SKJL2TableAdapter
        Me.TableAdapterManager.SKJLTableAdapter = Me.SKJLTableAdapter
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSet10TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SKJLTableAdapter1
        '
        Me.SKJLTableAdapter1.ClearBeforeFill = True
        '
        'ToolStripLabel9
        '
        Me.ToolStripLabel9.Name = "ToolStripLabel9"
        Me.ToolStripLabel9.Size = New System.Drawing.Size(44, 45)
        Me.ToolStripLabel9.Text = "经办人"
        '
        'ToolStripComboBox3
        '
        Me.ToolStripComboBox3.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox3.Name = "ToolStripComboBox3"
        Me.ToolStripComboBox3.Size = New System.Drawing.Size(75, 48)
        Me.ToolStripComboBox3.Text = "显示全部"
        '
        'ToolStripLabel10
        '
        Me.ToolStripLabel10.Name = "ToolStripLabel10"
        Me.ToolStripLabel10.Size = New System.Drawing.Size(56, 45)
        Me.ToolStripLabel10.Text = "客户名称"
        '
        'ToolStripLabel11
        '
        Me.ToolStripLabel11.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripLabel11.Name = "ToolStripLabel11"
        Me.ToolStripLabel11.Size = New System.Drawing.Size(101, 48)
        Me.ToolStripLabel11.Text = "显示全部"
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
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.Stylewriter_21
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton1.Text = "打印"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'frmSKJLHZB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(993, 582)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Name = "frmSKJLHZB"
        Me.ShowIcon = False
        Me.Text = "收款汇总表"
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.ResumeLayout(False)
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        Me.SplitContainer8.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.SplitContainer9.Panel1.ResumeLayout(False)
        Me.SplitContainer9.Panel2.ResumeLayout(False)
        Me.SplitContainer9.ResumeLayout(False)
        Me.SplitContainer10.Panel1.ResumeLayout(False)
        Me.SplitContainer10.Panel2.ResumeLayout(False)
        Me.SplitContainer10.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel12 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel13 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel14 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel15 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel16 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox7 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CKDDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer8 As System.Windows.Forms.SplitContainer
    Friend WithEvents CKD2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Chart4 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer9 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer10 As System.Windows.Forms.SplitContainer
    Friend WithEvents CKD3DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Chart5 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents DrabeDexDataSet10 As drabeDex.drabeDexDataSet10
    Friend WithEvents SKJLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SKJLTableAdapter As drabeDex.drabeDexDataSet10TableAdapters.SKJLTableAdapter
    Friend WithEvents SKJL1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SKJL1TableAdapter As drabeDex.drabeDexDataSet10TableAdapters.SKJL1TableAdapter
    Friend WithEvents SKJL2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SKJL2TableAdapter As drabeDex.drabeDexDataSet10TableAdapters.SKJL2TableAdapter
    Friend WithEvents SKJL1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet10TableAdapters.TableAdapterManager
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Expr1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Employee As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SKJLIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrabeDexDataSet6 As drabeDex.drabeDexDataSet6
    Friend WithEvents SKJLBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SKJLTableAdapter1 As drabeDex.drabeDexDataSet6TableAdapters.SKJLTableAdapter
    Friend WithEvents BHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CusBHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CusNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SKFSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents CusNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SKJLIDDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripLabel9 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox3 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel10 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel11 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
End Class
