<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCGTH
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
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BHTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DYDDTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.HTBHTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GYSComboBox = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LXComboBox = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.JBRComboBox = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PriceTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BMComboBox = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CKComboBox = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.THFSComboBox = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.THYYComboBox = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.THNRDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CGTHDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DrabeDexDataSet3 = New drabeDex.drabeDexDataSet3()
        Me.CGTHBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CGTHTableAdapter = New drabeDex.drabeDexDataSet3TableAdapters.CGTHTableAdapter()
        Me.DrabeDexDataSet4 = New drabeDex.drabeDexDataSet4()
        Me.THNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.THNRTableAdapter = New drabeDex.drabeDexDataSet4TableAdapters.THNRTableAdapter()
        CType(Me.THNRDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CGTHDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CGTHBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.THNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(800, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripButton9})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton1.Text = "新建"
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton2.Text = "修改"
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.Name = "ToolStripButton9"
        '
        'TabControl1
        '
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(800, 545)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Name = "TabControl1"
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(792, 519)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "退货单"
        Me.TabPage1.UseVisualStyleBackColor = True
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.BHTextBox)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.DYDDTextBox)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.HTBHTextBox)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.DateOnDateTimePicker)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.GYSComboBox)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.LXComboBox)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.PhoneTextBox)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.JBRComboBox)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.PriceTextBox)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.BMComboBox)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.CKComboBox)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.AddressTextBox)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.THFSComboBox)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.THYYComboBox)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Name = "TabPage1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 15)
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.Text = "退货单号"
        Me.Label1.Name = "Label1"
        '
        'BHTextBox
        '
        Me.BHTextBox.Location = New System.Drawing.Point(85, 12)
        Me.BHTextBox.Size = New System.Drawing.Size(180, 21)
        Me.BHTextBox.TabIndex = 1
        Me.BHTextBox.Enabled = False
        Me.BHTextBox.Name = "BHTextBox"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(280, 15)
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.Text = "对应订单"
        Me.Label2.Name = "Label2"
        '
        'DYDDTextBox
        '
        Me.DYDDTextBox.Location = New System.Drawing.Point(350, 12)
        Me.DYDDTextBox.Size = New System.Drawing.Size(180, 21)
        Me.DYDDTextBox.TabIndex = 2
        Me.DYDDTextBox.Enabled = False
        Me.DYDDTextBox.Name = "DYDDTextBox"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(545, 15)
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.Text = "合同编号"
        Me.Label3.Name = "Label3"
        '
        'HTBHTextBox
        '
        Me.HTBHTextBox.Location = New System.Drawing.Point(605, 12)
        Me.HTBHTextBox.Size = New System.Drawing.Size(180, 21)
        Me.HTBHTextBox.TabIndex = 3
        Me.HTBHTextBox.Enabled = False
        Me.HTBHTextBox.Name = "HTBHTextBox"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 45)
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.Text = "退货时间"
        Me.Label4.Name = "Label4"
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(85, 42)
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(180, 21)
        Me.DateOnDateTimePicker.TabIndex = 4
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(280, 45)
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.Text = "供应商"
        Me.Label5.Name = "Label5"
        '
        'GYSComboBox
        '
        Me.GYSComboBox.Location = New System.Drawing.Point(350, 42)
        Me.GYSComboBox.Size = New System.Drawing.Size(180, 20)
        Me.GYSComboBox.TabIndex = 5
        Me.GYSComboBox.Name = "GYSComboBox"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(545, 45)
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.Text = "采购类型"
        Me.Label6.Name = "Label6"
        '
        'LXComboBox
        '
        Me.LXComboBox.Location = New System.Drawing.Point(605, 42)
        Me.LXComboBox.Size = New System.Drawing.Size(180, 20)
        Me.LXComboBox.TabIndex = 6
        Me.LXComboBox.Name = "LXComboBox"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 75)
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.Text = "联系电话"
        Me.Label7.Name = "Label7"
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.Location = New System.Drawing.Point(85, 72)
        Me.PhoneTextBox.Size = New System.Drawing.Size(180, 21)
        Me.PhoneTextBox.TabIndex = 7
        Me.PhoneTextBox.Name = "PhoneTextBox"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(280, 75)
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.Text = "经办人"
        Me.Label8.Name = "Label8"
        '
        'JBRComboBox
        '
        Me.JBRComboBox.Location = New System.Drawing.Point(350, 72)
        Me.JBRComboBox.Size = New System.Drawing.Size(180, 20)
        Me.JBRComboBox.TabIndex = 8
        Me.JBRComboBox.Name = "JBRComboBox"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(545, 75)
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.Text = "金额"
        Me.Label9.Name = "Label9"
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Location = New System.Drawing.Point(605, 72)
        Me.PriceTextBox.Size = New System.Drawing.Size(180, 21)
        Me.PriceTextBox.TabIndex = 9
        Me.PriceTextBox.Name = "PriceTextBox"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(15, 105)
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.Text = "部门"
        Me.Label10.Name = "Label10"
        '
        'BMComboBox
        '
        Me.BMComboBox.Location = New System.Drawing.Point(85, 102)
        Me.BMComboBox.Size = New System.Drawing.Size(180, 20)
        Me.BMComboBox.TabIndex = 10
        Me.BMComboBox.Name = "BMComboBox"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(280, 105)
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.Text = "仓库"
        Me.Label11.Name = "Label11"
        '
        'CKComboBox
        '
        Me.CKComboBox.Location = New System.Drawing.Point(350, 102)
        Me.CKComboBox.Size = New System.Drawing.Size(180, 20)
        Me.CKComboBox.TabIndex = 11
        Me.CKComboBox.Name = "CKComboBox"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(545, 105)
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.Text = "地址"
        Me.Label12.Name = "Label12"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Location = New System.Drawing.Point(605, 102)
        Me.AddressTextBox.Size = New System.Drawing.Size(180, 21)
        Me.AddressTextBox.TabIndex = 12
        Me.AddressTextBox.Name = "AddressTextBox"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 135)
        Me.Label13.Size = New System.Drawing.Size(53, 12)
        Me.Label13.Text = "退货方式"
        Me.Label13.Name = "Label13"
        '
        'THFSComboBox
        '
        Me.THFSComboBox.Location = New System.Drawing.Point(85, 132)
        Me.THFSComboBox.Size = New System.Drawing.Size(180, 20)
        Me.THFSComboBox.TabIndex = 13
        Me.THFSComboBox.Name = "THFSComboBox"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(280, 135)
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.Text = "退货原因"
        Me.Label14.Name = "Label14"
        '
        'THYYComboBox
        '
        Me.THYYComboBox.Location = New System.Drawing.Point(350, 132)
        Me.THYYComboBox.Size = New System.Drawing.Size(180, 20)
        Me.THYYComboBox.TabIndex = 14
        Me.THYYComboBox.Name = "THYYComboBox"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(15, 165)
        Me.Label15.Size = New System.Drawing.Size(53, 12)
        Me.Label15.Text = "备注"
        Me.Label15.Name = "Label15"
        '
        'DescriTextBox
        '
        Me.DescriTextBox.Location = New System.Drawing.Point(85, 162)
        Me.DescriTextBox.Size = New System.Drawing.Size(700, 21)
        Me.DescriTextBox.TabIndex = 15
        Me.DescriTextBox.Name = "DescriTextBox"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(85, 192)
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "选择订单"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        Me.Button5.Name = "Button5"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(380, 192)
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        Me.Button1.Name = "Button1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(465, 192)
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "取消"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        Me.Button2.Name = "Button2"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(380, 192)
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        Me.Button4.Name = "Button4"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(465, 192)
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "取消"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        Me.Button3.Name = "Button3"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(6, 225)
        Me.GroupBox1.Size = New System.Drawing.Size(780, 288)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "退货内容"
        Me.GroupBox1.Controls.Add(Me.THNRDataGridView)
        Me.GroupBox1.Controls.Add(Me.ToolStrip2)
        Me.GroupBox1.Name = "GroupBox1"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip2.Location = New System.Drawing.Point(3, 17)
        Me.ToolStrip2.Size = New System.Drawing.Size(774, 25)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton10})
        Me.ToolStrip2.Name = "ToolStrip2"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton4.Text = "添加"
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton10.Text = "修改"
        Me.ToolStripButton10.Name = "ToolStripButton10"
        '
        'THNRDataGridView
        '
        Me.THNRDataGridView.AllowUserToAddRows = False
        Me.THNRDataGridView.AllowUserToDeleteRows = False
        Me.THNRDataGridView.AutoGenerateColumns = False
        Me.THNRDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.THNRDataGridView.DataSource = Me.THNRBindingSource
        Me.THNRDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.THNRDataGridView.Location = New System.Drawing.Point(3, 42)
        Me.THNRDataGridView.ReadOnly = True
        Me.THNRDataGridView.Size = New System.Drawing.Size(774, 243)
        Me.THNRDataGridView.TabIndex = 1
        Me.THNRDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.THNRDataGridView.Name = "THNRDataGridView"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "THNRID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "THNRID"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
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
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SL"
        Me.DataGridViewTextBoxColumn6.HeaderText = "数量"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn7.HeaderText = "金额"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(792, 519)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "退货单列表"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabPage2.Controls.Add(Me.CGTHDataGridView)
        Me.TabPage2.Name = "TabPage2"
        '
        'CGTHDataGridView
        '
        Me.CGTHDataGridView.AllowUserToAddRows = False
        Me.CGTHDataGridView.AllowUserToDeleteRows = False
        Me.CGTHDataGridView.AutoGenerateColumns = False
        Me.CGTHDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CGTHDataGridView.DataSource = Me.CGTHBindingSource
        Me.CGTHDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CGTHDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.CGTHDataGridView.ReadOnly = True
        Me.CGTHDataGridView.Size = New System.Drawing.Size(786, 513)
        Me.CGTHDataGridView.TabIndex = 0
        Me.CGTHDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.CGTHDataGridView.Name = "CGTHDataGridView"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CGTHID"
        Me.DataGridViewTextBoxColumn8.HeaderText = "CGTHID"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn9.HeaderText = "退货单号"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "DateOn"
        Me.DataGridViewTextBoxColumn10.HeaderText = "退货时间"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "MC"
        Me.DataGridViewTextBoxColumn11.HeaderText = "供应商"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "CK"
        Me.DataGridViewTextBoxColumn12.HeaderText = "仓库"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Employee"
        Me.DataGridViewTextBoxColumn13.HeaderText = "经办人"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn14.HeaderText = "状态"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Descri"
        Me.DataGridViewTextBoxColumn15.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DrabeDexDataSet3
        '
        Me.DrabeDexDataSet3.DataSetName = "drabeDexDataSet3"
        Me.DrabeDexDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CGTHBindingSource
        '
        Me.CGTHBindingSource.DataMember = "CGTH"
        Me.CGTHBindingSource.DataSource = Me.DrabeDexDataSet3
        '
        'CGTHTableAdapter
        '
        Me.CGTHTableAdapter.ClearBeforeFill = True
        '
        'DrabeDexDataSet4
        '
        Me.DrabeDexDataSet4.DataSetName = "drabeDexDataSet4"
        Me.DrabeDexDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'THNRBindingSource
        '
        Me.THNRBindingSource.DataMember = "THNR"
        Me.THNRBindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'THNRTableAdapter
        '
        Me.THNRTableAdapter.ClearBeforeFill = True
        '
        'frmCGTH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 570)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmCGTH"
        Me.Text = "采购退货"
        CType(Me.THNRDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CGTHDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CGTHBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.THNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DYDDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HTBHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GYSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LXComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents JBRComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents BMComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CKComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents THFSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents THYYComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents THNRDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CGTHDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrabeDexDataSet3 As drabeDex.drabeDexDataSet3
    Friend WithEvents CGTHBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CGTHTableAdapter As drabeDex.drabeDexDataSet3TableAdapters.CGTHTableAdapter
    Friend WithEvents DrabeDexDataSet4 As drabeDex.drabeDexDataSet4
    Friend WithEvents THNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents THNRTableAdapter As drabeDex.drabeDexDataSet4TableAdapters.THNRTableAdapter
End Class
