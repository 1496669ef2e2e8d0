<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDSPC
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
        Me.DrabeDexDataSet2 = New drabeDex.drabeDexDataSet2()
        Me.HireBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HireNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSPCNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HireTableAdapter = New drabeDex.drabeDexDataSet2TableAdapters.HireTableAdapter()
        Me.HireNRTableAdapter = New drabeDex.drabeDexDataSet2TableAdapters.HireNRTableAdapter()
        Me.DSPCNRTableAdapter = New drabeDex.drabeDexDataSet2TableAdapters.DSPCNRTableAdapter()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.HireIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BHDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KHMCDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.BMDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LXDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GGDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DWDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DJDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZJDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MCTextBox = New System.Windows.Forms.TextBox()
        Me.BMTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GuiGTextBox = New System.Windows.Forms.TextBox()
        Me.JLDWTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SLTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DSPCNRIDDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GGDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DWDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DSSLDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DJDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZJDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSPCNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DrabeDexDataSet2
        '
        Me.DrabeDexDataSet2.DataSetName = "drabeDexDataSet2"
        Me.DrabeDexDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HireBindingSource
        '
        Me.HireBindingSource.DataMember = "Hire"
        Me.HireBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'HireNRBindingSource
        '
        Me.HireNRBindingSource.DataMember = "HireNR"
        Me.HireNRBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'DSPCNRBindingSource
        '
        Me.DSPCNRBindingSource.DataMember = "DSPCNR"
        Me.DSPCNRBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'HireTableAdapter
        '
        Me.HireTableAdapter.ClearBeforeFill = True
        '
        'HireNRTableAdapter
        '
        Me.HireNRTableAdapter.ClearBeforeFill = True
        '
        'DSPCNRTableAdapter
        '
        Me.DSPCNRTableAdapter.ClearBeforeFill = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.删除ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(101, 26)
        '
        '删除ToolStripMenuItem
        '
        Me.删除ToolStripMenuItem.Name = "删除ToolStripMenuItem"
        Me.删除ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.删除ToolStripMenuItem.Text = "删除"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(800, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.appico
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HireIDDataGridViewTextBoxColumn1, Me.BHDataGridViewTextBoxColumn1, Me.KHMCDataGridViewTextBoxColumn1, Me.PhoneDataGridViewTextBoxColumn1, Me.DateOnDataGridViewTextBoxColumn1, Me.StatusDataGridViewTextBoxColumn1})
        Me.DataGridView1.DataSource = Me.HireBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 58)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.[ReadOnly] = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(360, 200)
        Me.DataGridView1.TabIndex = 2
        '
        'HireIDDataGridViewTextBoxColumn1
        '
        Me.HireIDDataGridViewTextBoxColumn1.DataPropertyName = "HireID"
        Me.HireIDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.HireIDDataGridViewTextBoxColumn1.Name = "HireIDDataGridViewTextBoxColumn1"
        Me.HireIDDataGridViewTextBoxColumn1.[ReadOnly] = True
        '
        'BHDataGridViewTextBoxColumn1
        '
        Me.BHDataGridViewTextBoxColumn1.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn1.HeaderText = "合同编号"
        Me.BHDataGridViewTextBoxColumn1.Name = "BHDataGridViewTextBoxColumn1"
        Me.BHDataGridViewTextBoxColumn1.[ReadOnly] = True
        '
        'KHMCDataGridViewTextBoxColumn1
        '
        Me.KHMCDataGridViewTextBoxColumn1.DataPropertyName = "KHMC"
        Me.KHMCDataGridViewTextBoxColumn1.HeaderText = "客户名称"
        Me.KHMCDataGridViewTextBoxColumn1.Name = "KHMCDataGridViewTextBoxColumn1"
        Me.KHMCDataGridViewTextBoxColumn1.[ReadOnly] = True
        '
        'PhoneDataGridViewTextBoxColumn1
        '
        Me.PhoneDataGridViewTextBoxColumn1.DataPropertyName = "Phone"
        Me.PhoneDataGridViewTextBoxColumn1.HeaderText = "联系电话"
        Me.PhoneDataGridViewTextBoxColumn1.Name = "PhoneDataGridViewTextBoxColumn1"
        Me.PhoneDataGridViewTextBoxColumn1.[ReadOnly] = True
        '
        'DateOnDataGridViewTextBoxColumn1
        '
        Me.DateOnDataGridViewTextBoxColumn1.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn1.HeaderText = "租赁时间"
        Me.DateOnDataGridViewTextBoxColumn1.Name = "DateOnDataGridViewTextBoxColumn1"
        Me.DateOnDataGridViewTextBoxColumn1.[ReadOnly] = True
        '
        'StatusDataGridViewTextBoxColumn1
        '
        Me.StatusDataGridViewTextBoxColumn1.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn1.HeaderText = "状态"
        Me.StatusDataGridViewTextBoxColumn1.Name = "StatusDataGridViewTextBoxColumn1"
        Me.StatusDataGridViewTextBoxColumn1.[ReadOnly] = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BMDataGridViewTextBoxColumn2, Me.LXDataGridViewTextBoxColumn2, Me.MCDataGridViewTextBoxColumn2, Me.GGDataGridViewTextBoxColumn2, Me.DWDataGridViewTextBoxColumn2, Me.SLDataGridViewTextBoxColumn2, Me.DJDataGridViewTextBoxColumn2, Me.ZJDataGridViewTextBoxColumn2})
        Me.DataGridView2.DataSource = Me.HireNRBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(380, 58)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.[ReadOnly] = True
        Me.DataGridView2.RowTemplate.Height = 23
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(400, 200)
        Me.DataGridView2.TabIndex = 3
        '
        'BMDataGridViewTextBoxColumn2
        '
        Me.BMDataGridViewTextBoxColumn2.DataPropertyName = "BM"
        Me.BMDataGridViewTextBoxColumn2.HeaderText = "编码"
        Me.BMDataGridViewTextBoxColumn2.Name = "BMDataGridViewTextBoxColumn2"
        Me.BMDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'LXDataGridViewTextBoxColumn2
        '
        Me.LXDataGridViewTextBoxColumn2.DataPropertyName = "LX"
        Me.LXDataGridViewTextBoxColumn2.HeaderText = "类型"
        Me.LXDataGridViewTextBoxColumn2.Name = "LXDataGridViewTextBoxColumn2"
        Me.LXDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'MCDataGridViewTextBoxColumn2
        '
        Me.MCDataGridViewTextBoxColumn2.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn2.HeaderText = "名称"
        Me.MCDataGridViewTextBoxColumn2.Name = "MCDataGridViewTextBoxColumn2"
        Me.MCDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'GGDataGridViewTextBoxColumn2
        '
        Me.GGDataGridViewTextBoxColumn2.DataPropertyName = "GG"
        Me.GGDataGridViewTextBoxColumn2.HeaderText = "规格"
        Me.GGDataGridViewTextBoxColumn2.Name = "GGDataGridViewTextBoxColumn2"
        Me.GGDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'DWDataGridViewTextBoxColumn2
        '
        Me.DWDataGridViewTextBoxColumn2.DataPropertyName = "DW"
        Me.DWDataGridViewTextBoxColumn2.HeaderText = "计量单位"
        Me.DWDataGridViewTextBoxColumn2.Name = "DWDataGridViewTextBoxColumn2"
        Me.DWDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'SLDataGridViewTextBoxColumn2
        '
        Me.SLDataGridViewTextBoxColumn2.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn2.HeaderText = "数量"
        Me.SLDataGridViewTextBoxColumn2.Name = "SLDataGridViewTextBoxColumn2"
        Me.SLDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'DJDataGridViewTextBoxColumn2
        '
        Me.DJDataGridViewTextBoxColumn2.DataPropertyName = "DJ"
        Me.DJDataGridViewTextBoxColumn2.HeaderText = "单价"
        Me.DJDataGridViewTextBoxColumn2.Name = "DJDataGridViewTextBoxColumn2"
        Me.DJDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'ZJDataGridViewTextBoxColumn2
        '
        Me.ZJDataGridViewTextBoxColumn2.DataPropertyName = "ZJ"
        Me.ZJDataGridViewTextBoxColumn2.HeaderText = "总金额"
        Me.ZJDataGridViewTextBoxColumn2.Name = "ZJDataGridViewTextBoxColumn2"
        Me.ZJDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 272)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 12)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "合同编号"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(80, 272)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 12)
        Me.Label7.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 302)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "名称"
        '
        'MCTextBox
        '
        Me.MCTextBox.Location = New System.Drawing.Point(80, 298)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(120, 21)
        Me.MCTextBox.TabIndex = 7
        '
        'BMTextBox
        '
        Me.BMTextBox.Location = New System.Drawing.Point(210, 298)
        Me.BMTextBox.Name = "BMTextBox"
        Me.BMTextBox.[ReadOnly] = True
        Me.BMTextBox.Size = New System.Drawing.Size(80, 21)
        Me.BMTextBox.TabIndex = 8
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(300, 298)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.[ReadOnly] = True
        Me.TextBox1.Size = New System.Drawing.Size(80, 21)
        Me.TextBox1.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(390, 302)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 12)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "规格"
        '
        'GuiGTextBox
        '
        Me.GuiGTextBox.Location = New System.Drawing.Point(430, 298)
        Me.GuiGTextBox.Name = "GuiGTextBox"
        Me.GuiGTextBox.[ReadOnly] = True
        Me.GuiGTextBox.Size = New System.Drawing.Size(80, 21)
        Me.GuiGTextBox.TabIndex = 11
        '
        'JLDWTextBox
        '
        Me.JLDWTextBox.Location = New System.Drawing.Point(520, 298)
        Me.JLDWTextBox.Name = "JLDWTextBox"
        Me.JLDWTextBox.[ReadOnly] = True
        Me.JLDWTextBox.Size = New System.Drawing.Size(60, 21)
        Me.JLDWTextBox.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 332)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 12)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "租赁数量"
        '
        'SLTextBox
        '
        Me.SLTextBox.Location = New System.Drawing.Point(80, 328)
        Me.SLTextBox.Name = "SLTextBox"
        Me.SLTextBox.[ReadOnly] = True
        Me.SLTextBox.Size = New System.Drawing.Size(60, 21)
        Me.SLTextBox.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(150, 332)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 12)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "丢失数量"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(218, 328)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(60, 21)
        Me.TextBox2.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(290, 332)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 12)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "单价"
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Location = New System.Drawing.Point(322, 328)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.[ReadOnly] = True
        Me.PriceTextBox.Size = New System.Drawing.Size(60, 21)
        Me.PriceTextBox.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(392, 332)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 12)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "赔偿金额"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(460, 328)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(80, 21)
        Me.TextBox3.TabIndex = 20
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(550, 327)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "费用计算"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(631, 327)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DSPCNRIDDataGridViewTextBoxColumn3, Me.MCDataGridViewTextBoxColumn3, Me.GGDataGridViewTextBoxColumn3, Me.DWDataGridViewTextBoxColumn3, Me.SLDataGridViewTextBoxColumn3, Me.DSSLDataGridViewTextBoxColumn3, Me.DJDataGridViewTextBoxColumn3, Me.ZJDataGridViewTextBoxColumn3, Me.DateOnDataGridViewTextBoxColumn3})
        Me.DataGridView3.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView3.DataSource = Me.DSPCNRBindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(12, 358)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.[ReadOnly] = True
        Me.DataGridView3.RowTemplate.Height = 23
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(768, 180)
        Me.DataGridView3.TabIndex = 23
        '
        'DSPCNRIDDataGridViewTextBoxColumn3
        '
        Me.DSPCNRIDDataGridViewTextBoxColumn3.DataPropertyName = "DSPCNRID"
        Me.DSPCNRIDDataGridViewTextBoxColumn3.HeaderText = "ID"
        Me.DSPCNRIDDataGridViewTextBoxColumn3.Name = "DSPCNRIDDataGridViewTextBoxColumn3"
        Me.DSPCNRIDDataGridViewTextBoxColumn3.[ReadOnly] = True
        '
        'MCDataGridViewTextBoxColumn3
        '
        Me.MCDataGridViewTextBoxColumn3.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn3.HeaderText = "名称"
        Me.MCDataGridViewTextBoxColumn3.Name = "MCDataGridViewTextBoxColumn3"
        Me.MCDataGridViewTextBoxColumn3.[ReadOnly] = True
        '
        'GGDataGridViewTextBoxColumn3
        '
        Me.GGDataGridViewTextBoxColumn3.DataPropertyName = "GG"
        Me.GGDataGridViewTextBoxColumn3.HeaderText = "规格"
        Me.GGDataGridViewTextBoxColumn3.Name = "GGDataGridViewTextBoxColumn3"
        Me.GGDataGridViewTextBoxColumn3.[ReadOnly] = True
        '
        'DWDataGridViewTextBoxColumn3
        '
        Me.DWDataGridViewTextBoxColumn3.DataPropertyName = "DW"
        Me.DWDataGridViewTextBoxColumn3.HeaderText = "计量单位"
        Me.DWDataGridViewTextBoxColumn3.Name = "DWDataGridViewTextBoxColumn3"
        Me.DWDataGridViewTextBoxColumn3.[ReadOnly] = True
        '
        'SLDataGridViewTextBoxColumn3
        '
        Me.SLDataGridViewTextBoxColumn3.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn3.HeaderText = "租赁数量"
        Me.SLDataGridViewTextBoxColumn3.Name = "SLDataGridViewTextBoxColumn3"
        Me.SLDataGridViewTextBoxColumn3.[ReadOnly] = True
        '
        'DSSLDataGridViewTextBoxColumn3
        '
        Me.DSSLDataGridViewTextBoxColumn3.DataPropertyName = "DSSL"
        Me.DSSLDataGridViewTextBoxColumn3.HeaderText = "丢失数量"
        Me.DSSLDataGridViewTextBoxColumn3.Name = "DSSLDataGridViewTextBoxColumn3"
        Me.DSSLDataGridViewTextBoxColumn3.[ReadOnly] = True
        '
        'DJDataGridViewTextBoxColumn3
        '
        Me.DJDataGridViewTextBoxColumn3.DataPropertyName = "DJ"
        Me.DJDataGridViewTextBoxColumn3.HeaderText = "单价"
        Me.DJDataGridViewTextBoxColumn3.Name = "DJDataGridViewTextBoxColumn3"
        Me.DJDataGridViewTextBoxColumn3.[ReadOnly] = True
        '
        'ZJDataGridViewTextBoxColumn3
        '
        Me.ZJDataGridViewTextBoxColumn3.DataPropertyName = "ZJ"
        Me.ZJDataGridViewTextBoxColumn3.HeaderText = "赔偿金额"
        Me.ZJDataGridViewTextBoxColumn3.Name = "ZJDataGridViewTextBoxColumn3"
        Me.ZJDataGridViewTextBoxColumn3.[ReadOnly] = True
        '
        'DateOnDataGridViewTextBoxColumn3
        '
        Me.DateOnDataGridViewTextBoxColumn3.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn3.HeaderText = "日期"
        Me.DateOnDataGridViewTextBoxColumn3.Name = "DateOnDataGridViewTextBoxColumn3"
        Me.DateOnDataGridViewTextBoxColumn3.[ReadOnly] = True
        '
        'frmDSPC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 550)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PriceTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.SLTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.JLDWTextBox)
        Me.Controls.Add(Me.GuiGTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.BMTextBox)
        Me.Controls.Add(Me.MCTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmDSPC"
        Me.Text = "丢失赔偿"
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSPCNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DrabeDexDataSet2 As drabeDex.drabeDexDataSet2
    Friend WithEvents HireBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HireNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSPCNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HireTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.HireTableAdapter
    Friend WithEvents HireNRTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.HireNRTableAdapter
    Friend WithEvents DSPCNRTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.DSPCNRTableAdapter
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 删除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents HireIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BHDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KHMCDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents BMDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LXDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GGDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DWDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DJDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZJDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GuiGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JLDWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DSPCNRIDDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GGDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DWDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DSSLDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DJDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZJDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
