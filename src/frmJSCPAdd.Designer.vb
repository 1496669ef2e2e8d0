<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJSCPAdd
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
        Dim YSIDLabel As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim CPLXLabel As System.Windows.Forms.Label
        Dim CPMCLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim CKDIDLabel As System.Windows.Forms.Label
        Dim CKDNRIDLabel As System.Windows.Forms.Label
        Dim CKLabel As System.Windows.Forms.Label
        Dim GuiGLabel As System.Windows.Forms.Label
        Dim JLDWLabel As System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.DataTable1DataGridView = New System.Windows.Forms.DataGridView
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.DrabeDexDataSet6 = New drabeDex.drabeDexDataSet6
        Me.YSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YSTableAdapter = New drabeDex.drabeDexDataSet6TableAdapters.YSTableAdapter
        Me.TableAdapterManager1 = New drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager
        Me.YSIDTextBox = New System.Windows.Forms.TextBox
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet5 = New drabeDex.drabeDexDataSet5
        Me.DataTable1TableAdapter = New drabeDex.drabeDexDataSet5TableAdapters.DataTable1TableAdapter
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet5TableAdapters.TableAdapterManager
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Price = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BHTextBox = New System.Windows.Forms.TextBox
        Me.CPLXTextBox = New System.Windows.Forms.TextBox
        Me.CPMCTextBox = New System.Windows.Forms.TextBox
        Me.PriceTextBox = New System.Windows.Forms.TextBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.DrabeDexDataSet4 = New drabeDex.drabeDexDataSet4
        Me.CKDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CKDTableAdapter = New drabeDex.drabeDexDataSet4TableAdapters.CKDTableAdapter
        Me.TableAdapterManager2 = New drabeDex.drabeDexDataSet4TableAdapters.TableAdapterManager
        Me.CKDIDTextBox = New System.Windows.Forms.TextBox
        Me.CKDNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CKDNRTableAdapter = New drabeDex.drabeDexDataSet4TableAdapters.CKDNRTableAdapter
        Me.CKDNRIDTextBox = New System.Windows.Forms.TextBox
        Me.CKTextBox = New System.Windows.Forms.TextBox
        Me.GuiGTextBox = New System.Windows.Forms.TextBox
        Me.JLDWTextBox = New System.Windows.Forms.TextBox
        YSIDLabel = New System.Windows.Forms.Label
        BHLabel = New System.Windows.Forms.Label
        CPLXLabel = New System.Windows.Forms.Label
        CPMCLabel = New System.Windows.Forms.Label
        PriceLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CKDIDLabel = New System.Windows.Forms.Label
        CKDNRIDLabel = New System.Windows.Forms.Label
        CKLabel = New System.Windows.Forms.Label
        GuiGLabel = New System.Windows.Forms.Label
        JLDWLabel = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DataTable1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CKDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CKDNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(702, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 10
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
        'DataTable1DataGridView
        '
        Me.DataTable1DataGridView.AllowUserToAddRows = False
        Me.DataTable1DataGridView.AutoGenerateColumns = False
        Me.DataTable1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.Price, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn8})
        Me.DataTable1DataGridView.DataSource = Me.DataTable1BindingSource
        Me.DataTable1DataGridView.Location = New System.Drawing.Point(12, 51)
        Me.DataTable1DataGridView.Name = "DataTable1DataGridView"
        Me.DataTable1DataGridView.ReadOnly = True
        Me.DataTable1DataGridView.RowTemplate.Height = 23
        Me.DataTable1DataGridView.Size = New System.Drawing.Size(670, 288)
        Me.DataTable1DataGridView.TabIndex = 11
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(581, 427)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 27)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "离开"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(492, 427)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 27)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "选择"
        Me.Button1.UseVisualStyleBackColor = True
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
        'YSTableAdapter
        '
        Me.YSTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.CusTableAdapter = Nothing
        Me.TableAdapterManager1.CZJLTableAdapter = Nothing
        Me.TableAdapterManager1.JFTableAdapter = Nothing
        Me.TableAdapterManager1.LXJLTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.YSTableAdapter = Me.YSTableAdapter
        '
        'YSIDLabel
        '
        YSIDLabel.AutoSize = True
        YSIDLabel.Location = New System.Drawing.Point(109, 477)
        YSIDLabel.Name = "YSIDLabel"
        YSIDLabel.Size = New System.Drawing.Size(35, 12)
        YSIDLabel.TabIndex = 14
        YSIDLabel.Text = "YSID:"
        '
        'YSIDTextBox
        '
        Me.YSIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.YSBindingSource, "YSID", True))
        Me.YSIDTextBox.Location = New System.Drawing.Point(150, 474)
        Me.YSIDTextBox.Name = "YSIDTextBox"
        Me.YSIDTextBox.Size = New System.Drawing.Size(100, 21)
        Me.YSIDTextBox.TabIndex = 15
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.DrabeDexDataSet5
        '
        'DrabeDexDataSet5
        '
        Me.DrabeDexDataSet5.DataSetName = "drabeDexDataSet5"
        Me.DrabeDexDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.FYDTableAdapter = Nothing
        Me.TableAdapterManager.PDDNRTableAdapter = Nothing
        Me.TableAdapterManager.PDDTableAdapter = Nothing
        Me.TableAdapterManager.SRDTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSet5TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.ZJZZTableAdapter = Nothing
        Me.TableAdapterManager.ZKDNRTableAdapter = Nothing
        Me.TableAdapterManager.ZKDTableAdapter = Nothing
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn1.HeaderText = "物品编码"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CPLX"
        Me.DataGridViewTextBoxColumn2.HeaderText = "物品类型"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CPMC"
        Me.DataGridViewTextBoxColumn3.HeaderText = "物品名称"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "GuiG"
        Me.DataGridViewTextBoxColumn4.HeaderText = "规格"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "TXM"
        Me.DataGridViewTextBoxColumn5.HeaderText = "条形码"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 70
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "PP"
        Me.DataGridViewTextBoxColumn6.HeaderText = "品牌"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 60
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "JLDW"
        Me.DataGridViewTextBoxColumn7.HeaderText = "计量单位"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'Price
        '
        Me.Price.DataPropertyName = "Price"
        Me.Price.HeaderText = "单价"
        Me.Price.Name = "Price"
        Me.Price.ReadOnly = True
        Me.Price.Width = 60
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Expr1"
        Me.DataGridViewTextBoxColumn9.HeaderText = "库存数量"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CK"
        Me.DataGridViewTextBoxColumn8.HeaderText = "仓库"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 60
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(15, 348)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(53, 12)
        BHLabel.TabIndex = 15
        BHLabel.Text = "物品编码"
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "BH", True))
        Me.BHTextBox.Enabled = False
        Me.BHTextBox.Location = New System.Drawing.Point(70, 345)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(100, 21)
        Me.BHTextBox.TabIndex = 16
        '
        'CPLXLabel
        '
        CPLXLabel.AutoSize = True
        CPLXLabel.Location = New System.Drawing.Point(176, 348)
        CPLXLabel.Name = "CPLXLabel"
        CPLXLabel.Size = New System.Drawing.Size(53, 12)
        CPLXLabel.TabIndex = 16
        CPLXLabel.Text = "物品类型"
        '
        'CPLXTextBox
        '
        Me.CPLXTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "CPLX", True))
        Me.CPLXTextBox.Enabled = False
        Me.CPLXTextBox.Location = New System.Drawing.Point(235, 345)
        Me.CPLXTextBox.Name = "CPLXTextBox"
        Me.CPLXTextBox.Size = New System.Drawing.Size(100, 21)
        Me.CPLXTextBox.TabIndex = 17
        '
        'CPMCLabel
        '
        CPMCLabel.AutoSize = True
        CPMCLabel.Location = New System.Drawing.Point(347, 348)
        CPMCLabel.Name = "CPMCLabel"
        CPMCLabel.Size = New System.Drawing.Size(53, 12)
        CPMCLabel.TabIndex = 17
        CPMCLabel.Text = "物品名称"
        '
        'CPMCTextBox
        '
        Me.CPMCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "CPMC", True))
        Me.CPMCTextBox.Enabled = False
        Me.CPMCTextBox.Location = New System.Drawing.Point(406, 345)
        Me.CPMCTextBox.Name = "CPMCTextBox"
        Me.CPMCTextBox.Size = New System.Drawing.Size(100, 21)
        Me.CPMCTextBox.TabIndex = 18
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(35, 405)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(29, 12)
        PriceLabel.TabIndex = 18
        PriceLabel.Text = "单价"
        '
        'PriceTextBox
        '
        Me.PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "Price", True))
        Me.PriceTextBox.Enabled = False
        Me.PriceTextBox.Location = New System.Drawing.Point(70, 399)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(100, 21)
        Me.PriceTextBox.TabIndex = 19
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(176, 402)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(29, 12)
        Label1.TabIndex = 20
        Label1.Text = "数量"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(347, 405)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(41, 12)
        Label2.TabIndex = 22
        Label2.Text = "折扣率"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(236, 401)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(98, 21)
        Me.NumericUpDown1.TabIndex = 23
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(406, 401)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(99, 21)
        Me.NumericUpDown2.TabIndex = 24
        Me.NumericUpDown2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(265, 471)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(141, 21)
        Me.TextBox1.TabIndex = 25
        '
        'DrabeDexDataSet4
        '
        Me.DrabeDexDataSet4.DataSetName = "drabeDexDataSet4"
        Me.DrabeDexDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CKDBindingSource
        '
        Me.CKDBindingSource.DataMember = "CKD"
        Me.CKDBindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'CKDTableAdapter
        '
        Me.CKDTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.CGTHTableAdapter = Nothing
        Me.TableAdapterManager2.CKDNRTableAdapter = Me.CKDNRTableAdapter
        Me.TableAdapterManager2.CKDTableAdapter = Me.CKDTableAdapter
        Me.TableAdapterManager2.FKDNRTableAdapter = Nothing
        Me.TableAdapterManager2.FKDTableAdapter = Nothing
        Me.TableAdapterManager2.THNRTableAdapter = Nothing
        Me.TableAdapterManager2.TKDTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = drabeDex.drabeDexDataSet4TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager2.YUFDTableAdapter = Nothing
        Me.TableAdapterManager2.ZHMXTableAdapter = Nothing
        Me.TableAdapterManager2.ZHXXTableAdapter = Nothing
        Me.TableAdapterManager2.ZJRZTableAdapter = Nothing
        '
        'CKDIDLabel
        '
        CKDIDLabel.AutoSize = True
        CKDIDLabel.Location = New System.Drawing.Point(11, 450)
        CKDIDLabel.Name = "CKDIDLabel"
        CKDIDLabel.Size = New System.Drawing.Size(41, 12)
        CKDIDLabel.TabIndex = 25
        CKDIDLabel.Text = "CKDID:"
        '
        'CKDIDTextBox
        '
        Me.CKDIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CKDBindingSource, "CKDID", True))
        Me.CKDIDTextBox.Location = New System.Drawing.Point(58, 447)
        Me.CKDIDTextBox.Name = "CKDIDTextBox"
        Me.CKDIDTextBox.Size = New System.Drawing.Size(100, 21)
        Me.CKDIDTextBox.TabIndex = 26
        '
        'CKDNRBindingSource
        '
        Me.CKDNRBindingSource.DataMember = "CKDNR"
        Me.CKDNRBindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'CKDNRTableAdapter
        '
        Me.CKDNRTableAdapter.ClearBeforeFill = True
        '
        'CKDNRIDLabel
        '
        CKDNRIDLabel.AutoSize = True
        CKDNRIDLabel.Location = New System.Drawing.Point(177, 450)
        CKDNRIDLabel.Name = "CKDNRIDLabel"
        CKDNRIDLabel.Size = New System.Drawing.Size(53, 12)
        CKDNRIDLabel.TabIndex = 26
        CKDNRIDLabel.Text = "CKDNRID:"
        '
        'CKDNRIDTextBox
        '
        Me.CKDNRIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CKDNRBindingSource, "CKDNRID", True))
        Me.CKDNRIDTextBox.Location = New System.Drawing.Point(236, 447)
        Me.CKDNRIDTextBox.Name = "CKDNRIDTextBox"
        Me.CKDNRIDTextBox.Size = New System.Drawing.Size(100, 21)
        Me.CKDNRIDTextBox.TabIndex = 27
        '
        'CKLabel
        '
        CKLabel.AutoSize = True
        CKLabel.Location = New System.Drawing.Point(371, 375)
        CKLabel.Name = "CKLabel"
        CKLabel.Size = New System.Drawing.Size(29, 12)
        CKLabel.TabIndex = 27
        CKLabel.Text = "仓库"
        '
        'CKTextBox
        '
        Me.CKTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "CK", True))
        Me.CKTextBox.Enabled = False
        Me.CKTextBox.Location = New System.Drawing.Point(406, 372)
        Me.CKTextBox.Name = "CKTextBox"
        Me.CKTextBox.Size = New System.Drawing.Size(99, 21)
        Me.CKTextBox.TabIndex = 28
        '
        'GuiGLabel
        '
        GuiGLabel.AutoSize = True
        GuiGLabel.Location = New System.Drawing.Point(15, 375)
        GuiGLabel.Name = "GuiGLabel"
        GuiGLabel.Size = New System.Drawing.Size(29, 12)
        GuiGLabel.TabIndex = 28
        GuiGLabel.Text = "规格"
        '
        'GuiGTextBox
        '
        Me.GuiGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "GuiG", True))
        Me.GuiGTextBox.Enabled = False
        Me.GuiGTextBox.Location = New System.Drawing.Point(70, 372)
        Me.GuiGTextBox.Name = "GuiGTextBox"
        Me.GuiGTextBox.Size = New System.Drawing.Size(100, 21)
        Me.GuiGTextBox.TabIndex = 29
        '
        'JLDWLabel
        '
        JLDWLabel.AutoSize = True
        JLDWLabel.Location = New System.Drawing.Point(177, 372)
        JLDWLabel.Name = "JLDWLabel"
        JLDWLabel.Size = New System.Drawing.Size(53, 12)
        JLDWLabel.TabIndex = 29
        JLDWLabel.Text = "计量单位"
        '
        'JLDWTextBox
        '
        Me.JLDWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DataTable1BindingSource, "JLDW", True))
        Me.JLDWTextBox.Enabled = False
        Me.JLDWTextBox.Location = New System.Drawing.Point(234, 369)
        Me.JLDWTextBox.Name = "JLDWTextBox"
        Me.JLDWTextBox.Size = New System.Drawing.Size(100, 21)
        Me.JLDWTextBox.TabIndex = 30
        '
        'frmJSCPAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(702, 515)
        Me.Controls.Add(JLDWLabel)
        Me.Controls.Add(Me.JLDWTextBox)
        Me.Controls.Add(GuiGLabel)
        Me.Controls.Add(Me.GuiGTextBox)
        Me.Controls.Add(CKLabel)
        Me.Controls.Add(Me.CKTextBox)
        Me.Controls.Add(CKDNRIDLabel)
        Me.Controls.Add(Me.CKDNRIDTextBox)
        Me.Controls.Add(CKDIDLabel)
        Me.Controls.Add(Me.CKDIDTextBox)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(PriceLabel)
        Me.Controls.Add(Me.PriceTextBox)
        Me.Controls.Add(CPMCLabel)
        Me.Controls.Add(Me.CPMCTextBox)
        Me.Controls.Add(CPLXLabel)
        Me.Controls.Add(Me.CPLXTextBox)
        Me.Controls.Add(BHLabel)
        Me.Controls.Add(Me.BHTextBox)
        Me.Controls.Add(YSIDLabel)
        Me.Controls.Add(Me.YSIDTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataTable1DataGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJSCPAdd"
        Me.ShowIcon = False
        Me.Text = "新增"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DataTable1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CKDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CKDNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents DrabeDexDataSet5 As drabeDex.drabeDexDataSet5
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable1TableAdapter As drabeDex.drabeDexDataSet5TableAdapters.DataTable1TableAdapter
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet5TableAdapters.TableAdapterManager
    Friend WithEvents DataTable1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DrabeDexDataSet6 As drabeDex.drabeDexDataSet6
    Friend WithEvents YSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents YSTableAdapter As drabeDex.drabeDexDataSet6TableAdapters.YSTableAdapter
    Friend WithEvents TableAdapterManager1 As drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager
    Friend WithEvents YSIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CPLXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CPMCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DrabeDexDataSet4 As drabeDex.drabeDexDataSet4
    Friend WithEvents CKDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CKDTableAdapter As drabeDex.drabeDexDataSet4TableAdapters.CKDTableAdapter
    Friend WithEvents TableAdapterManager2 As drabeDex.drabeDexDataSet4TableAdapters.TableAdapterManager
    Friend WithEvents CKDIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CKDNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CKDNRTableAdapter As drabeDex.drabeDexDataSet4TableAdapters.CKDNRTableAdapter
    Friend WithEvents CKDNRIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CKTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GuiGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JLDWTextBox As System.Windows.Forms.TextBox
End Class
