<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXJGLDDA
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CGSQDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CGSQBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet3 = New drabeDex.drabeDexDataSet3()
        Me.CGSQNRDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.添加ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CGSQNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LSXJNRDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LSXJNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XJDYDDDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XJDYDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CGSQBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CGSQTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.CGSQTableAdapter()
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager()
        Me.CGSQNRTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.CGSQNRTableAdapter()
        Me.LSXJNRTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.LSXJNRTableAdapter()
        Me.XJDYDDTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.XJDYDDTableAdapter()
        CType(Me.CGSQDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CGSQBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CGSQNRDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.CGSQNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LSXJNRDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LSXJNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XJDYDDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XJDYDDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CGSQBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(375, 551)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(63, 20)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "确定"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 221)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(217, 14)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "申请内容（单击右键提交询价）"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(454, 551)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(63, 20)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "放弃"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 365)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 14)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "询价内容"
        Me.Label3.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 14)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "采购申请单"
        '
        'CGSQDataGridView
        '
        Me.CGSQDataGridView.AllowUserToAddRows = False
        Me.CGSQDataGridView.AutoGenerateColumns = False
        Me.CGSQDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGSQDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.CGSQDataGridView.DataSource = Me.CGSQBindingSource1
        Me.CGSQDataGridView.Location = New System.Drawing.Point(6, 26)
        Me.CGSQDataGridView.Name = "CGSQDataGridView"
        Me.CGSQDataGridView.ReadOnly = True
        Me.CGSQDataGridView.RowTemplate.Height = 23
        Me.CGSQDataGridView.Size = New System.Drawing.Size(540, 178)
        Me.CGSQDataGridView.TabIndex = 31
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn2.HeaderText = "采购申请单"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DateOn"
        Me.DataGridViewTextBoxColumn3.HeaderText = "申请时间"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "LX"
        Me.DataGridViewTextBoxColumn4.HeaderText = "采购类型"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "CK"
        Me.DataGridViewTextBoxColumn5.HeaderText = "仓库"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Employee"
        Me.DataGridViewTextBoxColumn6.HeaderText = "经办人"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "BM"
        Me.DataGridViewTextBoxColumn7.HeaderText = "部门"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Descri"
        Me.DataGridViewTextBoxColumn8.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'CGSQBindingSource1
        '
        Me.CGSQBindingSource1.DataMember = "CGSQ"
        Me.CGSQBindingSource1.DataSource = Me.DrabeDexDataSet3
        '
        'DrabeDexDataSet3
        '
        Me.DrabeDexDataSet3.DataSetName = "drabeDexDataSet3"
        Me.DrabeDexDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CGSQNRDataGridView
        '
        Me.CGSQNRDataGridView.AllowUserToAddRows = False
        Me.CGSQNRDataGridView.AutoGenerateColumns = False
        Me.CGSQNRDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGSQNRDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.CGSQNRDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.CGSQNRDataGridView.DataSource = Me.CGSQNRBindingSource
        Me.CGSQNRDataGridView.Location = New System.Drawing.Point(6, 246)
        Me.CGSQNRDataGridView.Name = "CGSQNRDataGridView"
        Me.CGSQNRDataGridView.ReadOnly = True
        Me.CGSQNRDataGridView.RowTemplate.Height = 23
        Me.CGSQNRDataGridView.Size = New System.Drawing.Size(540, 299)
        Me.CGSQNRDataGridView.TabIndex = 31
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "BM"
        Me.DataGridViewTextBoxColumn12.HeaderText = "物品编码"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "MC"
        Me.DataGridViewTextBoxColumn13.HeaderText = "物品名称"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "GuiG"
        Me.DataGridViewTextBoxColumn14.HeaderText = "规格"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "JLDW"
        Me.DataGridViewTextBoxColumn15.HeaderText = "计量单位"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "SL"
        Me.DataGridViewTextBoxColumn16.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Descri"
        Me.DataGridViewTextBoxColumn17.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.添加ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(137, 26)
        '
        '添加ToolStripMenuItem
        '
        Me.添加ToolStripMenuItem.Name = "添加ToolStripMenuItem"
        Me.添加ToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.添加ToolStripMenuItem.Text = "添加到询价"
        '
        'CGSQNRBindingSource
        '
        Me.CGSQNRBindingSource.DataMember = "CGSQNR"
        Me.CGSQNRBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'LSXJNRDataGridView
        '
        Me.LSXJNRDataGridView.AllowUserToAddRows = False
        Me.LSXJNRDataGridView.AutoGenerateColumns = False
        Me.LSXJNRDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LSXJNRDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.LSXJNRDataGridView.DataSource = Me.LSXJNRBindingSource
        Me.LSXJNRDataGridView.Location = New System.Drawing.Point(15, 436)
        Me.LSXJNRDataGridView.Name = "LSXJNRDataGridView"
        Me.LSXJNRDataGridView.RowTemplate.Height = 23
        Me.LSXJNRDataGridView.Size = New System.Drawing.Size(229, 92)
        Me.LSXJNRDataGridView.TabIndex = 32
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "BM"
        Me.DataGridViewTextBoxColumn9.HeaderText = "BM"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "MC"
        Me.DataGridViewTextBoxColumn10.HeaderText = "MC"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "GG"
        Me.DataGridViewTextBoxColumn11.HeaderText = "GG"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "JLDW"
        Me.DataGridViewTextBoxColumn18.HeaderText = "JLDW"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "SL"
        Me.DataGridViewTextBoxColumn19.HeaderText = "SL"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'LSXJNRBindingSource
        '
        Me.LSXJNRBindingSource.DataMember = "LSXJNR"
        Me.LSXJNRBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'XJDYDDDataGridView
        '
        Me.XJDYDDDataGridView.AutoGenerateColumns = False
        Me.XJDYDDDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.XJDYDDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.XJDYDDDataGridView.DataSource = Me.XJDYDDBindingSource
        Me.XJDYDDDataGridView.Location = New System.Drawing.Point(148, 256)
        Me.XJDYDDDataGridView.Name = "XJDYDDDataGridView"
        Me.XJDYDDDataGridView.RowTemplate.Height = 23
        Me.XJDYDDDataGridView.Size = New System.Drawing.Size(213, 123)
        Me.XJDYDDDataGridView.TabIndex = 32
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "XJDYDDID"
        Me.DataGridViewTextBoxColumn20.HeaderText = "XJDYDDID"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "XJD"
        Me.DataGridViewTextBoxColumn21.HeaderText = "XJD"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "DD"
        Me.DataGridViewTextBoxColumn22.HeaderText = "DD"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'XJDYDDBindingSource
        '
        Me.XJDYDDBindingSource.DataMember = "XJDYDD"
        Me.XJDYDDBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'CGSQBindingSource
        '
        Me.CGSQBindingSource.DataSource = Me.DrabeDexDataSet3
        Me.CGSQBindingSource.Position = 0
        '
        'CGSQTableAdapter
        '
        Me.CGSQTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CGDDNRTableAdapter = Nothing
        Me.TableAdapterManager.CGDDTableAdapter = Nothing
        Me.TableAdapterManager.CGHTTableAdapter = Nothing
        Me.TableAdapterManager.CGSQNRTableAdapter = Me.CGSQNRTableAdapter
        Me.TableAdapterManager.CGSQTableAdapter = Me.CGSQTableAdapter
        Me.TableAdapterManager.CGTHTableAdapter = Nothing
        Me.TableAdapterManager.CGXJDTableAdapter = Nothing
        Me.TableAdapterManager.CGXJNRTableAdapter = Nothing
        Me.TableAdapterManager.DHDNRTableAdapter = Nothing
        Me.TableAdapterManager.DHDTableAdapter = Nothing
        Me.TableAdapterManager.DQKCTableAdapter = Nothing
        Me.TableAdapterManager.GYSXZTableAdapter = Nothing
        Me.TableAdapterManager.KCZNRTableAdapter = Nothing
        Me.TableAdapterManager.KCZTableAdapter = Nothing
        Me.TableAdapterManager.LSXJNRTableAdapter = Me.LSXJNRTableAdapter
        Me.TableAdapterManager.RKDNRTableAdapter = Nothing
        Me.TableAdapterManager.RKDTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.XJDYDDTableAdapter = Me.XJDYDDTableAdapter
        Me.TableAdapterManager.YFDTableAdapter = Nothing
        '
        'CGSQNRTableAdapter
        '
        Me.CGSQNRTableAdapter.ClearBeforeFill = True
        '
        'LSXJNRTableAdapter
        '
        Me.LSXJNRTableAdapter.ClearBeforeFill = True
        '
        'XJDYDDTableAdapter
        '
        Me.XJDYDDTableAdapter.ClearBeforeFill = True
        '
        'frmXJGLDDA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 576)
        Me.Controls.Add(Me.CGSQNRDataGridView)
        Me.Controls.Add(Me.LSXJNRDataGridView)
        Me.Controls.Add(Me.CGSQDataGridView)
        Me.Controls.Add(Me.XJDYDDDataGridView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label3)
        Me.Name = "frmXJGLDDA"
        Me.ShowIcon = False
        Me.Text = "待询价物品"
        CType(Me.CGSQDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CGSQBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CGSQNRDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.CGSQNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LSXJNRDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LSXJNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XJDYDDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XJDYDDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CGSQBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DrabeDexDataSet3 As drabeDex.drabeDexDataSet3
    Friend WithEvents CGSQBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CGSQBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CGSQTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.CGSQTableAdapter
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager
    Friend WithEvents CGSQNRTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.CGSQNRTableAdapter
    Friend WithEvents CGSQDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CGSQNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CGSQNRDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 添加ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LSXJNRTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.LSXJNRTableAdapter
    Friend WithEvents LSXJNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LSXJNRDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents XJDYDDTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.XJDYDDTableAdapter
    Friend WithEvents XJDYDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents XJDYDDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
