<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCGXJA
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Combo2 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Combo3 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.CGXJNRDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.DrabeDexDataSet3 = New drabeDex.drabeDexDataSet3()
        Me.CGXJNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CGXJNRTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.CGXJNRTableAdapter()
        CType(Me.CGXJNRDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CGXJNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.Text = "编号"
        Me.Label1.Name = "Label1"
        '
        'Text3
        '
        Me.Text3.Location = New System.Drawing.Point(80, 12)
        Me.Text3.Size = New System.Drawing.Size(200, 21)
        Me.Text3.TabIndex = 1
        Me.Text3.Enabled = False
        Me.Text3.Name = "Text3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(300, 15)
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.Text = "询价时间"
        Me.Label2.Name = "Label2"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(370, 12)
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker1.TabIndex = 2
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 44)
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.Text = "供应商"
        Me.Label3.Name = "Label3"
        '
        'Combo2
        '
        Me.Combo2.Location = New System.Drawing.Point(80, 41)
        Me.Combo2.Size = New System.Drawing.Size(200, 20)
        Me.Combo2.TabIndex = 3
        Me.Combo2.Name = "Combo2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(300, 44)
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.Text = "截止时间"
        Me.Label4.Name = "Label4"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(370, 41)
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker2.TabIndex = 4
        Me.DateTimePicker2.Name = "DateTimePicker2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 73)
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.Text = "部门"
        Me.Label5.Name = "Label5"
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(80, 70)
        Me.ComboBox2.Size = New System.Drawing.Size(200, 20)
        Me.ComboBox2.TabIndex = 5
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(300, 73)
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.Text = "经办人"
        Me.Label6.Name = "Label6"
        '
        'Combo3
        '
        Me.Combo3.Location = New System.Drawing.Point(370, 70)
        Me.Combo3.Size = New System.Drawing.Size(200, 20)
        Me.Combo3.TabIndex = 6
        Me.Combo3.Name = "Combo3"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 102)
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.Text = "关联申请单"
        Me.Label7.Name = "Label7"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(80, 99)
        Me.ComboBox1.Size = New System.Drawing.Size(200, 20)
        Me.ComboBox1.TabIndex = 7
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(300, 102)
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.Text = "备注"
        Me.Label8.Name = "Label8"
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(370, 99)
        Me.Text1.Size = New System.Drawing.Size(200, 21)
        Me.Text1.TabIndex = 8
        Me.Text1.Name = "Text1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(2, 130)
        Me.GroupBox1.Size = New System.Drawing.Size(609, 301)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "询价内容"
        Me.GroupBox1.Controls.Add(Me.CGXJNRDataGridView)
        Me.GroupBox1.Controls.Add(Me.ToolStrip2)
        Me.GroupBox1.Name = "GroupBox1"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip2.Location = New System.Drawing.Point(3, 17)
        Me.ToolStrip2.Size = New System.Drawing.Size(603, 25)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton10, Me.ToolStripButton14})
        Me.ToolStrip2.Name = "ToolStrip2"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton4.Text = "新建"
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripButton10.Text = "保存报价"
        Me.ToolStripButton10.Name = "ToolStripButton10"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton14.Text = "删除"
        Me.ToolStripButton14.Name = "ToolStripButton14"
        '
        'CGXJNRDataGridView
        '
        Me.CGXJNRDataGridView.AllowUserToAddRows = False
        Me.CGXJNRDataGridView.AllowUserToDeleteRows = False
        Me.CGXJNRDataGridView.AutoGenerateColumns = False
        Me.CGXJNRDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGXJNRDataGridView.DataSource = Me.CGXJNRBindingSource
        Me.CGXJNRDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CGXJNRDataGridView.Location = New System.Drawing.Point(3, 42)
        Me.CGXJNRDataGridView.Size = New System.Drawing.Size(603, 256)
        Me.CGXJNRDataGridView.TabIndex = 1
        Me.CGXJNRDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.CGXJNRDataGridView.Name = "CGXJNRDataGridView"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CGXJNRID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "CGXJNRID"
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "BM"
        Me.DataGridViewTextBoxColumn2.HeaderText = "物品编码"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MC"
        Me.DataGridViewTextBoxColumn3.HeaderText = "物品名称"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "GuiG"
        Me.DataGridViewTextBoxColumn4.HeaderText = "规格"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "JLDW"
        Me.DataGridViewTextBoxColumn5.HeaderText = "计量单位"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ShuiL"
        Me.DataGridViewTextBoxColumn6.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn7.HeaderText = "单价"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "GYS"
        Me.DataGridViewTextBoxColumn8.HeaderText = "供应商"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'Command1
        '
        Me.Command1.Location = New System.Drawing.Point(436, 437)
        Me.Command1.Size = New System.Drawing.Size(63, 25)
        Me.Command1.TabIndex = 10
        Me.Command1.Text = "确定"
        Me.Command1.UseVisualStyleBackColor = True
        Me.Command1.Name = "Command1"
        '
        'Command2
        '
        Me.Command2.Location = New System.Drawing.Point(516, 437)
        Me.Command2.Size = New System.Drawing.Size(63, 25)
        Me.Command2.TabIndex = 11
        Me.Command2.Text = "关闭"
        Me.Command2.UseVisualStyleBackColor = True
        Me.Command2.Name = "Command2"
        '
        'DrabeDexDataSet3
        '
        Me.DrabeDexDataSet3.DataSetName = "drabeDexDataSet3"
        Me.DrabeDexDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CGXJNRBindingSource
        '
        Me.CGXJNRBindingSource.DataMember = "CGXJNR"
        Me.CGXJNRBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'CGXJNRTableAdapter
        '
        Me.CGXJNRTableAdapter.ClearBeforeFill = True
        '
        'frmCGXJA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(613, 470)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Combo3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Combo2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmCGXJA"
        Me.Text = "添加采购询价单"
        CType(Me.CGXJNRDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CGXJNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Combo2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Combo3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CGXJNRDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Command1 As System.Windows.Forms.Button
    Friend WithEvents Command2 As System.Windows.Forms.Button
    Friend WithEvents DrabeDexDataSet3 As drabeDex.drabeDexDataSet3
    Friend WithEvents CGXJNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CGXJNRTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.CGXJNRTableAdapter
End Class
