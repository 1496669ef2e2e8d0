<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTS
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
        Me.TSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TSTableAdapter = New drabeDex.drabeDexDataSetTableAdapters.TSTableAdapter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CustomerNumberTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TSSJDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TSYGTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TSNRTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.EmployeeComboBox = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SLSJDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CLJGTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.KHYJTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SPYJTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.TSIDTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TSDataGridView = New System.Windows.Forms.DataGridView()
        Me.CustomerNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSNRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSYGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSSJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmployeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SLSJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLJGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KHYJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPYJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DrabeDexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DrabeDexDataSet
        '
        Me.DrabeDexDataSet.DataSetName = "drabeDexDataSet"
        Me.DrabeDexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TSBindingSource
        '
        Me.TSBindingSource.DataMember = "TS"
        Me.TSBindingSource.DataSource = Me.DrabeDexDataSet
        '
        'TSTableAdapter
        '
        Me.TSTableAdapter.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton8, Me.ToolStripButton9})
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
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton2.Text = "修改"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'CustomerNumberTextBox
        '
        Me.CustomerNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TSBindingSource, "CustomerNumber", True))
        Me.CustomerNumberTextBox.Location = New System.Drawing.Point(80, 58)
        Me.CustomerNumberTextBox.Name = "CustomerNumberTextBox"
        Me.CustomerNumberTextBox.Size = New System.Drawing.Size(150, 21)
        Me.CustomerNumberTextBox.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(250, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "投诉时间"
        '
        'TSSJDateTimePicker
        '
        Me.TSSJDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TSBindingSource, "TSSJ", True))
        Me.TSSJDateTimePicker.Location = New System.Drawing.Point(318, 58)
        Me.TSSJDateTimePicker.Name = "TSSJDateTimePicker"
        Me.TSSJDateTimePicker.Size = New System.Drawing.Size(150, 21)
        Me.TSSJDateTimePicker.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(490, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "被投诉员工"
        '
        'TSYGTextBox
        '
        Me.TSYGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TSBindingSource, "TSYG", True))
        Me.TSYGTextBox.Location = New System.Drawing.Point(570, 58)
        Me.TSYGTextBox.Name = "TSYGTextBox"
        Me.TSYGTextBox.Size = New System.Drawing.Size(150, 21)
        Me.TSYGTextBox.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "投诉内容"
        '
        'TSNRTextBox
        '
        Me.TSNRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TSBindingSource, "TSNR", True))
        Me.TSNRTextBox.Location = New System.Drawing.Point(80, 88)
        Me.TSNRTextBox.Name = "TSNRTextBox"
        Me.TSNRTextBox.Size = New System.Drawing.Size(640, 21)
        Me.TSNRTextBox.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 12)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "受理人"
        '
        'EmployeeComboBox
        '
        Me.EmployeeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TSBindingSource, "Employee", True))
        Me.EmployeeComboBox.FormattingEnabled = True
        Me.EmployeeComboBox.Location = New System.Drawing.Point(80, 118)
        Me.EmployeeComboBox.Name = "EmployeeComboBox"
        Me.EmployeeComboBox.Size = New System.Drawing.Size(150, 20)
        Me.EmployeeComboBox.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(250, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 12)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "受理时间"
        '
        'SLSJDateTimePicker
        '
        Me.SLSJDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TSBindingSource, "SLSJ", True))
        Me.SLSJDateTimePicker.Location = New System.Drawing.Point(318, 118)
        Me.SLSJDateTimePicker.Name = "SLSJDateTimePicker"
        Me.SLSJDateTimePicker.Size = New System.Drawing.Size(150, 21)
        Me.SLSJDateTimePicker.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(490, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 12)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "处理结果"
        '
        'CLJGTextBox
        '
        Me.CLJGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TSBindingSource, "CLJG", True))
        Me.CLJGTextBox.Location = New System.Drawing.Point(570, 118)
        Me.CLJGTextBox.Name = "CLJGTextBox"
        Me.CLJGTextBox.Size = New System.Drawing.Size(150, 21)
        Me.CLJGTextBox.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 12)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "客户意见"
        '
        'KHYJTextBox
        '
        Me.KHYJTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TSBindingSource, "KHYJ", True))
        Me.KHYJTextBox.Location = New System.Drawing.Point(80, 148)
        Me.KHYJTextBox.Name = "KHYJTextBox"
        Me.KHYJTextBox.Size = New System.Drawing.Size(150, 21)
        Me.KHYJTextBox.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(250, 152)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 12)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "审批意见"
        '
        'SPYJTextBox
        '
        Me.SPYJTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TSBindingSource, "SPYJ", True))
        Me.SPYJTextBox.Location = New System.Drawing.Point(318, 148)
        Me.SPYJTextBox.Name = "SPYJTextBox"
        Me.SPYJTextBox.Size = New System.Drawing.Size(150, 21)
        Me.SPYJTextBox.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(490, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 12)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "备注"
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TSBindingSource, "Descri", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(570, 148)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(150, 21)
        Me.DescriTextBox.TabIndex = 21
        '
        'TSIDTextBox
        '
        Me.TSIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TSBindingSource, "TSID", True))
        Me.TSIDTextBox.Location = New System.Drawing.Point(12, 178)
        Me.TSIDTextBox.Name = "TSIDTextBox"
        Me.TSIDTextBox.Size = New System.Drawing.Size(40, 21)
        Me.TSIDTextBox.TabIndex = 22
        Me.TSIDTextBox.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(480, 176)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(561, 176)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "放弃"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(480, 176)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(561, 176)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 26
        Me.Button3.Text = "放弃"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TSDataGridView
        '
        Me.TSDataGridView.AllowUserToAddRows = False
        Me.TSDataGridView.AllowUserToDeleteRows = False
        Me.TSDataGridView.AutoGenerateColumns = False
        Me.TSDataGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.TSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerNumberDataGridViewTextBoxColumn, Me.TSNRDataGridViewTextBoxColumn, Me.TSYGDataGridViewTextBoxColumn, Me.TSSJDataGridViewTextBoxColumn, Me.EmployeeDataGridViewTextBoxColumn, Me.SLSJDataGridViewTextBoxColumn, Me.CLJGDataGridViewTextBoxColumn, Me.KHYJDataGridViewTextBoxColumn, Me.SPYJDataGridViewTextBoxColumn, Me.DescriDataGridViewTextBoxColumn})
        Me.TSDataGridView.DataSource = Me.TSBindingSource
        Me.TSDataGridView.Location = New System.Drawing.Point(12, 208)
        Me.TSDataGridView.Name = "TSDataGridView"
        Me.TSDataGridView.[ReadOnly] = True
        Me.TSDataGridView.RowTemplate.Height = 23
        Me.TSDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TSDataGridView.Size = New System.Drawing.Size(720, 230)
        Me.TSDataGridView.TabIndex = 27
        '
        'CustomerNumberDataGridViewTextBoxColumn
        '
        Me.CustomerNumberDataGridViewTextBoxColumn.DataPropertyName = "CustomerNumber"
        Me.CustomerNumberDataGridViewTextBoxColumn.HeaderText = "会员卡号"
        Me.CustomerNumberDataGridViewTextBoxColumn.Name = "CustomerNumberDataGridViewTextBoxColumn"
        Me.CustomerNumberDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'TSNRDataGridViewTextBoxColumn
        '
        Me.TSNRDataGridViewTextBoxColumn.DataPropertyName = "TSNR"
        Me.TSNRDataGridViewTextBoxColumn.HeaderText = "投诉内容"
        Me.TSNRDataGridViewTextBoxColumn.Name = "TSNRDataGridViewTextBoxColumn"
        Me.TSNRDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'TSYGDataGridViewTextBoxColumn
        '
        Me.TSYGDataGridViewTextBoxColumn.DataPropertyName = "TSYG"
        Me.TSYGDataGridViewTextBoxColumn.HeaderText = "被投诉员工"
        Me.TSYGDataGridViewTextBoxColumn.Name = "TSYGDataGridViewTextBoxColumn"
        Me.TSYGDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'TSSJDataGridViewTextBoxColumn
        '
        Me.TSSJDataGridViewTextBoxColumn.DataPropertyName = "TSSJ"
        Me.TSSJDataGridViewTextBoxColumn.HeaderText = "投诉时间"
        Me.TSSJDataGridViewTextBoxColumn.Name = "TSSJDataGridViewTextBoxColumn"
        Me.TSSJDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'EmployeeDataGridViewTextBoxColumn
        '
        Me.EmployeeDataGridViewTextBoxColumn.DataPropertyName = "Employee"
        Me.EmployeeDataGridViewTextBoxColumn.HeaderText = "受理人"
        Me.EmployeeDataGridViewTextBoxColumn.Name = "EmployeeDataGridViewTextBoxColumn"
        Me.EmployeeDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'SLSJDataGridViewTextBoxColumn
        '
        Me.SLSJDataGridViewTextBoxColumn.DataPropertyName = "SLSJ"
        Me.SLSJDataGridViewTextBoxColumn.HeaderText = "受理时间"
        Me.SLSJDataGridViewTextBoxColumn.Name = "SLSJDataGridViewTextBoxColumn"
        Me.SLSJDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'CLJGDataGridViewTextBoxColumn
        '
        Me.CLJGDataGridViewTextBoxColumn.DataPropertyName = "CLJG"
        Me.CLJGDataGridViewTextBoxColumn.HeaderText = "处理结果"
        Me.CLJGDataGridViewTextBoxColumn.Name = "CLJGDataGridViewTextBoxColumn"
        Me.CLJGDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'KHYJDataGridViewTextBoxColumn
        '
        Me.KHYJDataGridViewTextBoxColumn.DataPropertyName = "KHYJ"
        Me.KHYJDataGridViewTextBoxColumn.HeaderText = "客户意见"
        Me.KHYJDataGridViewTextBoxColumn.Name = "KHYJDataGridViewTextBoxColumn"
        Me.KHYJDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'SPYJDataGridViewTextBoxColumn
        '
        Me.SPYJDataGridViewTextBoxColumn.DataPropertyName = "SPYJ"
        Me.SPYJDataGridViewTextBoxColumn.HeaderText = "审批意见"
        Me.SPYJDataGridViewTextBoxColumn.Name = "SPYJDataGridViewTextBoxColumn"
        Me.SPYJDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'DescriDataGridViewTextBoxColumn
        '
        Me.DescriDataGridViewTextBoxColumn.DataPropertyName = "Descri"
        Me.DescriDataGridViewTextBoxColumn.HeaderText = "备注"
        Me.DescriDataGridViewTextBoxColumn.Name = "DescriDataGridViewTextBoxColumn"
        Me.DescriDataGridViewTextBoxColumn.[ReadOnly] = True
        '
        'frmTS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 450)
        Me.Controls.Add(Me.TSDataGridView)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TSIDTextBox)
        Me.Controls.Add(Me.DescriTextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.SPYJTextBox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.KHYJTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CLJGTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.SLSJDateTimePicker)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.EmployeeComboBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TSNRTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TSYGTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TSSJDateTimePicker)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CustomerNumberTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmTS"
        Me.Text = "会员投诉"
        CType(Me.DrabeDexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DrabeDexDataSet As drabeDex.drabeDexDataSet
    Friend WithEvents TSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TSTableAdapter As drabeDex.drabeDexDataSetTableAdapters.TSTableAdapter
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CustomerNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TSSJDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TSYGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TSNRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents EmployeeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SLSJDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CLJGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents KHYJTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SPYJTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TSIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TSDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CustomerNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSNRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSYGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSSJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmployeeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLSJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLJGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KHYJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SPYJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
