<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZJZZ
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
        Dim BHLabel As System.Windows.Forms.Label
        Dim DateOnLabel As System.Windows.Forms.Label
        Dim ZCZHLabel As System.Windows.Forms.Label
        Dim ZCYELabel As System.Windows.Forms.Label
        Dim ZRZHLabel As System.Windows.Forms.Label
        Dim ZRYELabel As System.Windows.Forms.Label
        Dim JELabel As System.Windows.Forms.Label
        Dim JBRLabel As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.BHTextBox = New System.Windows.Forms.TextBox()
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ZCZHComboBox = New System.Windows.Forms.ComboBox()
        Me.ZCYETextBox = New System.Windows.Forms.TextBox()
        Me.ZRZHComboBox = New System.Windows.Forms.ComboBox()
        Me.ZRYETextBox = New System.Windows.Forms.TextBox()
        Me.JETextBox = New System.Windows.Forms.TextBox()
        Me.JBRComboBox = New System.Windows.Forms.ComboBox()
        Me.BMComboBox = New System.Windows.Forms.ComboBox()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ZHXXDataGridView = New System.Windows.Forms.DataGridView()
        Me.MCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZHXXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet4 = New drabeDex.drabeDexDataSet4()
        Me.ZHXXTableAdapter = New drabeDex.drabeDexDataSet4TableAdapters.ZHXXTableAdapter()
        BHLabel = New System.Windows.Forms.Label()
        DateOnLabel = New System.Windows.Forms.Label()
        ZCZHLabel = New System.Windows.Forms.Label()
        ZCYELabel = New System.Windows.Forms.Label()
        ZRZHLabel = New System.Windows.Forms.Label()
        ZRYELabel = New System.Windows.Forms.Label()
        JELabel = New System.Windows.Forms.Label()
        JBRLabel = New System.Windows.Forms.Label()
        BMLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.ZHXXDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZHXXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(20, 48)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(53, 12)
        BHLabel.TabIndex = 101
        BHLabel.Text = "转账单号"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(300, 48)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(53, 12)
        DateOnLabel.TabIndex = 102
        DateOnLabel.Text = "转账时间"
        '
        'ZCZHLabel
        '
        ZCZHLabel.AutoSize = True
        ZCZHLabel.Location = New System.Drawing.Point(20, 78)
        ZCZHLabel.Name = "ZCZHLabel"
        ZCZHLabel.Size = New System.Drawing.Size(53, 12)
        ZCZHLabel.TabIndex = 103
        ZCZHLabel.Text = "转出账户"
        '
        'ZCYELabel
        '
        ZCYELabel.AutoSize = True
        ZCYELabel.Location = New System.Drawing.Point(300, 78)
        ZCYELabel.Name = "ZCYELabel"
        ZCYELabel.Size = New System.Drawing.Size(29, 12)
        ZCYELabel.TabIndex = 104
        ZCYELabel.Text = "余额"
        '
        'ZRZHLabel
        '
        ZRZHLabel.AutoSize = True
        ZRZHLabel.Location = New System.Drawing.Point(20, 108)
        ZRZHLabel.Name = "ZRZHLabel"
        ZRZHLabel.Size = New System.Drawing.Size(53, 12)
        ZRZHLabel.TabIndex = 105
        ZRZHLabel.Text = "转入账户"
        '
        'ZRYELabel
        '
        ZRYELabel.AutoSize = True
        ZRYELabel.Location = New System.Drawing.Point(300, 108)
        ZRYELabel.Name = "ZRYELabel"
        ZRYELabel.Size = New System.Drawing.Size(29, 12)
        ZRYELabel.TabIndex = 106
        ZRYELabel.Text = "余额"
        '
        'JELabel
        '
        JELabel.AutoSize = True
        JELabel.Location = New System.Drawing.Point(20, 138)
        JELabel.Name = "JELabel"
        JELabel.Size = New System.Drawing.Size(29, 12)
        JELabel.TabIndex = 107
        JELabel.Text = "金额"
        '
        'JBRLabel
        '
        JBRLabel.AutoSize = True
        JBRLabel.Location = New System.Drawing.Point(20, 168)
        JBRLabel.Name = "JBRLabel"
        JBRLabel.Size = New System.Drawing.Size(41, 12)
        JBRLabel.TabIndex = 108
        JBRLabel.Text = "经办人"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(300, 168)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(29, 12)
        BMLabel.TabIndex = 109
        BMLabel.Text = "部门"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(20, 198)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 110
        DescriLabel.Text = "备注"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(600, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(33, 22)
        Me.ToolStripButton1.Text = "新建"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(33, 22)
        Me.ToolStripButton9.Text = "关闭"
        '
        'BHTextBox
        '
        Me.BHTextBox.Location = New System.Drawing.Point(80, 42)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BHTextBox.TabIndex = 1
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(360, 42)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DateOnDateTimePicker.TabIndex = 2
        '
        'ZCZHComboBox
        '
        Me.ZCZHComboBox.FormattingEnabled = True
        Me.ZCZHComboBox.Location = New System.Drawing.Point(80, 72)
        Me.ZCZHComboBox.Name = "ZCZHComboBox"
        Me.ZCZHComboBox.Size = New System.Drawing.Size(200, 20)
        Me.ZCZHComboBox.TabIndex = 3
        '
        'ZCYETextBox
        '
        Me.ZCYETextBox.Enabled = False
        Me.ZCYETextBox.Location = New System.Drawing.Point(360, 72)
        Me.ZCYETextBox.Name = "ZCYETextBox"
        Me.ZCYETextBox.Size = New System.Drawing.Size(200, 21)
        Me.ZCYETextBox.TabIndex = 4
        '
        'ZRZHComboBox
        '
        Me.ZRZHComboBox.FormattingEnabled = True
        Me.ZRZHComboBox.Location = New System.Drawing.Point(80, 102)
        Me.ZRZHComboBox.Name = "ZRZHComboBox"
        Me.ZRZHComboBox.Size = New System.Drawing.Size(200, 20)
        Me.ZRZHComboBox.TabIndex = 5
        '
        'ZRYETextBox
        '
        Me.ZRYETextBox.Enabled = False
        Me.ZRYETextBox.Location = New System.Drawing.Point(360, 102)
        Me.ZRYETextBox.Name = "ZRYETextBox"
        Me.ZRYETextBox.Size = New System.Drawing.Size(200, 21)
        Me.ZRYETextBox.TabIndex = 6
        '
        'JETextBox
        '
        Me.JETextBox.Location = New System.Drawing.Point(80, 132)
        Me.JETextBox.Name = "JETextBox"
        Me.JETextBox.Size = New System.Drawing.Size(200, 21)
        Me.JETextBox.TabIndex = 7
        '
        'JBRComboBox
        '
        Me.JBRComboBox.FormattingEnabled = True
        Me.JBRComboBox.Location = New System.Drawing.Point(80, 162)
        Me.JBRComboBox.Name = "JBRComboBox"
        Me.JBRComboBox.Size = New System.Drawing.Size(200, 20)
        Me.JBRComboBox.TabIndex = 8
        '
        'BMComboBox
        '
        Me.BMComboBox.FormattingEnabled = True
        Me.BMComboBox.Location = New System.Drawing.Point(360, 162)
        Me.BMComboBox.Name = "BMComboBox"
        Me.BMComboBox.Size = New System.Drawing.Size(200, 20)
        Me.BMComboBox.TabIndex = 9
        '
        'DescriTextBox
        '
        Me.DescriTextBox.Location = New System.Drawing.Point(80, 192)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(480, 21)
        Me.DescriTextBox.TabIndex = 10
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(404, 222)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(485, 222)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "关闭"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ZHXXDataGridView
        '
        Me.ZHXXDataGridView.AllowUserToAddRows = False
        Me.ZHXXDataGridView.AllowUserToDeleteRows = False
        Me.ZHXXDataGridView.AutoGenerateColumns = False
        Me.ZHXXDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ZHXXDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MCDataGridViewTextBoxColumn, Me.ZHDataGridViewTextBoxColumn, Me.YEDataGridViewTextBoxColumn})
        Me.ZHXXDataGridView.DataSource = Me.ZHXXBindingSource
        Me.ZHXXDataGridView.Location = New System.Drawing.Point(20, 256)
        Me.ZHXXDataGridView.Name = "ZHXXDataGridView"
        Me.ZHXXDataGridView.ReadOnly = True
        Me.ZHXXDataGridView.RowTemplate.Height = 23
        Me.ZHXXDataGridView.Size = New System.Drawing.Size(540, 150)
        Me.ZHXXDataGridView.TabIndex = 13
        '
        'MCDataGridViewTextBoxColumn
        '
        Me.MCDataGridViewTextBoxColumn.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn.HeaderText = "账户名称"
        Me.MCDataGridViewTextBoxColumn.Name = "MCDataGridViewTextBoxColumn"
        Me.MCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZHDataGridViewTextBoxColumn
        '
        Me.ZHDataGridViewTextBoxColumn.DataPropertyName = "ZH"
        Me.ZHDataGridViewTextBoxColumn.HeaderText = "账号"
        Me.ZHDataGridViewTextBoxColumn.Name = "ZHDataGridViewTextBoxColumn"
        Me.ZHDataGridViewTextBoxColumn.ReadOnly = True
        '
        'YEDataGridViewTextBoxColumn
        '
        Me.YEDataGridViewTextBoxColumn.DataPropertyName = "YE"
        Me.YEDataGridViewTextBoxColumn.HeaderText = "余额"
        Me.YEDataGridViewTextBoxColumn.Name = "YEDataGridViewTextBoxColumn"
        Me.YEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZHXXBindingSource
        '
        Me.ZHXXBindingSource.DataMember = "ZHXX"
        Me.ZHXXBindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'DrabeDexDataSet4
        '
        Me.DrabeDexDataSet4.DataSetName = "drabeDexDataSet4"
        Me.DrabeDexDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ZHXXTableAdapter
        '
        Me.ZHXXTableAdapter.ClearBeforeFill = True

        '
        'frmZJZZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 420)
        Me.Controls.Add(DescriLabel)
        Me.Controls.Add(BMLabel)
        Me.Controls.Add(JBRLabel)
        Me.Controls.Add(JELabel)
        Me.Controls.Add(ZRYELabel)
        Me.Controls.Add(ZRZHLabel)
        Me.Controls.Add(ZCYELabel)
        Me.Controls.Add(ZCZHLabel)
        Me.Controls.Add(DateOnLabel)
        Me.Controls.Add(BHLabel)
        Me.Controls.Add(Me.ZHXXDataGridView)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DescriTextBox)
        Me.Controls.Add(Me.BMComboBox)
        Me.Controls.Add(Me.JBRComboBox)
        Me.Controls.Add(Me.JETextBox)
        Me.Controls.Add(Me.ZRYETextBox)
        Me.Controls.Add(Me.ZRZHComboBox)
        Me.Controls.Add(Me.ZCYETextBox)
        Me.Controls.Add(Me.ZCZHComboBox)
        Me.Controls.Add(Me.DateOnDateTimePicker)
        Me.Controls.Add(Me.BHTextBox)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmZJZZ"
        Me.Text = "户间转账"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.ZHXXDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZHXXBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ZCZHComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ZCYETextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZRZHComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ZRYETextBox As System.Windows.Forms.TextBox
    Friend WithEvents JETextBox As System.Windows.Forms.TextBox
    Friend WithEvents JBRComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BMComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ZHXXDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZHXXBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrabeDexDataSet4 As drabeDex.drabeDexDataSet4
    Friend WithEvents ZHXXTableAdapter As drabeDex.drabeDexDataSet4TableAdapters.ZHXXTableAdapter
End Class
