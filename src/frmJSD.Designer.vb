<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJSD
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
        Me.drabeDexDataSet2 = New drabeDex.drabeDexDataSet2()
        Me.JSDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JSDTableAdapter = New drabeDex.drabeDexDataSet2TableAdapters.JSDTableAdapter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.JSDIDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BHDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KHMCDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HTBHDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D1DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D2DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZJDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZFDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YKBTDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJSKDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QFJEDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STATUSDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.drabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JSDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'drabeDexDataSet2
        '
        Me.drabeDexDataSet2.DataSetName = "drabeDexDataSet2"
        Me.drabeDexDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JSDBindingSource
        '
        Me.JSDBindingSource.DataMember = "JSD"
        Me.JSDBindingSource.DataSource = Me.drabeDexDataSet2
        '
        'JSDTableAdapter
        '
        Me.JSDTableAdapter.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(800, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.Stylewriter_2
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton3.Text = "打印"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.JSDIDDataGridViewTextBoxColumn2, Me.BHDataGridViewTextBoxColumn2, Me.KHMCDataGridViewTextBoxColumn2, Me.HTBHDataGridViewTextBoxColumn2, Me.NDDataGridViewTextBoxColumn2, Me.YDDataGridViewTextBoxColumn2, Me.D1DataGridViewTextBoxColumn2, Me.D2DataGridViewTextBoxColumn2, Me.ZJDataGridViewTextBoxColumn2, Me.ZFDataGridViewTextBoxColumn2, Me.YKBTDataGridViewTextBoxColumn2, Me.SJSKDataGridViewTextBoxColumn2, Me.QFJEDataGridViewTextBoxColumn2, Me.STATUSDataGridViewTextBoxColumn2})
        Me.DataGridView2.DataSource = Me.JSDBindingSource
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 48)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.[ReadOnly] = True
        Me.DataGridView2.RowTemplate.Height = 23
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(800, 402)
        Me.DataGridView2.TabIndex = 2
        '
        'JSDIDDataGridViewTextBoxColumn2
        '
        Me.JSDIDDataGridViewTextBoxColumn2.DataPropertyName = "JSDID"
        Me.JSDIDDataGridViewTextBoxColumn2.HeaderText = "编号"
        Me.JSDIDDataGridViewTextBoxColumn2.Name = "JSDIDDataGridViewTextBoxColumn2"
        Me.JSDIDDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'BHDataGridViewTextBoxColumn2
        '
        Me.BHDataGridViewTextBoxColumn2.DataPropertyName = "BH"
        Me.BHDataGridViewTextBoxColumn2.HeaderText = "结算单号"
        Me.BHDataGridViewTextBoxColumn2.Name = "BHDataGridViewTextBoxColumn2"
        Me.BHDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'KHMCDataGridViewTextBoxColumn2
        '
        Me.KHMCDataGridViewTextBoxColumn2.DataPropertyName = "KHMC"
        Me.KHMCDataGridViewTextBoxColumn2.HeaderText = "客户名称"
        Me.KHMCDataGridViewTextBoxColumn2.Name = "KHMCDataGridViewTextBoxColumn2"
        Me.KHMCDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'HTBHDataGridViewTextBoxColumn2
        '
        Me.HTBHDataGridViewTextBoxColumn2.DataPropertyName = "HTBH"
        Me.HTBHDataGridViewTextBoxColumn2.HeaderText = "合同编号"
        Me.HTBHDataGridViewTextBoxColumn2.Name = "HTBHDataGridViewTextBoxColumn2"
        Me.HTBHDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'NDDataGridViewTextBoxColumn2
        '
        Me.NDDataGridViewTextBoxColumn2.DataPropertyName = "ND"
        Me.NDDataGridViewTextBoxColumn2.HeaderText = "年度"
        Me.NDDataGridViewTextBoxColumn2.Name = "NDDataGridViewTextBoxColumn2"
        Me.NDDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'YDDataGridViewTextBoxColumn2
        '
        Me.YDDataGridViewTextBoxColumn2.DataPropertyName = "YD"
        Me.YDDataGridViewTextBoxColumn2.HeaderText = "月度"
        Me.YDDataGridViewTextBoxColumn2.Name = "YDDataGridViewTextBoxColumn2"
        Me.YDDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'D1DataGridViewTextBoxColumn2
        '
        Me.D1DataGridViewTextBoxColumn2.DataPropertyName = "D1"
        Me.D1DataGridViewTextBoxColumn2.HeaderText = "起始日期"
        Me.D1DataGridViewTextBoxColumn2.Name = "D1DataGridViewTextBoxColumn2"
        Me.D1DataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'D2DataGridViewTextBoxColumn2
        '
        Me.D2DataGridViewTextBoxColumn2.DataPropertyName = "D2"
        Me.D2DataGridViewTextBoxColumn2.HeaderText = "截止日期"
        Me.D2DataGridViewTextBoxColumn2.Name = "D2DataGridViewTextBoxColumn2"
        Me.D2DataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'ZJDataGridViewTextBoxColumn2
        '
        Me.ZJDataGridViewTextBoxColumn2.DataPropertyName = "ZJ"
        Me.ZJDataGridViewTextBoxColumn2.HeaderText = "租金"
        Me.ZJDataGridViewTextBoxColumn2.Name = "ZJDataGridViewTextBoxColumn2"
        Me.ZJDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'ZFDataGridViewTextBoxColumn2
        '
        Me.ZFDataGridViewTextBoxColumn2.DataPropertyName = "ZF"
        Me.ZFDataGridViewTextBoxColumn2.HeaderText = "杂费"
        Me.ZFDataGridViewTextBoxColumn2.Name = "ZFDataGridViewTextBoxColumn2"
        Me.ZFDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'YKBTDataGridViewTextBoxColumn2
        '
        Me.YKBTDataGridViewTextBoxColumn2.DataPropertyName = "YKBT"
        Me.YKBTDataGridViewTextBoxColumn2.HeaderText = "报停"
        Me.YKBTDataGridViewTextBoxColumn2.Name = "YKBTDataGridViewTextBoxColumn2"
        Me.YKBTDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'SJSKDataGridViewTextBoxColumn2
        '
        Me.SJSKDataGridViewTextBoxColumn2.DataPropertyName = "SJSK"
        Me.SJSKDataGridViewTextBoxColumn2.HeaderText = "实际收款"
        Me.SJSKDataGridViewTextBoxColumn2.Name = "SJSKDataGridViewTextBoxColumn2"
        Me.SJSKDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'QFJEDataGridViewTextBoxColumn2
        '
        Me.QFJEDataGridViewTextBoxColumn2.DataPropertyName = "QFJE"
        Me.QFJEDataGridViewTextBoxColumn2.HeaderText = "欠费金额"
        Me.QFJEDataGridViewTextBoxColumn2.Name = "QFJEDataGridViewTextBoxColumn2"
        Me.QFJEDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'STATUSDataGridViewTextBoxColumn2
        '
        Me.STATUSDataGridViewTextBoxColumn2.DataPropertyName = "STATUS"
        Me.STATUSDataGridViewTextBoxColumn2.HeaderText = "状态"
        Me.STATUSDataGridViewTextBoxColumn2.Name = "STATUSDataGridViewTextBoxColumn2"
        Me.STATUSDataGridViewTextBoxColumn2.[ReadOnly] = True
        '
        'frmJSD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmJSD"
        Me.Text = "结算单"
        CType(Me.drabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JSDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents drabeDexDataSet2 As drabeDex.drabeDexDataSet2
    Friend WithEvents JSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JSDTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.JSDTableAdapter
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents JSDIDDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BHDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KHMCDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HTBHDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NDDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YDDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D1DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D2DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZJDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZFDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YKBTDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SJSKDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QFJEDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATUSDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
