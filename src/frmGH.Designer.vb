<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGH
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
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim SLLabel As System.Windows.Forms.Label
        Dim GuiGLabel As System.Windows.Forms.Label
        Dim MCLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Dim JLDWLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Me.DrabeDexDataSet6 = New drabeDex.drabeDexDataSet6()
        Me.YSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.BMTextBox = New System.Windows.Forms.TextBox()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.JSDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet2 = New drabeDex.drabeDexDataSet2()
        Me.MCTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SLTextBox = New System.Windows.Forms.TextBox()
        Me.GuiGTextBox = New System.Windows.Forms.TextBox()
        Me.JLDWTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GGDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DWDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DSSL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DJDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZJDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descri = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.删除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GHNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YSTableAdapter = New drabeDex.drabeDexDataSet6TableAdapters.YSTableAdapter()
        Me.DgVprint1 = New VBprinter.DGVprint(Me.components)
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.BMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HireNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.HireIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KHMCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JBRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SFZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GDDZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JFFSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FKFSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YaJinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KHBH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HireBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.DSPCNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JSDTableAdapter = New drabeDex.drabeDexDataSet2TableAdapters.JSDTableAdapter()
        Me.DSPCNRTableAdapter = New drabeDex.drabeDexDataSet2TableAdapters.DSPCNRTableAdapter()
        Me.HireTableAdapter = New drabeDex.drabeDexDataSet2TableAdapters.HireTableAdapter()
        Me.CLBTNRTableAdapter = New drabeDex.drabeDexDataSet2TableAdapters.CLBTNRTableAdapter()
        Me.HireNRTableAdapter = New drabeDex.drabeDexDataSet2TableAdapters.HireNRTableAdapter()
        Me.CLBTNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GHNRTableAdapter = New drabeDex.drabeDexDataSet2TableAdapters.GHNRTableAdapter()
        Label5 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        BMLabel = New System.Windows.Forms.Label()
        SLLabel = New System.Windows.Forms.Label()
        GuiGLabel = New System.Windows.Forms.Label()
        MCLabel = New System.Windows.Forms.Label()
        PriceLabel = New System.Windows.Forms.Label()
        JLDWLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.JSDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GHNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DSPCNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLBTNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(26, 192)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(65, 12)
        Label5.TabIndex = 222
        Label5.Text = "更换总金额"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(38, 165)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(53, 12)
        Label4.TabIndex = 220
        Label4.Text = "更换数量"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(36, 18)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(53, 12)
        Label2.TabIndex = 215
        Label2.Text = "更换日期"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(62, 84)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(29, 12)
        Label1.TabIndex = 214
        Label1.Text = "类型"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(62, 57)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(29, 12)
        BMLabel.TabIndex = 209
        BMLabel.Text = "编码"
        '
        'SLLabel
        '
        SLLabel.AutoSize = True
        SLLabel.Location = New System.Drawing.Point(37, 138)
        SLLabel.Name = "SLLabel"
        SLLabel.Size = New System.Drawing.Size(53, 12)
        SLLabel.TabIndex = 210
        SLLabel.Text = "租赁数量"
        '
        'GuiGLabel
        '
        GuiGLabel.AutoSize = True
        GuiGLabel.Location = New System.Drawing.Point(62, 111)
        GuiGLabel.Name = "GuiGLabel"
        GuiGLabel.Size = New System.Drawing.Size(29, 12)
        GuiGLabel.TabIndex = 211
        GuiGLabel.Text = "规格"
        '
        'MCLabel
        '
        MCLabel.AutoSize = True
        MCLabel.Location = New System.Drawing.Point(269, 84)
        MCLabel.Name = "MCLabel"
        MCLabel.Size = New System.Drawing.Size(29, 12)
        MCLabel.TabIndex = 204
        MCLabel.Text = "名称"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(244, 138)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(53, 12)
        PriceLabel.TabIndex = 205
        PriceLabel.Text = "更换单价"
        '
        'JLDWLabel
        '
        JLDWLabel.AutoSize = True
        JLDWLabel.Location = New System.Drawing.Point(245, 111)
        JLDWLabel.Name = "JLDWLabel"
        JLDWLabel.Size = New System.Drawing.Size(53, 12)
        JLDWLabel.TabIndex = 206
        JLDWLabel.Text = "计量单位"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(62, 227)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(29, 12)
        Label3.TabIndex = 232
        Label3.Text = "备注"
        '
        'DrabeDexDataSet6
        '
        Me.DrabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.DrabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'YSBindingSource
        '
        Me.YSBindingSource.DataMember = "YS"
        Me.YSBindingSource.DataSource = Me.DrabeDexDataSet6
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(346, 251)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 230
        Me.Button4.Text = "打印"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'BMTextBox
        '
        Me.BMTextBox.Enabled = False
        Me.BMTextBox.Location = New System.Drawing.Point(97, 54)
        Me.BMTextBox.Name = "BMTextBox"
        Me.BMTextBox.Size = New System.Drawing.Size(113, 21)
        Me.BMTextBox.TabIndex = 197
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.TextBox7)
        Me.SplitContainer3.Panel1.Controls.Add(Label3)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Button4)
        Me.SplitContainer3.Panel1.Controls.Add(Me.BMTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.PriceTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.TextBox6)
        Me.SplitContainer3.Panel1.Controls.Add(Me.TextBox5)
        Me.SplitContainer3.Panel1.Controls.Add(Me.TextBox4)
        Me.SplitContainer3.Panel1.Controls.Add(Me.MCTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label7)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Button3)
        Me.SplitContainer3.Panel1.Controls.Add(Label5)
        Me.SplitContainer3.Panel1.Controls.Add(Me.TextBox3)
        Me.SplitContainer3.Panel1.Controls.Add(Label4)
        Me.SplitContainer3.Panel1.Controls.Add(Me.TextBox2)
        Me.SplitContainer3.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.SplitContainer3.Panel1.Controls.Add(Label2)
        Me.SplitContainer3.Panel1.Controls.Add(Label1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.TextBox1)
        Me.SplitContainer3.Panel1.Controls.Add(BMLabel)
        Me.SplitContainer3.Panel1.Controls.Add(SLLabel)
        Me.SplitContainer3.Panel1.Controls.Add(GuiGLabel)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Button2)
        Me.SplitContainer3.Panel1.Controls.Add(MCLabel)
        Me.SplitContainer3.Panel1.Controls.Add(PriceLabel)
        Me.SplitContainer3.Panel1.Controls.Add(JLDWLabel)
        Me.SplitContainer3.Panel1.Controls.Add(Me.SLTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.GuiGTextBox)
        Me.SplitContainer3.Panel1.Controls.Add(Me.JLDWTextBox)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.DataGridView3)
        Me.SplitContainer3.Size = New System.Drawing.Size(1108, 278)
        Me.SplitContainer3.SplitterDistance = 497
        Me.SplitContainer3.TabIndex = 0
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(97, 224)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(330, 21)
        Me.TextBox7.TabIndex = 231
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Location = New System.Drawing.Point(305, 135)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(123, 21)
        Me.PriceTextBox.TabIndex = 200
        Me.PriceTextBox.Text = "0"
        Me.PriceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(142, 54)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(66, 21)
        Me.TextBox6.TabIndex = 229
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YSBindingSource, "YSBH", True))
        Me.TextBox5.Location = New System.Drawing.Point(346, 135)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(31, 21)
        Me.TextBox5.TabIndex = 228
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JSDBindingSource, "HTBH", True))
        Me.TextBox4.Location = New System.Drawing.Point(325, 135)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(53, 21)
        Me.TextBox4.TabIndex = 227
        '
        'JSDBindingSource
        '
        Me.JSDBindingSource.DataMember = "JSD"
        Me.JSDBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'DrabeDexDataSet2
        '
        Me.DrabeDexDataSet2.DataSetName = "drabeDexDataSet2"
        Me.DrabeDexDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MCTextBox
        '
        Me.MCTextBox.Enabled = False
        Me.MCTextBox.Location = New System.Drawing.Point(304, 81)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(123, 21)
        Me.MCTextBox.TabIndex = 198
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(323, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 12)
        Me.Label7.TabIndex = 226
        Me.Label7.Text = "Label7"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(235, 188)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 21)
        Me.Button3.TabIndex = 225
        Me.Button3.Text = "费用计算"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(97, 189)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(113, 21)
        Me.TextBox3.TabIndex = 221
        Me.TextBox3.Text = "0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(97, 162)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(113, 21)
        Me.TextBox2.TabIndex = 219
        Me.TextBox2.Text = "0"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(97, 12)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(111, 21)
        Me.DateTimePicker1.TabIndex = 216
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(97, 81)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(113, 21)
        Me.TextBox1.TabIndex = 213
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(161, 251)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 207
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(256, 251)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 208
        Me.Button2.Text = "离开"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SLTextBox
        '
        Me.SLTextBox.Enabled = False
        Me.SLTextBox.Location = New System.Drawing.Point(97, 135)
        Me.SLTextBox.Name = "SLTextBox"
        Me.SLTextBox.Size = New System.Drawing.Size(113, 21)
        Me.SLTextBox.TabIndex = 199
        '
        'GuiGTextBox
        '
        Me.GuiGTextBox.Enabled = False
        Me.GuiGTextBox.Location = New System.Drawing.Point(97, 108)
        Me.GuiGTextBox.Name = "GuiGTextBox"
        Me.GuiGTextBox.Size = New System.Drawing.Size(113, 21)
        Me.GuiGTextBox.TabIndex = 201
        '
        'JLDWTextBox
        '
        Me.JLDWTextBox.Enabled = False
        Me.JLDWTextBox.Location = New System.Drawing.Point(304, 108)
        Me.JLDWTextBox.Name = "JLDWTextBox"
        Me.JLDWTextBox.Size = New System.Drawing.Size(123, 21)
        Me.JLDWTextBox.TabIndex = 202
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.MCDataGridViewTextBoxColumn1, Me.GGDataGridViewTextBoxColumn1, Me.DWDataGridViewTextBoxColumn1, Me.DateOnDataGridViewTextBoxColumn1, Me.SLDataGridViewTextBoxColumn1, Me.DSSL, Me.DJDataGridViewTextBoxColumn1, Me.ZJDataGridViewTextBoxColumn1, Me.Descri})
        Me.DataGridView3.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView3.DataSource = Me.GHNRBindingSource
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowTemplate.Height = 23
        Me.DataGridView3.Size = New System.Drawing.Size(607, 278)
        Me.DataGridView3.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "GHNRID"
        Me.Column1.HeaderText = "ID"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 50
        '
        'MCDataGridViewTextBoxColumn1
        '
        Me.MCDataGridViewTextBoxColumn1.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn1.HeaderText = "名称"
        Me.MCDataGridViewTextBoxColumn1.Name = "MCDataGridViewTextBoxColumn1"
        Me.MCDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'GGDataGridViewTextBoxColumn1
        '
        Me.GGDataGridViewTextBoxColumn1.DataPropertyName = "GG"
        Me.GGDataGridViewTextBoxColumn1.HeaderText = "规格"
        Me.GGDataGridViewTextBoxColumn1.Name = "GGDataGridViewTextBoxColumn1"
        Me.GGDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DWDataGridViewTextBoxColumn1
        '
        Me.DWDataGridViewTextBoxColumn1.DataPropertyName = "DW"
        Me.DWDataGridViewTextBoxColumn1.HeaderText = "计量单位"
        Me.DWDataGridViewTextBoxColumn1.Name = "DWDataGridViewTextBoxColumn1"
        Me.DWDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DateOnDataGridViewTextBoxColumn1
        '
        Me.DateOnDataGridViewTextBoxColumn1.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn1.HeaderText = "更换时间"
        Me.DateOnDataGridViewTextBoxColumn1.Name = "DateOnDataGridViewTextBoxColumn1"
        Me.DateOnDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SLDataGridViewTextBoxColumn1
        '
        Me.SLDataGridViewTextBoxColumn1.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn1.HeaderText = "租赁数量"
        Me.SLDataGridViewTextBoxColumn1.Name = "SLDataGridViewTextBoxColumn1"
        Me.SLDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DSSL
        '
        Me.DSSL.DataPropertyName = "DSSL"
        Me.DSSL.HeaderText = "更换数量"
        Me.DSSL.Name = "DSSL"
        Me.DSSL.ReadOnly = True
        '
        'DJDataGridViewTextBoxColumn1
        '
        Me.DJDataGridViewTextBoxColumn1.DataPropertyName = "DJ"
        Me.DJDataGridViewTextBoxColumn1.HeaderText = "单价"
        Me.DJDataGridViewTextBoxColumn1.Name = "DJDataGridViewTextBoxColumn1"
        Me.DJDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ZJDataGridViewTextBoxColumn1
        '
        Me.ZJDataGridViewTextBoxColumn1.DataPropertyName = "ZJ"
        Me.ZJDataGridViewTextBoxColumn1.HeaderText = "更换总金额"
        Me.ZJDataGridViewTextBoxColumn1.Name = "ZJDataGridViewTextBoxColumn1"
        Me.ZJDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Descri
        '
        Me.Descri.DataPropertyName = "Descri"
        Me.Descri.HeaderText = "备注"
        Me.Descri.Name = "Descri"
        Me.Descri.ReadOnly = True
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
        'GHNRBindingSource
        '
        Me.GHNRBindingSource.DataMember = "GHNR"
        Me.GHNRBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'YSTableAdapter
        '
        Me.YSTableAdapter.ClearBeforeFill = True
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
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.Full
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
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BMDataGridViewTextBoxColumn, Me.LXDataGridViewTextBoxColumn, Me.MCDataGridViewTextBoxColumn, Me.GGDataGridViewTextBoxColumn, Me.DWDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn, Me.DJDataGridViewTextBoxColumn, Me.ZJDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.HireNRBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowTemplate.Height = 23
        Me.DataGridView2.Size = New System.Drawing.Size(1108, 132)
        Me.DataGridView2.TabIndex = 0
        '
        'BMDataGridViewTextBoxColumn
        '
        Me.BMDataGridViewTextBoxColumn.DataPropertyName = "BM"
        Me.BMDataGridViewTextBoxColumn.HeaderText = "编码"
        Me.BMDataGridViewTextBoxColumn.Name = "BMDataGridViewTextBoxColumn"
        Me.BMDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LXDataGridViewTextBoxColumn
        '
        Me.LXDataGridViewTextBoxColumn.DataPropertyName = "LX"
        Me.LXDataGridViewTextBoxColumn.HeaderText = "类型"
        Me.LXDataGridViewTextBoxColumn.Name = "LXDataGridViewTextBoxColumn"
        Me.LXDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MCDataGridViewTextBoxColumn
        '
        Me.MCDataGridViewTextBoxColumn.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.MCDataGridViewTextBoxColumn.Name = "MCDataGridViewTextBoxColumn"
        Me.MCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GGDataGridViewTextBoxColumn
        '
        Me.GGDataGridViewTextBoxColumn.DataPropertyName = "GG"
        Me.GGDataGridViewTextBoxColumn.HeaderText = "规格"
        Me.GGDataGridViewTextBoxColumn.Name = "GGDataGridViewTextBoxColumn"
        Me.GGDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DWDataGridViewTextBoxColumn
        '
        Me.DWDataGridViewTextBoxColumn.DataPropertyName = "DW"
        Me.DWDataGridViewTextBoxColumn.HeaderText = "计量单位"
        Me.DWDataGridViewTextBoxColumn.Name = "DWDataGridViewTextBoxColumn"
        Me.DWDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SLDataGridViewTextBoxColumn
        '
        Me.SLDataGridViewTextBoxColumn.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn.HeaderText = "数量"
        Me.SLDataGridViewTextBoxColumn.Name = "SLDataGridViewTextBoxColumn"
        Me.SLDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DJDataGridViewTextBoxColumn
        '
        Me.DJDataGridViewTextBoxColumn.DataPropertyName = "DJ"
        Me.DJDataGridViewTextBoxColumn.HeaderText = "租赁价格"
        Me.DJDataGridViewTextBoxColumn.Name = "DJDataGridViewTextBoxColumn"
        Me.DJDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZJDataGridViewTextBoxColumn
        '
        Me.ZJDataGridViewTextBoxColumn.DataPropertyName = "ZJ"
        Me.ZJDataGridViewTextBoxColumn.HeaderText = "总金额"
        Me.ZJDataGridViewTextBoxColumn.Name = "ZJDataGridViewTextBoxColumn"
        Me.ZJDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HireNRBindingSource
        '
        Me.HireNRBindingSource.DataMember = "HireNR"
        Me.HireNRBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.DataGridView2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer2.Size = New System.Drawing.Size(1108, 414)
        Me.SplitContainer2.SplitterDistance = 132
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ToolStrip1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1108, 569)
        Me.SplitContainer1.SplitterDistance = 151
        Me.SplitContainer1.TabIndex = 76
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HireIDDataGridViewTextBoxColumn, Me.BHDataGridViewTextBoxColumn, Me.KHMCDataGridViewTextBoxColumn, Me.JBRDataGridViewTextBoxColumn, Me.SFZDataGridViewTextBoxColumn, Me.PhoneDataGridViewTextBoxColumn, Me.GDDZDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn, Me.DateOffDataGridViewTextBoxColumn, Me.JFFSDataGridViewTextBoxColumn, Me.FKFSDataGridViewTextBoxColumn, Me.YaJinDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn, Me.KHBH})
        Me.DataGridView1.DataSource = Me.HireBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 48)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(1108, 103)
        Me.DataGridView1.TabIndex = 75
        '
        'HireIDDataGridViewTextBoxColumn
        '
        Me.HireIDDataGridViewTextBoxColumn.DataPropertyName = "HireID"
        Me.HireIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.HireIDDataGridViewTextBoxColumn.Name = "HireIDDataGridViewTextBoxColumn"
        Me.HireIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.HireIDDataGridViewTextBoxColumn.Width = 50
        '
        'BHDataGridViewTextBoxColumn
        '
        Me.BHDataGridViewTextBoxColumn.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn.HeaderText = "合同编号"
        Me.BHDataGridViewTextBoxColumn.Name = "BHDataGridViewTextBoxColumn"
        Me.BHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KHMCDataGridViewTextBoxColumn
        '
        Me.KHMCDataGridViewTextBoxColumn.DataPropertyName = "KHMC"
        Me.KHMCDataGridViewTextBoxColumn.HeaderText = "客户名称"
        Me.KHMCDataGridViewTextBoxColumn.Name = "KHMCDataGridViewTextBoxColumn"
        Me.KHMCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JBRDataGridViewTextBoxColumn
        '
        Me.JBRDataGridViewTextBoxColumn.DataPropertyName = "JBR"
        Me.JBRDataGridViewTextBoxColumn.HeaderText = "联系人"
        Me.JBRDataGridViewTextBoxColumn.Name = "JBRDataGridViewTextBoxColumn"
        Me.JBRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SFZDataGridViewTextBoxColumn
        '
        Me.SFZDataGridViewTextBoxColumn.DataPropertyName = "SFZ"
        Me.SFZDataGridViewTextBoxColumn.HeaderText = "证件号码"
        Me.SFZDataGridViewTextBoxColumn.Name = "SFZDataGridViewTextBoxColumn"
        Me.SFZDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PhoneDataGridViewTextBoxColumn
        '
        Me.PhoneDataGridViewTextBoxColumn.DataPropertyName = "Phone"
        Me.PhoneDataGridViewTextBoxColumn.HeaderText = "联系电话"
        Me.PhoneDataGridViewTextBoxColumn.Name = "PhoneDataGridViewTextBoxColumn"
        Me.PhoneDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GDDZDataGridViewTextBoxColumn
        '
        Me.GDDZDataGridViewTextBoxColumn.DataPropertyName = "GDDZ"
        Me.GDDZDataGridViewTextBoxColumn.HeaderText = "摆放地址"
        Me.GDDZDataGridViewTextBoxColumn.Name = "GDDZDataGridViewTextBoxColumn"
        Me.GDDZDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateOnDataGridViewTextBoxColumn
        '
        Me.DateOnDataGridViewTextBoxColumn.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn.HeaderText = "租赁时间"
        Me.DateOnDataGridViewTextBoxColumn.Name = "DateOnDataGridViewTextBoxColumn"
        Me.DateOnDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DateOffDataGridViewTextBoxColumn
        '
        Me.DateOffDataGridViewTextBoxColumn.DataPropertyName = "DateOff"
        Me.DateOffDataGridViewTextBoxColumn.HeaderText = "归还时间"
        Me.DateOffDataGridViewTextBoxColumn.Name = "DateOffDataGridViewTextBoxColumn"
        Me.DateOffDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JFFSDataGridViewTextBoxColumn
        '
        Me.JFFSDataGridViewTextBoxColumn.DataPropertyName = "JFFS"
        Me.JFFSDataGridViewTextBoxColumn.HeaderText = "计费方式"
        Me.JFFSDataGridViewTextBoxColumn.Name = "JFFSDataGridViewTextBoxColumn"
        Me.JFFSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FKFSDataGridViewTextBoxColumn
        '
        Me.FKFSDataGridViewTextBoxColumn.DataPropertyName = "FKFS"
        Me.FKFSDataGridViewTextBoxColumn.HeaderText = "付款方式"
        Me.FKFSDataGridViewTextBoxColumn.Name = "FKFSDataGridViewTextBoxColumn"
        Me.FKFSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'YaJinDataGridViewTextBoxColumn
        '
        Me.YaJinDataGridViewTextBoxColumn.DataPropertyName = "YaJin"
        Me.YaJinDataGridViewTextBoxColumn.HeaderText = "押金"
        Me.YaJinDataGridViewTextBoxColumn.Name = "YaJinDataGridViewTextBoxColumn"
        Me.YaJinDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "日租金"
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        Me.PriceDataGridViewTextBoxColumn.ReadOnly = True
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
        'KHBH
        '
        Me.KHBH.DataPropertyName = "KHBH"
        Me.KHBH.HeaderText = "客户编号"
        Me.KHBH.Name = "KHBH"
        Me.KHBH.ReadOnly = True
        '
        'HireBindingSource
        '
        Me.HireBindingSource.DataMember = "Hire"
        Me.HireBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1108, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 74
        Me.ToolStrip1.Text = "ToolStrip1"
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
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "合同单编号", "客户名称"})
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
        'DSPCNRBindingSource
        '
        Me.DSPCNRBindingSource.DataMember = "DSPCNR"
        Me.DSPCNRBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'JSDTableAdapter
        '
        Me.JSDTableAdapter.ClearBeforeFill = True
        '
        'DSPCNRTableAdapter
        '
        Me.DSPCNRTableAdapter.ClearBeforeFill = True
        '
        'HireTableAdapter
        '
        Me.HireTableAdapter.ClearBeforeFill = True
        '
        'CLBTNRTableAdapter
        '
        Me.CLBTNRTableAdapter.ClearBeforeFill = True
        '
        'HireNRTableAdapter
        '
        Me.HireNRTableAdapter.ClearBeforeFill = True
        '
        'CLBTNRBindingSource
        '
        Me.CLBTNRBindingSource.DataMember = "CLBTNR"
        Me.CLBTNRBindingSource.DataSource = Me.DrabeDexDataSet2
        '
        'GHNRTableAdapter
        '
        Me.GHNRTableAdapter.ClearBeforeFill = True
        '
        'frmGH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1108, 569)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "frmGH"
        Me.Text = "设备更换"
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.JSDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GHNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DSPCNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLBTNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents JSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrabeDexDataSet2 As drabeDex.drabeDexDataSet2
    Friend WithEvents DrabeDexDataSet6 As drabeDex.drabeDexDataSet6
    Friend WithEvents YSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents BMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents MCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GuiGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JLDWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 删除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DSPCNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YSTableAdapter As drabeDex.drabeDexDataSet6TableAdapters.YSTableAdapter
    Friend WithEvents DgVprint1 As VBprinter.DGVprint
    Friend WithEvents JSDTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.JSDTableAdapter
    Friend WithEvents DSPCNRTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.DSPCNRTableAdapter
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents HireNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents HireBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HireTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.HireTableAdapter
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents CLBTNRTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.CLBTNRTableAdapter
    Friend WithEvents HireNRTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.HireNRTableAdapter
    Friend WithEvents CLBTNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents GHNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GHNRTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.GHNRTableAdapter
    Friend WithEvents HireIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KHMCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JBRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SFZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GDDZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOffDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JFFSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FKFSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YaJinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KHBH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GGDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DWDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DSSL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DJDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZJDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descri As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
