<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHYLianX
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
        Me.DrabeDexDataSet6 = New drabeDex.drabeDexDataSet6()
        Me.LXJLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LXJLTableAdapter = New drabeDex.drabeDexDataSet6TableAdapters.LXJLTableAdapter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KHTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LXFSComboBox = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LXJLDataGridView = New System.Windows.Forms.DataGridView()
        Me.KHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LXFSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LXJLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LXJLDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DrabeDexDataSet6
        '
        Me.DrabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.DrabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LXJLBindingSource
        '
        Me.LXJLBindingSource.DataMember = "LXJL"
        Me.LXJLBindingSource.DataSource = Me.DrabeDexDataSet6
        '
        'LXJLTableAdapter
        '
        Me.LXJLTableAdapter.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton8, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(800, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = My.Resources.Resources.eTrash_empty
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton8.Text = "删除"
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "会员卡号"
        '
        'KHTextBox
        '
        Me.KHTextBox.Location = New System.Drawing.Point(80, 58)
        Me.KHTextBox.Name = "KHTextBox"
        Me.KHTextBox.Size = New System.Drawing.Size(120, 21)
        Me.KHTextBox.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(210, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "联系方式"
        '
        'LXFSComboBox
        '
        Me.LXFSComboBox.FormattingEnabled = True
        Me.LXFSComboBox.Items.AddRange(New Object() {"电话", "短信", "电子邮件", "QQ"})
        Me.LXFSComboBox.Location = New System.Drawing.Point(278, 58)
        Me.LXFSComboBox.Name = "LXFSComboBox"
        Me.LXFSComboBox.Size = New System.Drawing.Size(100, 20)
        Me.LXFSComboBox.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(388, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "日期"
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(420, 58)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(120, 21)
        Me.DateOnDateTimePicker.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(550, 57)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "添加"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LXJLDataGridView
        '
        Me.LXJLDataGridView.AllowUserToAddRows = False
        Me.LXJLDataGridView.AllowUserToDeleteRows = False
        Me.LXJLDataGridView.AutoGenerateColumns = False
        Me.LXJLDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.LXJLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LXJLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KHDataGridViewTextBoxColumn, Me.LXFSDataGridViewTextBoxColumn, Me.DateOnDataGridViewTextBoxColumn})
        Me.LXJLDataGridView.DataSource = Me.LXJLBindingSource
        Me.LXJLDataGridView.Location = New System.Drawing.Point(12, 88)
        Me.LXJLDataGridView.Name = "LXJLDataGridView"
        Me.LXJLDataGridView.[ReadOnly] = True
        Me.LXJLDataGridView.RowTemplate.Height = 23
        Me.LXJLDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LXJLDataGridView.Size = New System.Drawing.Size(613, 300)
        Me.LXJLDataGridView.TabIndex = 9
        '
        'KHDataGridViewTextBoxColumn
        '
        Me.KHDataGridViewTextBoxColumn.DataPropertyName = "KH"
        Me.KHDataGridViewTextBoxColumn.HeaderText = "会员卡号"
        Me.KHDataGridViewTextBoxColumn.Name = "KHDataGridViewTextBoxColumn"
        Me.KHDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'LXFSDataGridViewTextBoxColumn
        '
        Me.LXFSDataGridViewTextBoxColumn.DataPropertyName = "LXFS"
        Me.LXFSDataGridViewTextBoxColumn.HeaderText = "联系方式"
        Me.LXFSDataGridViewTextBoxColumn.Name = "LXFSDataGridViewTextBoxColumn"
        Me.LXFSDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'DateOnDataGridViewTextBoxColumn
        '
        Me.DateOnDataGridViewTextBoxColumn.DataPropertyName = "DateOn"
        Me.DateOnDataGridViewTextBoxColumn.HeaderText = "日期"
        Me.DateOnDataGridViewTextBoxColumn.Name = "DateOnDataGridViewTextBoxColumn"
        Me.DateOnDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'frmHYLianX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 400)
        Me.Controls.Add(Me.LXJLDataGridView)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DateOnDateTimePicker)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LXFSComboBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.KHTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmHYLianX"
        Me.Text = "会员联系"
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LXJLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LXJLDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DrabeDexDataSet6 As drabeDex.drabeDexDataSet6
    Friend WithEvents LXJLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LXJLTableAdapter As drabeDex.drabeDexDataSet6TableAdapters.LXJLTableAdapter
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents KHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LXFSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LXJLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents KHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LXFSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
