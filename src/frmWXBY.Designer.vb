<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWXBY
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
        Me.DrabeDexDataSet = New drabeDex.drabeDexDataSet()
        Me.BYNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BXMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BYNRTableAdapter = New drabeDex.drabeDexDataSetTableAdapters.BYNRTableAdapter()
        Me.BXMTableAdapter = New drabeDex.drabeDexDataSetTableAdapters.BXMTableAdapter()
        Me.WXBYTableAdapter = New drabeDex.drabeDexDataSetTableAdapters.WXBYTableAdapter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BHTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CusBHTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MCTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EmployeeComboBox = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FKFSComboBox = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BYNRDataGridView = New System.Windows.Forms.DataGridView()
        Me.LXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumFee1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BXMDataGridView = New System.Windows.Forms.DataGridView()
        Me.LXDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MCDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.DrabeDexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BYNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BXMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BYNRDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BXMDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DrabeDexDataSet
        '
        Me.DrabeDexDataSet.DataSetName = "drabeDexDataSet"
        Me.DrabeDexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BYNRBindingSource
        '
        Me.BYNRBindingSource.DataMember = "BYNR"
        Me.BYNRBindingSource.DataSource = Me.DrabeDexDataSet
        '
        'BXMBindingSource
        '
        Me.BXMBindingSource.DataMember = "BXM"
        Me.BXMBindingSource.DataSource = Me.DrabeDexDataSet
        '
        'BYNRTableAdapter
        '
        Me.BYNRTableAdapter.ClearBeforeFill = True
        '
        'BXMTableAdapter
        '
        Me.BXMTableAdapter.ClearBeforeFill = True
        '
        'WXBYTableAdapter
        '
        Me.WXBYTableAdapter.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(800, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_20
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton1.Text = "新建"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "维修单号"
        '
        'BHTextBox
        '
        Me.BHTextBox.Location = New System.Drawing.Point(80, 58)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.[ReadOnly] = True
        Me.BHTextBox.Size = New System.Drawing.Size(150, 21)
        Me.BHTextBox.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(250, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "会员卡号"
        '
        'CusBHTextBox
        '
        Me.CusBHTextBox.Location = New System.Drawing.Point(318, 58)
        Me.CusBHTextBox.Name = "CusBHTextBox"
        Me.CusBHTextBox.Size = New System.Drawing.Size(150, 21)
        Me.CusBHTextBox.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(490, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "名称"
        '
        'MCTextBox
        '
        Me.MCTextBox.Location = New System.Drawing.Point(558, 58)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(150, 21)
        Me.MCTextBox.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "经办人"
        '
        'EmployeeComboBox
        '
        Me.EmployeeComboBox.FormattingEnabled = True
        Me.EmployeeComboBox.Location = New System.Drawing.Point(80, 88)
        Me.EmployeeComboBox.Name = "EmployeeComboBox"
        Me.EmployeeComboBox.Size = New System.Drawing.Size(150, 20)
        Me.EmployeeComboBox.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(250, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 12)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "日期"
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(318, 88)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(150, 21)
        Me.DateOnDateTimePicker.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(490, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 12)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "付款方式"
        '
        'FKFSComboBox
        '
        Me.FKFSComboBox.FormattingEnabled = True
        Me.FKFSComboBox.Location = New System.Drawing.Point(558, 88)
        Me.FKFSComboBox.Name = "FKFSComboBox"
        Me.FKFSComboBox.Size = New System.Drawing.Size(150, 20)
        Me.FKFSComboBox.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 12)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "备注"
        '
        'DescriTextBox
        '
        Me.DescriTextBox.Location = New System.Drawing.Point(80, 118)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(388, 21)
        Me.DescriTextBox.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(490, 122)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 12)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "金额"
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Location = New System.Drawing.Point(558, 118)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.[ReadOnly] = True
        Me.PriceTextBox.Size = New System.Drawing.Size(150, 21)
        Me.PriceTextBox.TabIndex = 17
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 148)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "添加配件"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(400, 148)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "添加项目"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'BYNRDataGridView
        '
        Me.BYNRDataGridView.AllowUserToAddRows = False
        Me.BYNRDataGridView.AllowUserToDeleteRows = False
        Me.BYNRDataGridView.AutoGenerateColumns = False
        Me.BYNRDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.BYNRDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BYNRDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LXDataGridViewTextBoxColumn, Me.MCDataGridViewTextBoxColumn, Me.PPDataGridViewTextBoxColumn, Me.XLDataGridViewTextBoxColumn, Me.SLDataGridViewTextBoxColumn, Me.DJDataGridViewTextBoxColumn, Me.SumFee1DataGridViewTextBoxColumn, Me.CKDataGridViewTextBoxColumn})
        Me.BYNRDataGridView.DataSource = Me.BYNRBindingSource
        Me.BYNRDataGridView.Location = New System.Drawing.Point(12, 178)
        Me.BYNRDataGridView.Name = "BYNRDataGridView"
        Me.BYNRDataGridView.[ReadOnly] = True
        Me.BYNRDataGridView.RowTemplate.Height = 23
        Me.BYNRDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BYNRDataGridView.Size = New System.Drawing.Size(380, 240)
        Me.BYNRDataGridView.TabIndex = 20
        '
        'LXDataGridViewTextBoxColumn
        '
        Me.LXDataGridViewTextBoxColumn.DataPropertyName = "LX"
        Me.LXDataGridViewTextBoxColumn.HeaderText = "类型"
        Me.LXDataGridViewTextBoxColumn.Name = "LXDataGridViewTextBoxColumn"
        Me.LXDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'MCDataGridViewTextBoxColumn
        '
        Me.MCDataGridViewTextBoxColumn.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn.HeaderText = "名称"
        Me.MCDataGridViewTextBoxColumn.Name = "MCDataGridViewTextBoxColumn"
        Me.MCDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'PPDataGridViewTextBoxColumn
        '
        Me.PPDataGridViewTextBoxColumn.DataPropertyName = "PP"
        Me.PPDataGridViewTextBoxColumn.HeaderText = "品牌"
        Me.PPDataGridViewTextBoxColumn.Name = "PPDataGridViewTextBoxColumn"
        Me.PPDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'XLDataGridViewTextBoxColumn
        '
        Me.XLDataGridViewTextBoxColumn.DataPropertyName = "XL"
        Me.XLDataGridViewTextBoxColumn.HeaderText = "规格"
        Me.XLDataGridViewTextBoxColumn.Name = "XLDataGridViewTextBoxColumn"
        Me.XLDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'SLDataGridViewTextBoxColumn
        '
        Me.SLDataGridViewTextBoxColumn.DataPropertyName = "SL"
        Me.SLDataGridViewTextBoxColumn.HeaderText = "数量"
        Me.SLDataGridViewTextBoxColumn.Name = "SLDataGridViewTextBoxColumn"
        Me.SLDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'DJDataGridViewTextBoxColumn
        '
        Me.DJDataGridViewTextBoxColumn.DataPropertyName = "DJ"
        Me.DJDataGridViewTextBoxColumn.HeaderText = "单价"
        Me.DJDataGridViewTextBoxColumn.Name = "DJDataGridViewTextBoxColumn"
        Me.DJDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'SumFee1DataGridViewTextBoxColumn
        '
        Me.SumFee1DataGridViewTextBoxColumn.DataPropertyName = "SumFee1"
        Me.SumFee1DataGridViewTextBoxColumn.HeaderText = "金额"
        Me.SumFee1DataGridViewTextBoxColumn.Name = "SumFee1DataGridViewTextBoxColumn"
        Me.SumFee1DataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'CKDataGridViewTextBoxColumn
        '
        Me.CKDataGridViewTextBoxColumn.DataPropertyName = "CK"
        Me.CKDataGridViewTextBoxColumn.HeaderText = "仓库"
        Me.CKDataGridViewTextBoxColumn.Name = "CKDataGridViewTextBoxColumn"
        Me.CKDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'BXMDataGridView
        '
        Me.BXMDataGridView.AllowUserToAddRows = False
        Me.BXMDataGridView.AllowUserToDeleteRows = False
        Me.BXMDataGridView.AutoGenerateColumns = False
        Me.BXMDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.BXMDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BXMDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LXDataGridViewTextBoxColumn1, Me.MCDataGridViewTextBoxColumn1, Me.PriceDataGridViewTextBoxColumn})
        Me.BXMDataGridView.DataSource = Me.BXMBindingSource
        Me.BXMDataGridView.Location = New System.Drawing.Point(400, 178)
        Me.BXMDataGridView.Name = "BXMDataGridView"
        Me.BXMDataGridView.[ReadOnly] = True
        Me.BXMDataGridView.RowTemplate.Height = 23
        Me.BXMDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BXMDataGridView.Size = New System.Drawing.Size(320, 240)
        Me.BXMDataGridView.TabIndex = 21
        '
        'LXDataGridViewTextBoxColumn1
        '
        Me.LXDataGridViewTextBoxColumn1.DataPropertyName = "LX"
        Me.LXDataGridViewTextBoxColumn1.HeaderText = "服务类型"
        Me.LXDataGridViewTextBoxColumn1.Name = "LXDataGridViewTextBoxColumn1"
        Me.LXDataGridViewTextBoxColumn1.[ReadOnly] = True
        '
        'MCDataGridViewTextBoxColumn1
        '
        Me.MCDataGridViewTextBoxColumn1.DataPropertyName = "MC"
        Me.MCDataGridViewTextBoxColumn1.HeaderText = "服务名称"
        Me.MCDataGridViewTextBoxColumn1.Name = "MCDataGridViewTextBoxColumn1"
        Me.MCDataGridViewTextBoxColumn1.[ReadOnly] = True
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "价格"
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        Me.PriceDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(647, 428)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "保存"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'frmWXBY
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(732, 462)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.BXMDataGridView)
        Me.Controls.Add(Me.BYNRDataGridView)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PriceTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DescriTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.FKFSComboBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DateOnDateTimePicker)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.EmployeeComboBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.MCTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CusBHTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BHTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmWXBY"
        Me.Text = "维修保养"
        CType(Me.DrabeDexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BYNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BXMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BYNRDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BXMDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DrabeDexDataSet As drabeDex.drabeDexDataSet
    Friend WithEvents BYNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BXMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BYNRTableAdapter As drabeDex.drabeDexDataSetTableAdapters.BYNRTableAdapter
    Friend WithEvents BXMTableAdapter As drabeDex.drabeDexDataSetTableAdapters.BXMTableAdapter
    Friend WithEvents WXBYTableAdapter As drabeDex.drabeDexDataSetTableAdapters.WXBYTableAdapter
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CusBHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EmployeeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FKFSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BYNRDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumFee1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BXMDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LXDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
