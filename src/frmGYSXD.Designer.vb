<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGYSXD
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
        Dim GYSLabel1 As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim SQDBHLabel As System.Windows.Forms.Label
        Dim XJDBHLabel As System.Windows.Forms.Label
        Dim GYSLabel As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim MCLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Dim DateOnLabel As System.Windows.Forms.Label
        Dim ShuLLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim GuiGLabel As System.Windows.Forms.Label
        Dim JLDWLabel As System.Windows.Forms.Label
        Dim EmployeeLabel As System.Windows.Forms.Label
        Dim SHRLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim GYSXZIDLabel As System.Windows.Forms.Label
        Dim BHLabel1 As System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GYSXZDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GYSXZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet3 = New drabeDex.drabeDexDataSet3()
        Me.GYSXZIDTextBox = New System.Windows.Forms.TextBox()
        Me.SQDBHTextBox = New System.Windows.Forms.TextBox()
        Me.BHTextBox = New System.Windows.Forms.TextBox()
        Me.XJDBHTextBox = New System.Windows.Forms.TextBox()
        Me.BMTextBox = New System.Windows.Forms.TextBox()
        Me.GYSTextBox = New System.Windows.Forms.TextBox()
        Me.MCTextBox = New System.Windows.Forms.TextBox()
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.ShuLTextBox = New System.Windows.Forms.TextBox()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.GuiGTextBox = New System.Windows.Forms.TextBox()
        Me.JLDWTextBox = New System.Windows.Forms.TextBox()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeeComboBox = New System.Windows.Forms.ComboBox()
        Me.SHRComboBox = New System.Windows.Forms.ComboBox()
        Me.GYSComboBox = New System.Windows.Forms.ComboBox()
        Me.BHTextBox1 = New System.Windows.Forms.TextBox()
        Me.CGDDNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GYSXZ1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GYSXZTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.GYSXZTableAdapter()
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager()
        Me.CGDDNRTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.CGDDNRTableAdapter()
        Me.GYSXZ1TableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.GYSXZ1TableAdapter()
        GYSLabel1 = New System.Windows.Forms.Label()
        BHLabel = New System.Windows.Forms.Label()
        SQDBHLabel = New System.Windows.Forms.Label()
        XJDBHLabel = New System.Windows.Forms.Label()
        GYSLabel = New System.Windows.Forms.Label()
        BMLabel = New System.Windows.Forms.Label()
        MCLabel = New System.Windows.Forms.Label()
        PriceLabel = New System.Windows.Forms.Label()
        DateOnLabel = New System.Windows.Forms.Label()
        ShuLLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        GuiGLabel = New System.Windows.Forms.Label()
        JLDWLabel = New System.Windows.Forms.Label()
        EmployeeLabel = New System.Windows.Forms.Label()
        SHRLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        GYSXZIDLabel = New System.Windows.Forms.Label()
        BHLabel1 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GYSLabel1
        '
        GYSLabel1.AutoSize = True
        GYSLabel1.Location = New System.Drawing.Point(12, 61)
        GYSLabel1.Name = "GYSLabel1"
        GYSLabel1.Size = New System.Drawing.Size(41, 12)
        GYSLabel1.TabIndex = 96
        GYSLabel1.Text = "供应商"
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(18, 338)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(29, 12)
        BHLabel.TabIndex = 76
        BHLabel.Text = "编号"
        '
        'SQDBHLabel
        '
        SQDBHLabel.AutoSize = True
        SQDBHLabel.Location = New System.Drawing.Point(368, 338)
        SQDBHLabel.Name = "SQDBHLabel"
        SQDBHLabel.Size = New System.Drawing.Size(65, 12)
        SQDBHLabel.TabIndex = 78
        SQDBHLabel.Text = "申请单编号"
        '
        'XJDBHLabel
        '
        XJDBHLabel.AutoSize = True
        XJDBHLabel.Location = New System.Drawing.Point(18, 365)
        XJDBHLabel.Name = "XJDBHLabel"
        XJDBHLabel.Size = New System.Drawing.Size(65, 12)
        XJDBHLabel.TabIndex = 80
        XJDBHLabel.Text = "询价单编号"
        '
        'GYSLabel
        '
        GYSLabel.AutoSize = True
        GYSLabel.Location = New System.Drawing.Point(368, 365)
        GYSLabel.Name = "GYSLabel"
        GYSLabel.Size = New System.Drawing.Size(41, 12)
        GYSLabel.TabIndex = 82
        GYSLabel.Text = "供应商"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(18, 392)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(53, 12)
        BMLabel.TabIndex = 84
        BMLabel.Text = "物品编码"
        '
        'MCLabel
        '
        MCLabel.AutoSize = True
        MCLabel.Location = New System.Drawing.Point(368, 392)
        MCLabel.Name = "MCLabel"
        MCLabel.Size = New System.Drawing.Size(53, 12)
        MCLabel.TabIndex = 86
        MCLabel.Text = "物品名称"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(18, 446)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(29, 12)
        PriceLabel.TabIndex = 88
        PriceLabel.Text = "单价"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(18, 420)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(53, 12)
        DateOnLabel.TabIndex = 90
        DateOnLabel.Text = "选定时间"
        '
        'ShuLLabel
        '
        ShuLLabel.AutoSize = True
        ShuLLabel.Location = New System.Drawing.Point(368, 446)
        ShuLLabel.Name = "ShuLLabel"
        ShuLLabel.Size = New System.Drawing.Size(29, 12)
        ShuLLabel.TabIndex = 92
        ShuLLabel.Text = "数量"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(368, 420)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(29, 12)
        StatusLabel.TabIndex = 94
        StatusLabel.Text = "状态"
        '
        'GuiGLabel
        '
        GuiGLabel.AutoSize = True
        GuiGLabel.Location = New System.Drawing.Point(18, 476)
        GuiGLabel.Name = "GuiGLabel"
        GuiGLabel.Size = New System.Drawing.Size(29, 12)
        GuiGLabel.TabIndex = 107
        GuiGLabel.Text = "规格"
        '
        'JLDWLabel
        '
        JLDWLabel.AutoSize = True
        JLDWLabel.Location = New System.Drawing.Point(368, 476)
        JLDWLabel.Name = "JLDWLabel"
        JLDWLabel.Size = New System.Drawing.Size(53, 12)
        JLDWLabel.TabIndex = 105
        JLDWLabel.Text = "计量单位"
        '
        'EmployeeLabel
        '
        EmployeeLabel.AutoSize = True
        EmployeeLabel.Location = New System.Drawing.Point(18, 499)
        EmployeeLabel.Name = "EmployeeLabel"
        EmployeeLabel.Size = New System.Drawing.Size(41, 12)
        EmployeeLabel.TabIndex = 98
        EmployeeLabel.Text = "经办人"
        '
        'SHRLabel
        '
        SHRLabel.AutoSize = True
        SHRLabel.Location = New System.Drawing.Point(368, 499)
        SHRLabel.Name = "SHRLabel"
        SHRLabel.Size = New System.Drawing.Size(41, 12)
        SHRLabel.TabIndex = 100
        SHRLabel.Text = "审核人"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(18, 525)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 102
        DescriLabel.Text = "备注"
        '
        'GYSXZIDLabel
        '
        GYSXZIDLabel.AutoSize = True
        GYSXZIDLabel.Location = New System.Drawing.Point(439, 300)
        GYSXZIDLabel.Name = "GYSXZIDLabel"
        GYSXZIDLabel.Size = New System.Drawing.Size(53, 12)
        GYSXZIDLabel.TabIndex = 110
        GYSXZIDLabel.Text = "GYSXZID:"
        GYSXZIDLabel.Visible = False
        '
        'BHLabel1
        '
        BHLabel1.AutoSize = True
        BHLabel1.Location = New System.Drawing.Point(519, 55)
        BHLabel1.Name = "BHLabel1"
        BHLabel1.Size = New System.Drawing.Size(23, 12)
        BHLabel1.TabIndex = 127
        BHLabel1.Text = "BH:"
        BHLabel1.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(673, 43)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 31
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(53, 40)
        Me.ToolStripLabel1.Text = "查询条件"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "供应商", "物品编码", "物品名称"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(101, 43)
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.DropDownWidth = 55
        Me.ToolStripComboBox2.Items.AddRange(New Object() {">", ">=", "=", "<", "<="})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(75, 43)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(60, 43)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.Sherlock
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(33, 40)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.appico
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(33, 40)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(558, 549)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 106
        Me.Button3.Text = "离开"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(464, 549)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 104
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GYSXZDataGridView
        '
        Me.GYSXZDataGridView.AllowUserToAddRows = False
        Me.GYSXZDataGridView.AutoGenerateColumns = False
        Me.GYSXZDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GYSXZDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn2})
        Me.GYSXZDataGridView.DataSource = Me.GYSXZBindingSource
        Me.GYSXZDataGridView.Location = New System.Drawing.Point(12, 84)
        Me.GYSXZDataGridView.Name = "GYSXZDataGridView"
        Me.GYSXZDataGridView.ReadOnly = True
        Me.GYSXZDataGridView.RowTemplate.Height = 23
        Me.GYSXZDataGridView.Size = New System.Drawing.Size(653, 207)
        Me.GYSXZDataGridView.TabIndex = 110
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "BM"
        Me.DataGridViewTextBoxColumn6.HeaderText = "物品编码"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MC"
        Me.DataGridViewTextBoxColumn7.HeaderText = "物品名称"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn8.HeaderText = "单价"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ShuL"
        Me.DataGridViewTextBoxColumn10.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "GuiG"
        Me.DataGridViewTextBoxColumn15.HeaderText = "规格"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "JLDW"
        Me.DataGridViewTextBoxColumn16.HeaderText = "计量单位"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'GYSXZBindingSource
        '
        Me.GYSXZBindingSource.DataMember = "GYSXZ"
        Me.GYSXZBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'DrabeDexDataSet3
        '
        Me.DrabeDexDataSet3.DataSetName = "drabeDexDataSet3"
        Me.DrabeDexDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GYSXZIDTextBox
        '
        Me.GYSXZIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "GYSXZID", True))
        Me.GYSXZIDTextBox.Location = New System.Drawing.Point(512, 331)
        Me.GYSXZIDTextBox.Name = "GYSXZIDTextBox"
        Me.GYSXZIDTextBox.Size = New System.Drawing.Size(44, 21)
        Me.GYSXZIDTextBox.TabIndex = 111
        '
        'SQDBHTextBox
        '
        Me.SQDBHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "SQDBH", True))
        Me.SQDBHTextBox.Location = New System.Drawing.Point(433, 331)
        Me.SQDBHTextBox.Name = "SQDBHTextBox"
        Me.SQDBHTextBox.Size = New System.Drawing.Size(232, 21)
        Me.SQDBHTextBox.TabIndex = 112
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "BH", True))
        Me.BHTextBox.Enabled = False
        Me.BHTextBox.Location = New System.Drawing.Point(83, 331)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(249, 21)
        Me.BHTextBox.TabIndex = 113
        '
        'XJDBHTextBox
        '
        Me.XJDBHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "XJDBH", True))
        Me.XJDBHTextBox.Enabled = False
        Me.XJDBHTextBox.Location = New System.Drawing.Point(83, 358)
        Me.XJDBHTextBox.Name = "XJDBHTextBox"
        Me.XJDBHTextBox.Size = New System.Drawing.Size(249, 21)
        Me.XJDBHTextBox.TabIndex = 114
        '
        'BMTextBox
        '
        Me.BMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "BM", True))
        Me.BMTextBox.Enabled = False
        Me.BMTextBox.Location = New System.Drawing.Point(83, 387)
        Me.BMTextBox.Name = "BMTextBox"
        Me.BMTextBox.Size = New System.Drawing.Size(249, 21)
        Me.BMTextBox.TabIndex = 115
        '
        'GYSTextBox
        '
        Me.GYSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "GYS", True))
        Me.GYSTextBox.Location = New System.Drawing.Point(433, 362)
        Me.GYSTextBox.Name = "GYSTextBox"
        Me.GYSTextBox.Size = New System.Drawing.Size(232, 21)
        Me.GYSTextBox.TabIndex = 116
        '
        'MCTextBox
        '
        Me.MCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "MC", True))
        Me.MCTextBox.Enabled = False
        Me.MCTextBox.Location = New System.Drawing.Point(433, 389)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(232, 21)
        Me.MCTextBox.TabIndex = 117
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GYSXZBindingSource, "DateOn", True))
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(83, 414)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(249, 21)
        Me.DateOnDateTimePicker.TabIndex = 118
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "Status", True))
        Me.StatusTextBox.Location = New System.Drawing.Point(433, 416)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(232, 21)
        Me.StatusTextBox.TabIndex = 119
        '
        'ShuLTextBox
        '
        Me.ShuLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "ShuL", True))
        Me.ShuLTextBox.Enabled = False
        Me.ShuLTextBox.Location = New System.Drawing.Point(433, 443)
        Me.ShuLTextBox.Name = "ShuLTextBox"
        Me.ShuLTextBox.Size = New System.Drawing.Size(232, 21)
        Me.ShuLTextBox.TabIndex = 120
        '
        'PriceTextBox
        '
        Me.PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "Price", True))
        Me.PriceTextBox.Enabled = False
        Me.PriceTextBox.Location = New System.Drawing.Point(83, 441)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(249, 21)
        Me.PriceTextBox.TabIndex = 121
        '
        'GuiGTextBox
        '
        Me.GuiGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "GuiG", True))
        Me.GuiGTextBox.Enabled = False
        Me.GuiGTextBox.Location = New System.Drawing.Point(83, 467)
        Me.GuiGTextBox.Name = "GuiGTextBox"
        Me.GuiGTextBox.Size = New System.Drawing.Size(249, 21)
        Me.GuiGTextBox.TabIndex = 122
        '
        'JLDWTextBox
        '
        Me.JLDWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "JLDW", True))
        Me.JLDWTextBox.Enabled = False
        Me.JLDWTextBox.Location = New System.Drawing.Point(433, 470)
        Me.JLDWTextBox.Name = "JLDWTextBox"
        Me.JLDWTextBox.Size = New System.Drawing.Size(232, 21)
        Me.JLDWTextBox.TabIndex = 123
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "Descri", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(83, 525)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(582, 21)
        Me.DescriTextBox.TabIndex = 124
        '
        'EmployeeComboBox
        '
        Me.EmployeeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "Employee", True))
        Me.EmployeeComboBox.FormattingEnabled = True
        Me.EmployeeComboBox.Location = New System.Drawing.Point(83, 494)
        Me.EmployeeComboBox.Name = "EmployeeComboBox"
        Me.EmployeeComboBox.Size = New System.Drawing.Size(249, 20)
        Me.EmployeeComboBox.TabIndex = 125
        '
        'SHRComboBox
        '
        Me.SHRComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GYSXZBindingSource, "SHR", True))
        Me.SHRComboBox.FormattingEnabled = True
        Me.SHRComboBox.Location = New System.Drawing.Point(433, 497)
        Me.SHRComboBox.Name = "SHRComboBox"
        Me.SHRComboBox.Size = New System.Drawing.Size(232, 20)
        Me.SHRComboBox.TabIndex = 126
        '
        'GYSComboBox
        '
        Me.GYSComboBox.FormattingEnabled = True
        Me.GYSComboBox.Location = New System.Drawing.Point(68, 55)
        Me.GYSComboBox.Name = "GYSComboBox"
        Me.GYSComboBox.Size = New System.Drawing.Size(239, 20)
        Me.GYSComboBox.TabIndex = 127
        '
        'BHTextBox1
        '
        Me.BHTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CGDDNRBindingSource, "BH", True))
        Me.BHTextBox1.Location = New System.Drawing.Point(456, 331)
        Me.BHTextBox1.Name = "BHTextBox1"
        Me.BHTextBox1.Size = New System.Drawing.Size(100, 21)
        Me.BHTextBox1.TabIndex = 128
        '
        'CGDDNRBindingSource
        '
        Me.CGDDNRBindingSource.DataMember = "CGDDNR"
        Me.CGDDNRBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'GYSXZ1BindingSource
        '
        Me.GYSXZ1BindingSource.DataMember = "GYSXZ1"
        Me.GYSXZ1BindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'GYSXZTableAdapter
        '
        Me.GYSXZTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CGDDNRTableAdapter = Me.CGDDNRTableAdapter
        Me.TableAdapterManager.CGDDTableAdapter = Nothing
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
        Me.TableAdapterManager.YFDTableAdapter = Nothing
        '
        'CGDDNRTableAdapter
        '
        Me.CGDDNRTableAdapter.ClearBeforeFill = True
        '
        'GYSXZ1TableAdapter
        '
        Me.GYSXZ1TableAdapter.ClearBeforeFill = True
        '
        'frmGYSXD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(673, 593)
        Me.Controls.Add(BHLabel1)
        Me.Controls.Add(Me.GYSComboBox)
        Me.Controls.Add(Me.SHRComboBox)
        Me.Controls.Add(Me.EmployeeComboBox)
        Me.Controls.Add(Me.DescriTextBox)
        Me.Controls.Add(Me.JLDWTextBox)
        Me.Controls.Add(Me.GuiGTextBox)
        Me.Controls.Add(Me.PriceTextBox)
        Me.Controls.Add(Me.ShuLTextBox)
        Me.Controls.Add(Me.StatusTextBox)
        Me.Controls.Add(Me.DateOnDateTimePicker)
        Me.Controls.Add(Me.MCTextBox)
        Me.Controls.Add(Me.GYSTextBox)
        Me.Controls.Add(Me.BMTextBox)
        Me.Controls.Add(Me.XJDBHTextBox)
        Me.Controls.Add(Me.BHTextBox)
        Me.Controls.Add(Me.SQDBHTextBox)
        Me.Controls.Add(GYSXZIDLabel)
        Me.Controls.Add(Me.GYSXZIDTextBox)
        Me.Controls.Add(Me.GYSXZDataGridView)
        Me.Controls.Add(GuiGLabel)
        Me.Controls.Add(JLDWLabel)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(EmployeeLabel)
        Me.Controls.Add(SHRLabel)
        Me.Controls.Add(DescriLabel)
        Me.Controls.Add(GYSLabel1)
        Me.Controls.Add(BHLabel)
        Me.Controls.Add(SQDBHLabel)
        Me.Controls.Add(XJDBHLabel)
        Me.Controls.Add(GYSLabel)
        Me.Controls.Add(BMLabel)
        Me.Controls.Add(MCLabel)
        Me.Controls.Add(PriceLabel)
        Me.Controls.Add(DateOnLabel)
        Me.Controls.Add(ShuLLabel)
        Me.Controls.Add(StatusLabel)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.BHTextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGYSXD"
        Me.ShowIcon = False
        Me.Text = "供应商及订单内容选择"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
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
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DrabeDexDataSet3 As drabeDex.drabeDexDataSet3
    Friend WithEvents GYSXZBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GYSXZTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.GYSXZTableAdapter
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager
    Friend WithEvents GYSXZDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GYSXZIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SQDBHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents XJDBHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GYSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShuLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GuiGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JLDWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SHRComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GYSXZ1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GYSXZ1TableAdapter As drabeDex.drabeDexDataSet3TableAdapters.GYSXZ1TableAdapter
    Friend WithEvents CGDDNRTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.CGDDNRTableAdapter
    Friend WithEvents GYSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CGDDNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BHTextBox1 As System.Windows.Forms.TextBox

End Class
