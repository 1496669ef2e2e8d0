<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHWHZ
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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title5 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea6 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend6 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title6 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel12 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel13 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel14 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel15 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel16 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox8 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox9 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.CGDDNRDataGridView = New System.Windows.Forms.DataGridView()
        Me.CPLXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CGDDNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet8 = New drabeDex.drabeDexDataSet8()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.CGDDNR1DataGridView = New System.Windows.Forms.DataGridView()
        Me.MCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CGDDNR1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.CGDDNR2DataGridView = New System.Windows.Forms.DataGridView()
        Me.GuiGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CGDDNR2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Chart3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.CGDDDataGridView = New System.Windows.Forms.DataGridView()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CGDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Chart4 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer10 = New System.Windows.Forms.SplitContainer()
        Me.CGDD1DataGridView = New System.Windows.Forms.DataGridView()
        Me.EmployeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CGDD1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Chart5 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.SplitContainer11 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer12 = New System.Windows.Forms.SplitContainer()
        Me.CGDD2DataGridView = New System.Windows.Forms.DataGridView()
        Me.BMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CGDD2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Chart6 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.CGDDNRTableAdapter = New drabeDex.drabeDexDataSet8TableAdapters.CGDDNRTableAdapter()
        Me.CGDDNR1TableAdapter = New drabeDex.drabeDexDataSet8TableAdapters.CGDDNR1TableAdapter()
        Me.CGDDNR2TableAdapter = New drabeDex.drabeDexDataSet8TableAdapters.CGDDNR2TableAdapter()
        Me.CGDDTableAdapter = New drabeDex.drabeDexDataSet8TableAdapters.CGDDTableAdapter()
        Me.CGDD1TableAdapter = New drabeDex.drabeDexDataSet8TableAdapters.CGDD1TableAdapter()
        Me.CGDD2TableAdapter = New drabeDex.drabeDexDataSet8TableAdapters.CGDD2TableAdapter()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox5 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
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
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        Me.SplitContainer10.Panel1.SuspendLayout()
        Me.SplitContainer10.Panel2.SuspendLayout()
        Me.SplitContainer10.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SplitContainer11.Panel1.SuspendLayout()
        Me.SplitContainer11.SuspendLayout()
        Me.SplitContainer12.Panel1.SuspendLayout()
        Me.SplitContainer12.Panel2.SuspendLayout()
        Me.SplitContainer12.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel12, Me.ToolStripLabel13, Me.ToolStripLabel14, Me.ToolStripLabel15, Me.ToolStripLabel16, Me.ToolStripLabel7, Me.ToolStripComboBox8, Me.ToolStripLabel8, Me.ToolStripComboBox9, Me.ToolStripLabel4, Me.ToolStripComboBox5, Me.ToolStripLabel2, Me.ToolStripComboBox2, Me.ToolStripLabel9, Me.ToolStripComboBox3, Me.ToolStripLabel10, Me.ToolStripLabel11, Me.ToolStripButton5, Me.ToolStripButton1, Me.ToolStripButton2})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(1242, 48)
        Me.ToolStrip2.Stretch = True
        Me.ToolStrip2.TabIndex = 43
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripLabel12
        '
        Me.ToolStripLabel12.Name = "ToolStripLabel12"
        Me.ToolStripLabel12.Size = New System.Drawing.Size(76, 45)
        Me.ToolStripLabel12.Text = "订单时间 起 "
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
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Size = New System.Drawing.Size(56, 45)
        Me.ToolStripLabel7.Text = "货品类型"
        '
        'ToolStripComboBox8
        '
        Me.ToolStripComboBox8.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox8.DropDownWidth = 55
        Me.ToolStripComboBox8.Items.AddRange(New Object() {"显示全部", "办公费", "餐费", "水电费", "差旅费", "其它"})
        Me.ToolStripComboBox8.Name = "ToolStripComboBox8"
        Me.ToolStripComboBox8.Size = New System.Drawing.Size(75, 48)
        Me.ToolStripComboBox8.Text = "显示全部"
        '
        'ToolStripLabel8
        '
        Me.ToolStripLabel8.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Size = New System.Drawing.Size(56, 45)
        Me.ToolStripLabel8.Text = "货品名称"
        '
        'ToolStripComboBox9
        '
        Me.ToolStripComboBox9.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox9.Name = "ToolStripComboBox9"
        Me.ToolStripComboBox9.Size = New System.Drawing.Size(75, 48)
        Me.ToolStripComboBox9.Text = "显示全部"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = Global.drabeDex.My.Resources.Resources.appico
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton2.Text = "关闭"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(217, 15)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(110, 21)
        Me.DateTimePicker2.TabIndex = 47
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(83, 15)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(110, 21)
        Me.DateTimePicker1.TabIndex = 46
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1242, 567)
        Me.TabControl1.TabIndex = 49
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.SplitContainer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1234, 541)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "货品类型"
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
        Me.SplitContainer1.Size = New System.Drawing.Size(1228, 535)
        Me.SplitContainer1.SplitterDistance = 502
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.CGDDNRDataGridView)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Chart1)
        Me.SplitContainer2.Size = New System.Drawing.Size(1228, 502)
        Me.SplitContainer2.SplitterDistance = 579
        Me.SplitContainer2.TabIndex = 0
        '
        'CGDDNRDataGridView
        '
        Me.CGDDNRDataGridView.AllowUserToAddRows = False
        Me.CGDDNRDataGridView.AutoGenerateColumns = False
        Me.CGDDNRDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGDDNRDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CPLXDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn})
        Me.CGDDNRDataGridView.DataSource = Me.CGDDNRBindingSource
        Me.CGDDNRDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CGDDNRDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CGDDNRDataGridView.Name = "CGDDNRDataGridView"
        Me.CGDDNRDataGridView.ReadOnly = True
        Me.CGDDNRDataGridView.RowTemplate.Height = 23
        Me.CGDDNRDataGridView.Size = New System.Drawing.Size(579, 502)
        Me.CGDDNRDataGridView.TabIndex = 0
        '
        'CPLXDataGridViewTextBoxColumn
        '
        Me.CPLXDataGridViewTextBoxColumn.DataPropertyName = "CPLX"
        Me.CPLXDataGridViewTextBoxColumn.HeaderText = "物品类型"
        Me.CPLXDataGridViewTextBoxColumn.Name = "CPLXDataGridViewTextBoxColumn"
        Me.CPLXDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SLDataGridViewTextBoxColumn
        '
        Me.SLDataGridViewTextBoxColumn.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn.HeaderText = "数量"
        Me.SLDataGridViewTextBoxColumn.Name = "SLDataGridViewTextBoxColumn"
        Me.SLDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "金额"
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        Me.PriceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CGDDNRBindingSource
        '
        Me.CGDDNRBindingSource.DataMember = "CGDDNR"
        Me.CGDDNRBindingSource.DataSource = Me.DrabeDexDataSet8
        '
        'DrabeDexDataSet8
        '
        Me.DrabeDexDataSet8.DataSetName = "drabeDexDataSet8"
        Me.DrabeDexDataSet8.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Chart1
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.DataSource = Me.CGDDNRBindingSource
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(0, 0)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Series1.Legend = "Legend1"
        Series1.Name = "金额"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(645, 502)
        Me.Chart1.TabIndex = 7
        Me.Chart1.Text = "Chart1"
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title1.Name = "Title1"
        Title1.Text = "货品汇总表--货品类型"
        Me.Chart1.Titles.Add(Title1)
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.SplitContainer3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1014, 494)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "货品名称"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer3.Size = New System.Drawing.Size(1008, 488)
        Me.SplitContainer3.SplitterDistance = 458
        Me.SplitContainer3.TabIndex = 1
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.AutoScroll = True
        Me.SplitContainer4.Panel1.Controls.Add(Me.CGDDNR1DataGridView)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.Chart2)
        Me.SplitContainer4.Size = New System.Drawing.Size(1008, 458)
        Me.SplitContainer4.SplitterDistance = 463
        Me.SplitContainer4.TabIndex = 0
        '
        'CGDDNR1DataGridView
        '
        Me.CGDDNR1DataGridView.AllowUserToAddRows = False
        Me.CGDDNR1DataGridView.AutoGenerateColumns = False
        Me.CGDDNR1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGDDNR1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MCDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn1, Me.PriceDataGridViewTextBoxColumn1})
        Me.CGDDNR1DataGridView.DataSource = Me.CGDDNR1BindingSource
        Me.CGDDNR1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CGDDNR1DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CGDDNR1DataGridView.Name = "CGDDNR1DataGridView"
        Me.CGDDNR1DataGridView.ReadOnly = True
        Me.CGDDNR1DataGridView.RowTemplate.Height = 23
        Me.CGDDNR1DataGridView.Size = New System.Drawing.Size(463, 458)
        Me.CGDDNR1DataGridView.TabIndex = 0
        '
        'MCDataGridViewTextBoxColumn
        '
        Me.MCDataGridViewTextBoxColumn.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn.HeaderText = "物品名称"
        Me.MCDataGridViewTextBoxColumn.Name = "MCDataGridViewTextBoxColumn"
        Me.MCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SLDataGridViewTextBoxColumn1
        '
        Me.SLDataGridViewTextBoxColumn1.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn1.HeaderText = "数量"
        Me.SLDataGridViewTextBoxColumn1.Name = "SLDataGridViewTextBoxColumn1"
        Me.SLDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PriceDataGridViewTextBoxColumn1
        '
        Me.PriceDataGridViewTextBoxColumn1.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn1.HeaderText = "金额"
        Me.PriceDataGridViewTextBoxColumn1.Name = "PriceDataGridViewTextBoxColumn1"
        Me.PriceDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CGDDNR1BindingSource
        '
        Me.CGDDNR1BindingSource.DataMember = "CGDDNR1"
        Me.CGDDNR1BindingSource.DataSource = Me.DrabeDexDataSet8
        '
        'Chart2
        '
        ChartArea2.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea2)
        Me.Chart2.DataSource = Me.CGDDNR1BindingSource
        Me.Chart2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend2.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend2)
        Me.Chart2.Location = New System.Drawing.Point(0, 0)
        Me.Chart2.Name = "Chart2"
        Series2.ChartArea = "ChartArea1"
        Series2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Series2.Legend = "Legend1"
        Series2.Name = "金额"
        Me.Chart2.Series.Add(Series2)
        Me.Chart2.Size = New System.Drawing.Size(541, 458)
        Me.Chart2.TabIndex = 8
        Me.Chart2.Text = "Chart2"
        Title2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title2.Name = "Title1"
        Title2.Text = "货品汇总表--货品名称"
        Me.Chart2.Titles.Add(Title2)
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.SplitContainer5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1014, 494)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "规格"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.SplitContainer6)
        Me.SplitContainer5.Size = New System.Drawing.Size(1014, 494)
        Me.SplitContainer5.SplitterDistance = 464
        Me.SplitContainer5.TabIndex = 1
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.AutoScroll = True
        Me.SplitContainer6.Panel1.Controls.Add(Me.CGDDNR2DataGridView)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.Chart3)
        Me.SplitContainer6.Size = New System.Drawing.Size(1014, 464)
        Me.SplitContainer6.SplitterDistance = 458
        Me.SplitContainer6.TabIndex = 0
        '
        'CGDDNR2DataGridView
        '
        Me.CGDDNR2DataGridView.AllowUserToAddRows = False
        Me.CGDDNR2DataGridView.AutoGenerateColumns = False
        Me.CGDDNR2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGDDNR2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GuiGDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn2, Me.PriceDataGridViewTextBoxColumn2})
        Me.CGDDNR2DataGridView.DataSource = Me.CGDDNR2BindingSource
        Me.CGDDNR2DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CGDDNR2DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CGDDNR2DataGridView.Name = "CGDDNR2DataGridView"
        Me.CGDDNR2DataGridView.ReadOnly = True
        Me.CGDDNR2DataGridView.RowTemplate.Height = 23
        Me.CGDDNR2DataGridView.Size = New System.Drawing.Size(458, 464)
        Me.CGDDNR2DataGridView.TabIndex = 0
        '
        'GuiGDataGridViewTextBoxColumn
        '
        Me.GuiGDataGridViewTextBoxColumn.DataPropertyName = "GuiG"
        Me.GuiGDataGridViewTextBoxColumn.HeaderText = "规格"
        Me.GuiGDataGridViewTextBoxColumn.Name = "GuiGDataGridViewTextBoxColumn"
        Me.GuiGDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SLDataGridViewTextBoxColumn2
        '
        Me.SLDataGridViewTextBoxColumn2.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn2.HeaderText = "数量"
        Me.SLDataGridViewTextBoxColumn2.Name = "SLDataGridViewTextBoxColumn2"
        Me.SLDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'PriceDataGridViewTextBoxColumn2
        '
        Me.PriceDataGridViewTextBoxColumn2.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn2.HeaderText = "金额"
        Me.PriceDataGridViewTextBoxColumn2.Name = "PriceDataGridViewTextBoxColumn2"
        Me.PriceDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'CGDDNR2BindingSource
        '
        Me.CGDDNR2BindingSource.DataMember = "CGDDNR2"
        Me.CGDDNR2BindingSource.DataSource = Me.DrabeDexDataSet8
        '
        'Chart3
        '
        ChartArea3.Name = "ChartArea1"
        Me.Chart3.ChartAreas.Add(ChartArea3)
        Me.Chart3.DataSource = Me.CGDDNR2BindingSource
        Me.Chart3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend3.Name = "Legend1"
        Me.Chart3.Legends.Add(Legend3)
        Me.Chart3.Location = New System.Drawing.Point(0, 0)
        Me.Chart3.Name = "Chart3"
        Series3.ChartArea = "ChartArea1"
        Series3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Series3.Legend = "Legend1"
        Series3.Name = "金额"
        Me.Chart3.Series.Add(Series3)
        Me.Chart3.Size = New System.Drawing.Size(552, 464)
        Me.Chart3.TabIndex = 8
        Me.Chart3.Text = "Chart3"
        Title3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title3.Name = "Title1"
        Title3.Text = "货品汇总表--规格"
        Me.Chart3.Titles.Add(Title3)
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.SplitContainer7)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1014, 494)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "状态"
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
        Me.SplitContainer7.Size = New System.Drawing.Size(1014, 494)
        Me.SplitContainer7.SplitterDistance = 464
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
        Me.SplitContainer8.Panel1.AutoScroll = True
        Me.SplitContainer8.Panel1.Controls.Add(Me.CGDDDataGridView)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.Chart4)
        Me.SplitContainer8.Size = New System.Drawing.Size(1014, 464)
        Me.SplitContainer8.SplitterDistance = 458
        Me.SplitContainer8.TabIndex = 0
        '
        'CGDDDataGridView
        '
        Me.CGDDDataGridView.AllowUserToAddRows = False
        Me.CGDDDataGridView.AutoGenerateColumns = False
        Me.CGDDDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGDDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StatusDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn3, Me.PriceDataGridViewTextBoxColumn3})
        Me.CGDDDataGridView.DataSource = Me.CGDDBindingSource
        Me.CGDDDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CGDDDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CGDDDataGridView.Name = "CGDDDataGridView"
        Me.CGDDDataGridView.ReadOnly = True
        Me.CGDDDataGridView.RowTemplate.Height = 23
        Me.CGDDDataGridView.Size = New System.Drawing.Size(458, 464)
        Me.CGDDDataGridView.TabIndex = 0
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "状态"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SLDataGridViewTextBoxColumn3
        '
        Me.SLDataGridViewTextBoxColumn3.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn3.HeaderText = "数量"
        Me.SLDataGridViewTextBoxColumn3.Name = "SLDataGridViewTextBoxColumn3"
        Me.SLDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'PriceDataGridViewTextBoxColumn3
        '
        Me.PriceDataGridViewTextBoxColumn3.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn3.HeaderText = "金额"
        Me.PriceDataGridViewTextBoxColumn3.Name = "PriceDataGridViewTextBoxColumn3"
        Me.PriceDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'CGDDBindingSource
        '
        Me.CGDDBindingSource.DataMember = "CGDD"
        Me.CGDDBindingSource.DataSource = Me.DrabeDexDataSet8
        '
        'Chart4
        '
        ChartArea4.Name = "ChartArea1"
        Me.Chart4.ChartAreas.Add(ChartArea4)
        Me.Chart4.DataSource = Me.CGDDBindingSource
        Me.Chart4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend4.Name = "Legend1"
        Me.Chart4.Legends.Add(Legend4)
        Me.Chart4.Location = New System.Drawing.Point(0, 0)
        Me.Chart4.Name = "Chart4"
        Series4.ChartArea = "ChartArea1"
        Series4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Series4.Legend = "Legend1"
        Series4.Name = "金额"
        Me.Chart4.Series.Add(Series4)
        Me.Chart4.Size = New System.Drawing.Size(552, 464)
        Me.Chart4.TabIndex = 8
        Me.Chart4.Text = "Chart4"
        Title4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title4.Name = "Title1"
        Title4.Text = "货品汇总表--状态"
        Me.Chart4.Titles.Add(Title4)
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.SplitContainer9)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1014, 494)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "经办人"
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
        Me.SplitContainer9.Size = New System.Drawing.Size(1014, 494)
        Me.SplitContainer9.SplitterDistance = 464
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
        Me.SplitContainer10.Panel1.AutoScroll = True
        Me.SplitContainer10.Panel1.Controls.Add(Me.CGDD1DataGridView)
        '
        'SplitContainer10.Panel2
        '
        Me.SplitContainer10.Panel2.Controls.Add(Me.Chart5)
        Me.SplitContainer10.Size = New System.Drawing.Size(1014, 464)
        Me.SplitContainer10.SplitterDistance = 444
        Me.SplitContainer10.TabIndex = 0
        '
        'CGDD1DataGridView
        '
        Me.CGDD1DataGridView.AllowUserToAddRows = False
        Me.CGDD1DataGridView.AutoGenerateColumns = False
        Me.CGDD1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGDD1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EmployeeDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn4, Me.PriceDataGridViewTextBoxColumn4})
        Me.CGDD1DataGridView.DataSource = Me.CGDD1BindingSource
        Me.CGDD1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CGDD1DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CGDD1DataGridView.Name = "CGDD1DataGridView"
        Me.CGDD1DataGridView.ReadOnly = True
        Me.CGDD1DataGridView.RowTemplate.Height = 23
        Me.CGDD1DataGridView.Size = New System.Drawing.Size(444, 464)
        Me.CGDD1DataGridView.TabIndex = 0
        '
        'EmployeeDataGridViewTextBoxColumn
        '
        Me.EmployeeDataGridViewTextBoxColumn.DataPropertyName = "Employee"
        Me.EmployeeDataGridViewTextBoxColumn.HeaderText = "经办人"
        Me.EmployeeDataGridViewTextBoxColumn.Name = "EmployeeDataGridViewTextBoxColumn"
        Me.EmployeeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SLDataGridViewTextBoxColumn4
        '
        Me.SLDataGridViewTextBoxColumn4.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn4.HeaderText = "数量"
        Me.SLDataGridViewTextBoxColumn4.Name = "SLDataGridViewTextBoxColumn4"
        Me.SLDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'PriceDataGridViewTextBoxColumn4
        '
        Me.PriceDataGridViewTextBoxColumn4.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn4.HeaderText = "金额"
        Me.PriceDataGridViewTextBoxColumn4.Name = "PriceDataGridViewTextBoxColumn4"
        Me.PriceDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'CGDD1BindingSource
        '
        Me.CGDD1BindingSource.DataMember = "CGDD1"
        Me.CGDD1BindingSource.DataSource = Me.DrabeDexDataSet8
        '
        'Chart5
        '
        ChartArea5.Name = "ChartArea1"
        Me.Chart5.ChartAreas.Add(ChartArea5)
        Me.Chart5.DataSource = Me.CGDD1BindingSource
        Me.Chart5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend5.Name = "Legend1"
        Me.Chart5.Legends.Add(Legend5)
        Me.Chart5.Location = New System.Drawing.Point(0, 0)
        Me.Chart5.Name = "Chart5"
        Series5.ChartArea = "ChartArea1"
        Series5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Series5.Legend = "Legend1"
        Series5.Name = "金额"
        Me.Chart5.Series.Add(Series5)
        Me.Chart5.Size = New System.Drawing.Size(566, 464)
        Me.Chart5.TabIndex = 8
        Me.Chart5.Text = "Chart5"
        Title5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title5.Name = "Title1"
        Title5.Text = "货品汇总表--经办人"
        Me.Chart5.Titles.Add(Title5)
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.SplitContainer11)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1234, 541)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "部门"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'SplitContainer11
        '
        Me.SplitContainer11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer11.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer11.Name = "SplitContainer11"
        Me.SplitContainer11.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer11.Panel1
        '
        Me.SplitContainer11.Panel1.Controls.Add(Me.SplitContainer12)
        Me.SplitContainer11.Size = New System.Drawing.Size(1234, 541)
        Me.SplitContainer11.SplitterDistance = 508
        Me.SplitContainer11.TabIndex = 1
        '
        'SplitContainer12
        '
        Me.SplitContainer12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer12.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer12.Name = "SplitContainer12"
        '
        'SplitContainer12.Panel1
        '
        Me.SplitContainer12.Panel1.AutoScroll = True
        Me.SplitContainer12.Panel1.Controls.Add(Me.CGDD2DataGridView)
        '
        'SplitContainer12.Panel2
        '
        Me.SplitContainer12.Panel2.Controls.Add(Me.Chart6)
        Me.SplitContainer12.Size = New System.Drawing.Size(1234, 508)
        Me.SplitContainer12.SplitterDistance = 551
        Me.SplitContainer12.TabIndex = 0
        '
        'CGDD2DataGridView
        '
        Me.CGDD2DataGridView.AllowUserToAddRows = False
        Me.CGDD2DataGridView.AutoGenerateColumns = False
        Me.CGDD2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGDD2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BMDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn5, Me.PriceDataGridViewTextBoxColumn5})
        Me.CGDD2DataGridView.DataSource = Me.CGDD2BindingSource
        Me.CGDD2DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CGDD2DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.CGDD2DataGridView.Name = "CGDD2DataGridView"
        Me.CGDD2DataGridView.ReadOnly = True
        Me.CGDD2DataGridView.RowTemplate.Height = 23
        Me.CGDD2DataGridView.Size = New System.Drawing.Size(551, 508)
        Me.CGDD2DataGridView.TabIndex = 0
        '
        'BMDataGridViewTextBoxColumn
        '
        Me.BMDataGridViewTextBoxColumn.DataPropertyName = "BM"
        Me.BMDataGridViewTextBoxColumn.HeaderText = "部门"
        Me.BMDataGridViewTextBoxColumn.Name = "BMDataGridViewTextBoxColumn"
        Me.BMDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SLDataGridViewTextBoxColumn5
        '
        Me.SLDataGridViewTextBoxColumn5.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn5.HeaderText = "数量"
        Me.SLDataGridViewTextBoxColumn5.Name = "SLDataGridViewTextBoxColumn5"
        Me.SLDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'PriceDataGridViewTextBoxColumn5
        '
        Me.PriceDataGridViewTextBoxColumn5.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn5.HeaderText = "金额"
        Me.PriceDataGridViewTextBoxColumn5.Name = "PriceDataGridViewTextBoxColumn5"
        Me.PriceDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'CGDD2BindingSource
        '
        Me.CGDD2BindingSource.DataMember = "CGDD2"
        Me.CGDD2BindingSource.DataSource = Me.DrabeDexDataSet8
        '
        'Chart6
        '
        ChartArea6.Name = "ChartArea1"
        Me.Chart6.ChartAreas.Add(ChartArea6)
        Me.Chart6.DataSource = Me.CGDD2BindingSource
        Me.Chart6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend6.Name = "Legend1"
        Me.Chart6.Legends.Add(Legend6)
        Me.Chart6.Location = New System.Drawing.Point(0, 0)
        Me.Chart6.Name = "Chart6"
        Series6.ChartArea = "ChartArea1"
        Series6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Series6.Legend = "Legend1"
        Series6.Name = "金额"
        Me.Chart6.Series.Add(Series6)
        Me.Chart6.Size = New System.Drawing.Size(679, 508)
        Me.Chart6.TabIndex = 8
        Me.Chart6.Text = "Chart6"
        Title6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Title6.Name = "Title1"
        Title6.Text = "货品汇总表--部门"
        Me.Chart6.Titles.Add(Title6)
        '
        'CGDDNRTableAdapter
        '
        Me.CGDDNRTableAdapter.ClearBeforeFill = True
        '
        'CGDDNR1TableAdapter
        '
        Me.CGDDNR1TableAdapter.ClearBeforeFill = True
        '
        'CGDDNR2TableAdapter
        '
        Me.CGDDNR2TableAdapter.ClearBeforeFill = True
        '
        'CGDDTableAdapter
        '
        Me.CGDDTableAdapter.ClearBeforeFill = True
        '
        'CGDD1TableAdapter
        '
        Me.CGDD1TableAdapter.ClearBeforeFill = True
        '
        'CGDD2TableAdapter
        '
        Me.CGDD2TableAdapter.ClearBeforeFill = True
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(32, 45)
        Me.ToolStripLabel4.Text = "规格"
        '
        'ToolStripComboBox5
        '
        Me.ToolStripComboBox5.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox5.Items.AddRange(New Object() {"显示全部"})
        Me.ToolStripComboBox5.Name = "ToolStripComboBox5"
        Me.ToolStripComboBox5.Size = New System.Drawing.Size(80, 48)
        Me.ToolStripComboBox5.Text = "显示全部"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(32, 45)
        Me.ToolStripLabel2.Text = "状态"
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox2.Items.AddRange(New Object() {"显示全部", "未审核", "审核"})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(75, 48)
        Me.ToolStripComboBox2.Text = "显示全部"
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
        Me.ToolStripLabel10.Size = New System.Drawing.Size(32, 45)
        Me.ToolStripLabel10.Text = "部门"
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
        Me.ToolStripButton5.Image = Global.drabeDex.My.Resources.Resources.Sherlock
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = Global.drabeDex.My.Resources.Resources.Stylewriter_21
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton1.Text = "打印"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'frmHWHZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1242, 615)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Name = "frmHWHZ"
        Me.ShowIcon = False
        Me.Text = "货品汇总表"
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.ResumeLayout(False)
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        Me.SplitContainer8.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.SplitContainer9.Panel1.ResumeLayout(False)
        Me.SplitContainer9.ResumeLayout(False)
        Me.SplitContainer10.Panel1.ResumeLayout(False)
        Me.SplitContainer10.Panel2.ResumeLayout(False)
        Me.SplitContainer10.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.SplitContainer11.Panel1.ResumeLayout(False)
        Me.SplitContainer11.ResumeLayout(False)
        Me.SplitContainer12.Panel1.ResumeLayout(False)
        Me.SplitContainer12.Panel2.ResumeLayout(False)
        Me.SplitContainer12.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel12 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel13 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel14 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel15 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel16 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel7 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox8 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel8 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox9 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents CGDDNRDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents CGDDNR1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents CGDDNR2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Chart3 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer8 As System.Windows.Forms.SplitContainer
    Friend WithEvents CGDDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Chart4 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer9 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer10 As System.Windows.Forms.SplitContainer
    Friend WithEvents CGDD1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Chart5 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer11 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer12 As System.Windows.Forms.SplitContainer
    Friend WithEvents CGDD2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Chart6 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CGDDNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrabeDexDataSet8 As drabeDex.drabeDexDataSet8
    Friend WithEvents CGDDNRTableAdapter As drabeDex.drabeDexDataSet8TableAdapters.CGDDNRTableAdapter
    Friend WithEvents CGDDNR1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CGDDNR2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CGDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CGDD1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CGDD2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CGDDNR1TableAdapter As drabeDex.drabeDexDataSet8TableAdapters.CGDDNR1TableAdapter
    Friend WithEvents CGDDNR2TableAdapter As drabeDex.drabeDexDataSet8TableAdapters.CGDDNR2TableAdapter
    Friend WithEvents CGDDTableAdapter As drabeDex.drabeDexDataSet8TableAdapters.CGDDTableAdapter
    Friend WithEvents CGDD1TableAdapter As drabeDex.drabeDexDataSet8TableAdapters.CGDD1TableAdapter
    Friend WithEvents CGDD2TableAdapter As drabeDex.drabeDexDataSet8TableAdapters.CGDD2TableAdapter
    Friend WithEvents CPLXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GuiGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox5 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel9 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox3 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel10 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel11 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
End Class
