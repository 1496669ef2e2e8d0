<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXTTX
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXTTX))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CusDataGridView = New System.Windows.Forms.DataGridView()
        Me.CusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet7 = New drabeDex.drabeDexDataSet7()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Cus1DataGridView = New System.Windows.Forms.DataGridView()
        Me.Cus1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cus3BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cus2BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BXTBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.DataTable1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.HWXXDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HWXXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet5 = New drabeDex.drabeDexDataSet5()
        Me.DrabeDexDataSet1 = New drabeDex.drabeDexDataSet1()
        Me.PGDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PGDSTableAdapter = New drabeDex.drabeDexDataSet1TableAdapters.PGDSTableAdapter()
        Me.TableAdapterManager1 = New drabeDex.drabeDexDataSet1TableAdapters.TableAdapterManager()
        Me.Cus3BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cus2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CusTableAdapter = New drabeDex.drabeDexDataSet7TableAdapters.CusTableAdapter()
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet7TableAdapters.TableAdapterManager()
        Me.BXTBTableAdapter = New drabeDex.drabeDexDataSet7TableAdapters.BXTBTableAdapter()
        Me.Cus1TableAdapter = New drabeDex.drabeDexDataSet7TableAdapters.Cus1TableAdapter()
        Me.Cus2TableAdapter = New drabeDex.drabeDexDataSet7TableAdapters.Cus2TableAdapter()
        Me.Cus3TableAdapter = New drabeDex.drabeDexDataSet7TableAdapters.Cus3TableAdapter()
        Me.Cus3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable1TableAdapter = New drabeDex.drabeDexDataSet7TableAdapters.DataTable1TableAdapter()
        Me.DataTable2TableAdapter = New drabeDex.drabeDexDataSet7TableAdapters.DataTable2TableAdapter()
        Me.HWXXTableAdapter = New drabeDex.drabeDexDataSet5TableAdapters.HWXXTableAdapter()
        Me.TableAdapterManager2 = New drabeDex.drabeDexDataSet5TableAdapters.TableAdapterManager()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "提前提醒时间"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(95, 15)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(44, 21)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = "7"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(145, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "天"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Location = New System.Drawing.Point(12, 51)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(890, 424)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.CusDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(882, 398)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "客户生日"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CusDataGridView
        '
        Me.CusDataGridView.AllowUserToAddRows = False
        Me.CusDataGridView.AutoGenerateColumns = False
        Me.CusDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CusDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn48})
        Me.CusDataGridView.DataSource = Me.CusBindingSource
        Me.CusDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CusDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.CusDataGridView.Name = "CusDataGridView"
        Me.CusDataGridView.RowTemplate.Height = 23
        Me.CusDataGridView.Size = New System.Drawing.Size(876, 392)
        Me.CusDataGridView.TabIndex = 0
        '
        'CusBindingSource
        '
        Me.CusBindingSource.DataMember = "Cus"
        Me.CusBindingSource.DataSource = Me.DrabeDexDataSet7
        '
        'DrabeDexDataSet7
        '
        Me.DrabeDexDataSet7.DataSetName = "drabeDexDataSet7"
        Me.DrabeDexDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.Cus1DataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(882, 398)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "会籍到期"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Cus1DataGridView
        '
        Me.Cus1DataGridView.AllowUserToAddRows = False
        Me.Cus1DataGridView.AutoGenerateColumns = False
        Me.Cus1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Cus1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.Cus1DataGridView.DataSource = Me.Cus1BindingSource
        Me.Cus1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cus1DataGridView.Location = New System.Drawing.Point(3, 3)
        Me.Cus1DataGridView.Name = "Cus1DataGridView"
        Me.Cus1DataGridView.ReadOnly = True
        Me.Cus1DataGridView.RowTemplate.Height = 23
        Me.Cus1DataGridView.Size = New System.Drawing.Size(876, 392)
        Me.Cus1DataGridView.TabIndex = 0
        '
        'Cus1BindingSource
        '
        Me.Cus1BindingSource.DataMember = "Cus1"
        Me.Cus1BindingSource.DataSource = Me.DrabeDexDataSet7
        '
        'Cus3BindingSource2
        '
        Me.Cus3BindingSource2.DataMember = "Cus3"
        Me.Cus3BindingSource2.DataSource = Me.DrabeDexDataSet7
        '
        'Cus2BindingSource1
        '
        Me.Cus2BindingSource1.DataMember = "Cus2"
        Me.Cus2BindingSource1.DataSource = Me.DrabeDexDataSet7
        '
        'BXTBBindingSource
        '
        Me.BXTBBindingSource.DataMember = "BXTB"
        Me.BXTBBindingSource.DataSource = Me.DrabeDexDataSet7
        '
        'TabPage6
        '
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.DataTable1DataGridView)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(882, 398)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "客户联系"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'DataTable1DataGridView
        '
        Me.DataTable1DataGridView.AllowUserToAddRows = False
        Me.DataTable1DataGridView.AutoGenerateColumns = False
        Me.DataTable1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataTable1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn29})
        Me.DataTable1DataGridView.DataSource = Me.DataTable1BindingSource
        Me.DataTable1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataTable1DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.DataTable1DataGridView.Name = "DataTable1DataGridView"
        Me.DataTable1DataGridView.ReadOnly = True
        Me.DataTable1DataGridView.RowTemplate.Height = 23
        Me.DataTable1DataGridView.Size = New System.Drawing.Size(882, 398)
        Me.DataTable1DataGridView.TabIndex = 0
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.DrabeDexDataSet7
        '
        'DataTable2BindingSource
        '
        Me.DataTable2BindingSource.DataMember = "DataTable2"
        Me.DataTable2BindingSource.DataSource = Me.DrabeDexDataSet7
        '
        'TabPage8
        '
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Controls.Add(Me.HWXXDataGridView)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(882, 398)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "库存报警"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'HWXXDataGridView
        '
        Me.HWXXDataGridView.AllowUserToAddRows = False
        Me.HWXXDataGridView.AutoGenerateColumns = False
        Me.HWXXDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HWXXDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn56})
        Me.HWXXDataGridView.DataSource = Me.HWXXBindingSource
        Me.HWXXDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HWXXDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.HWXXDataGridView.Name = "HWXXDataGridView"
        Me.HWXXDataGridView.ReadOnly = True
        Me.HWXXDataGridView.RowTemplate.Height = 23
        Me.HWXXDataGridView.Size = New System.Drawing.Size(882, 398)
        Me.HWXXDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn40.HeaderText = "物品编码"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "CPLX"
        Me.DataGridViewTextBoxColumn41.HeaderText = "物品类型"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "CPMC"
        Me.DataGridViewTextBoxColumn44.HeaderText = "物品名称"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "GuiG"
        Me.DataGridViewTextBoxColumn45.HeaderText = "规格"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "TXM"
        Me.DataGridViewTextBoxColumn47.HeaderText = "条形码"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "PP"
        Me.DataGridViewTextBoxColumn49.HeaderText = "品牌"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "JLDW"
        Me.DataGridViewTextBoxColumn50.HeaderText = "计量单位"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "DKC"
        Me.DataGridViewTextBoxColumn51.HeaderText = "低库存"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "GKC"
        Me.DataGridViewTextBoxColumn52.HeaderText = "高库存"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "Expr1"
        Me.DataGridViewTextBoxColumn56.HeaderText = "当前库存"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'HWXXBindingSource
        '
        Me.HWXXBindingSource.DataMember = "HWXX"
        Me.HWXXBindingSource.DataSource = Me.DrabeDexDataSet5
        '
        'DrabeDexDataSet5
        '
        Me.DrabeDexDataSet5.DataSetName = "drabeDexDataSet5"
        Me.DrabeDexDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DrabeDexDataSet1
        '
        Me.DrabeDexDataSet1.DataSetName = "drabeDexDataSet1"
        Me.DrabeDexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PGDSBindingSource
        '
        Me.PGDSBindingSource.DataMember = "PGDS"
        Me.PGDSBindingSource.DataSource = Me.DrabeDexDataSet1
        '
        'PGDSTableAdapter
        '
        Me.PGDSTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.BXLPTableAdapter = Nothing
        Me.TableAdapterManager1.BXTBTableAdapter = Nothing
        Me.TableAdapterManager1.PGDSTableAdapter = Me.PGDSTableAdapter
        Me.TableAdapterManager1.PGDTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = drabeDex.drabeDexDataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.WXBYTableAdapter = Nothing
        '
        'Cus3BindingSource1
        '
        Me.Cus3BindingSource1.DataSource = Me.DrabeDexDataSet7
        Me.Cus3BindingSource1.Position = 0
        '
        'Cus2BindingSource
        '
        Me.Cus2BindingSource.DataSource = Me.DrabeDexDataSet7
        Me.Cus2BindingSource.Position = 0
        '
        'CusTableAdapter
        '
        Me.CusTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BXTBTableAdapter = Me.BXTBTableAdapter
        Me.TableAdapterManager.Cus1TableAdapter = Me.Cus1TableAdapter
        Me.TableAdapterManager.Cus2TableAdapter = Me.Cus2TableAdapter
        Me.TableAdapterManager.Cus3TableAdapter = Me.Cus3TableAdapter
        Me.TableAdapterManager.CusTableAdapter = Me.CusTableAdapter
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSet7TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BXTBTableAdapter
        '
        Me.BXTBTableAdapter.ClearBeforeFill = True
        '
        'Cus1TableAdapter
        '
        Me.Cus1TableAdapter.ClearBeforeFill = True
        '
        'Cus2TableAdapter
        '
        Me.Cus2TableAdapter.ClearBeforeFill = True
        '
        'Cus3TableAdapter
        '
        Me.Cus3TableAdapter.ClearBeforeFill = True
        '
        'Cus3BindingSource
        '
        Me.Cus3BindingSource.DataSource = Me.DrabeDexDataSet7
        Me.Cus3BindingSource.Position = 0
        '
        'DataTable1TableAdapter
        '
        Me.DataTable1TableAdapter.ClearBeforeFill = True
        '
        'DataTable2TableAdapter
        '
        Me.DataTable2TableAdapter.ClearBeforeFill = True
        '
        'HWXXTableAdapter
        '
        Me.HWXXTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.Connection = Nothing
        Me.TableAdapterManager2.FYDTableAdapter = Nothing
        Me.TableAdapterManager2.PDDNRTableAdapter = Nothing
        Me.TableAdapterManager2.PDDTableAdapter = Nothing
        Me.TableAdapterManager2.SRDTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = drabeDex.drabeDexDataSet5TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager2.ZJZZTableAdapter = Nothing
        Me.TableAdapterManager2.ZKDNRTableAdapter = Nothing
        Me.TableAdapterManager2.ZKDTableAdapter = Nothing
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(807, 481)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 29)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "离开"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(707, 481)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(67, 29)
        Me.Button5.TabIndex = 167
        Me.Button5.Text = "发送短信"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CustomerNumber"
        Me.DataGridViewTextBoxColumn2.HeaderText = "客户编号"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CustomerName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "客户名称"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Sex"
        Me.DataGridViewTextBoxColumn53.HeaderText = "性别"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn8.HeaderText = "联系电话"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Birthdate"
        Me.DataGridViewTextBoxColumn14.HeaderText = "生日"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "SSFB"
        Me.DataGridViewTextBoxColumn17.HeaderText = "归属部门"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "Employee"
        Me.DataGridViewTextBoxColumn48.HeaderText = "业务员"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CustomerNumber"
        Me.DataGridViewTextBoxColumn4.HeaderText = "客户编号"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CustomerName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "客户名称"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn11.HeaderText = "联系电话"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "RHSJ"
        Me.DataGridViewTextBoxColumn12.HeaderText = "人会时间"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "JSSJ"
        Me.DataGridViewTextBoxColumn13.HeaderText = "到期时间"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "SSFB"
        Me.DataGridViewTextBoxColumn15.HeaderText = "归属部门"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Employee"
        Me.DataGridViewTextBoxColumn16.HeaderText = "业务员"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "CustomerNumber"
        Me.DataGridViewTextBoxColumn39.HeaderText = "客户编号"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "CustomerName"
        Me.DataGridViewTextBoxColumn21.HeaderText = "客户名称"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "DATEXC"
        Me.DataGridViewTextBoxColumn1.HeaderText = "联系时间"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn22.HeaderText = "电话"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Employee"
        Me.DataGridViewTextBoxColumn26.HeaderText = "经办人"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "SSFB"
        Me.DataGridViewTextBoxColumn29.HeaderText = "归属部门"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'frmXTTX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(905, 518)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmXTTX"
        Me.Text = "综合提醒"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents DrabeDexDataSet7 As drabeDex.drabeDexDataSet7
    Friend WithEvents CusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CusTableAdapter As drabeDex.drabeDexDataSet7TableAdapters.CusTableAdapter
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet7TableAdapters.TableAdapterManager
    Friend WithEvents CusDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Cus1TableAdapter As drabeDex.drabeDexDataSet7TableAdapters.Cus1TableAdapter
    Friend WithEvents Cus1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cus1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Cus3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cus3TableAdapter As drabeDex.drabeDexDataSet7TableAdapters.Cus3TableAdapter
    Friend WithEvents Cus3BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Cus2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cus2TableAdapter As drabeDex.drabeDexDataSet7TableAdapters.Cus2TableAdapter
    Friend WithEvents Cus2BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Cus3BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents BXTBTableAdapter As drabeDex.drabeDexDataSet7TableAdapters.BXTBTableAdapter
    Friend WithEvents BXTBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable1TableAdapter As drabeDex.drabeDexDataSet7TableAdapters.DataTable1TableAdapter
    Friend WithEvents DataTable1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DrabeDexDataSet1 As drabeDex.drabeDexDataSet1
    Friend WithEvents PGDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PGDSTableAdapter As drabeDex.drabeDexDataSet1TableAdapters.PGDSTableAdapter
    Friend WithEvents TableAdapterManager1 As drabeDex.drabeDexDataSet1TableAdapters.TableAdapterManager
    Friend WithEvents DataTable2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable2TableAdapter As drabeDex.drabeDexDataSet7TableAdapters.DataTable2TableAdapter
    Friend WithEvents DrabeDexDataSet5 As drabeDex.drabeDexDataSet5
    Friend WithEvents HWXXBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HWXXTableAdapter As drabeDex.drabeDexDataSet5TableAdapters.HWXXTableAdapter
    Friend WithEvents TableAdapterManager2 As drabeDex.drabeDexDataSet5TableAdapters.TableAdapterManager
    Friend WithEvents HWXXDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
