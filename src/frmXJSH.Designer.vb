<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXJSH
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
        Dim CGXJDIDLabel As System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me._Label1_7 = New System.Windows.Forms.Label()
        Me._Label1_4 = New System.Windows.Forms.Label()
        Me._Label1_2 = New System.Windows.Forms.Label()
        Me._Label1_0 = New System.Windows.Forms.Label()
        Me.SHRComboBox = New System.Windows.Forms.ComboBox()
        Me.BHTextBox = New System.Windows.Forms.TextBox()
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DateOffDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.GYSTextBox = New System.Windows.Forms.TextBox()
        Me.BMTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeeTextBox = New System.Windows.Forms.TextBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.DrabeDexDataSet3 = New drabeDex.drabeDexDataSet3()
        Me.XJDYDDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XJDYDDTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.XJDYDDTableAdapter()
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager()
        Me.XJDYDDDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CGXJDIDLabel = New System.Windows.Forms.Label()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XJDYDDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XJDYDDDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CGXJDIDLabel
        '
        CGXJDIDLabel.AutoSize = True
        CGXJDIDLabel.Location = New System.Drawing.Point(19, 178)
        CGXJDIDLabel.Name = "CGXJDIDLabel"
        CGXJDIDLabel.Size = New System.Drawing.Size(41, 12)
        CGXJDIDLabel.TabIndex = 138
        CGXJDIDLabel.Text = "审核人"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(389, 228)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 160
        Me.Button1.Text = "撤销"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(297, 228)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 159
        Me.Button3.Text = "审核"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(483, 228)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 158
        Me.Button4.Text = "放弃"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(33, 150)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 157
        Me.Label1.Text = "状态"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(21, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 156
        Me.Label2.Text = "供应商"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(21, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 155
        Me.Label4.Text = "经办人"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(7, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 154
        Me.Label5.Text = "协助部门"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(33, 201)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 153
        Me.Label3.Text = "备注"
        '
        '_Label1_7
        '
        Me._Label1_7.AutoSize = True
        Me._Label1_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_7.Location = New System.Drawing.Point(319, 43)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(53, 12)
        Me._Label1_7.TabIndex = 152
        Me._Label1_7.Text = "截止时间"
        '
        '_Label1_4
        '
        Me._Label1_4.AutoSize = True
        Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_4.Location = New System.Drawing.Point(33, 15)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(29, 12)
        Me._Label1_4.TabIndex = 151
        Me._Label1_4.Text = "编号"
        '
        '_Label1_2
        '
        Me._Label1_2.AutoSize = True
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(9, 40)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(53, 12)
        Me._Label1_2.TabIndex = 150
        Me._Label1_2.Text = "询价日期"
        '
        '_Label1_0
        '
        Me._Label1_0.AutoSize = True
        Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(283, 96)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(89, 12)
        Me._Label1_0.TabIndex = 149
        Me._Label1_0.Text = "关联采购申请单"
        '
        'SHRComboBox
        '
        Me.SHRComboBox.FormattingEnabled = True
        Me.SHRComboBox.Location = New System.Drawing.Point(68, 175)
        Me.SHRComboBox.Name = "SHRComboBox"
        Me.SHRComboBox.Size = New System.Drawing.Size(200, 20)
        Me.SHRComboBox.TabIndex = 148
        '
        'BHTextBox
        '
        Me.BHTextBox.Location = New System.Drawing.Point(68, 12)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BHTextBox.TabIndex = 139
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(68, 39)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DateOnDateTimePicker.TabIndex = 140
        '
        'DateOffDateTimePicker
        '
        Me.DateOffDateTimePicker.Location = New System.Drawing.Point(378, 39)
        Me.DateOffDateTimePicker.Name = "DateOffDateTimePicker"
        Me.DateOffDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.DateOffDateTimePicker.TabIndex = 141
        '
        'GYSTextBox
        '
        Me.GYSTextBox.Location = New System.Drawing.Point(68, 66)
        Me.GYSTextBox.Name = "GYSTextBox"
        Me.GYSTextBox.Size = New System.Drawing.Size(200, 21)
        Me.GYSTextBox.TabIndex = 142
        '
        'BMTextBox
        '
        Me.BMTextBox.Location = New System.Drawing.Point(68, 93)
        Me.BMTextBox.Name = "BMTextBox"
        Me.BMTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BMTextBox.TabIndex = 143
        '
        'EmployeeTextBox
        '
        Me.EmployeeTextBox.Location = New System.Drawing.Point(68, 120)
        Me.EmployeeTextBox.Name = "EmployeeTextBox"
        Me.EmployeeTextBox.Size = New System.Drawing.Size(200, 21)
        Me.EmployeeTextBox.TabIndex = 144
        '
        'StatusTextBox
        '
        Me.StatusTextBox.Enabled = False
        Me.StatusTextBox.Location = New System.Drawing.Point(68, 147)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(200, 21)
        Me.StatusTextBox.TabIndex = 145
        '
        'DescriTextBox
        '
        Me.DescriTextBox.Location = New System.Drawing.Point(68, 201)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(510, 21)
        Me.DescriTextBox.TabIndex = 146
        '
        'DrabeDexDataSet3
        '
        Me.DrabeDexDataSet3.DataSetName = "drabeDexDataSet3"
        Me.DrabeDexDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XJDYDDBindingSource
        '
        Me.XJDYDDBindingSource.DataMember = "XJDYDD"
        Me.XJDYDDBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'XJDYDDTableAdapter
        '
        Me.XJDYDDTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CGDDNRTableAdapter = Nothing
        Me.TableAdapterManager.CGDDTableAdapter = Nothing
        Me.TableAdapterManager.CGHTTableAdapter = Nothing
        Me.TableAdapterManager.CGSQNRTableAdapter = Nothing
        Me.TableAdapterManager.CGSQTableAdapter = Nothing
        Me.TableAdapterManager.CGTHTableAdapter = Nothing
        Me.TableAdapterManager.CGXJDTableAdapter = Nothing
        Me.TableAdapterManager.CGXJNRTableAdapter = Nothing
        Me.TableAdapterManager.DHDNRTableAdapter = Nothing
        Me.TableAdapterManager.DHDTableAdapter = Nothing
        Me.TableAdapterManager.DQKCTableAdapter = Nothing
        Me.TableAdapterManager.GYSXZTableAdapter = Nothing
        Me.TableAdapterManager.KCZNRTableAdapter = Nothing
        Me.TableAdapterManager.KCZTableAdapter = Nothing
        Me.TableAdapterManager.LSXJNRTableAdapter = Nothing
        Me.TableAdapterManager.RKDNRTableAdapter = Nothing
        Me.TableAdapterManager.RKDTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.XJDYDDTableAdapter = Me.XJDYDDTableAdapter
        Me.TableAdapterManager.YFDTableAdapter = Nothing
        '
        'XJDYDDDataGridView
        '
        Me.XJDYDDDataGridView.AllowUserToAddRows = False
        Me.XJDYDDDataGridView.AutoGenerateColumns = False
        Me.XJDYDDDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.XJDYDDDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.XJDYDDDataGridView.DataSource = Me.XJDYDDBindingSource
        Me.XJDYDDDataGridView.Location = New System.Drawing.Point(378, 69)
        Me.XJDYDDDataGridView.Name = "XJDYDDDataGridView"
        Me.XJDYDDDataGridView.RowTemplate.Height = 23
        Me.XJDYDDDataGridView.Size = New System.Drawing.Size(200, 99)
        Me.XJDYDDDataGridView.TabIndex = 161
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DD"
        Me.DataGridViewTextBoxColumn3.HeaderText = "关联采购单"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'frmXJSH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(588, 257)
        Me.Controls.Add(Me.XJDYDDDataGridView)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me._Label1_7)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me.SHRComboBox)
        Me.Controls.Add(CGXJDIDLabel)
        Me.Controls.Add(Me.BHTextBox)
        Me.Controls.Add(Me.DateOnDateTimePicker)
        Me.Controls.Add(Me.DateOffDateTimePicker)
        Me.Controls.Add(Me.GYSTextBox)
        Me.Controls.Add(Me.BMTextBox)
        Me.Controls.Add(Me.EmployeeTextBox)
        Me.Controls.Add(Me.StatusTextBox)
        Me.Controls.Add(Me.DescriTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXJSH"
        Me.ShowIcon = False
        Me.Text = "审核"
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XJDYDDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XJDYDDDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Friend WithEvents SHRComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateOffDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents GYSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DrabeDexDataSet3 As drabeDex.drabeDexDataSet3
    Friend WithEvents XJDYDDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents XJDYDDTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.XJDYDDTableAdapter
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet3TableAdapters.TableAdapterManager
    Friend WithEvents XJDYDDDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
