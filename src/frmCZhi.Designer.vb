<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCZhi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 必需的设计器变量。
    ''' </summary>
    ''' <remarks></remarks>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' 清理所有正在使用的资源。
    ''' </summary>
    ''' <remarks></remarks>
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

    '注意:以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CustomerNumberLabel As System.Windows.Forms.Label
        Dim CustomerNameLabel As System.Windows.Forms.Label
        Dim JF1Label As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim DateOnLabel As System.Windows.Forms.Label
        Dim EmployeeLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim JELabel As System.Windows.Forms.Label
        Dim SumFeeLabel As System.Windows.Forms.Label
        Dim ZHLabel As System.Windows.Forms.Label
        Dim ZHMXIDLabel As System.Windows.Forms.Label
        Dim SKJLIDLabel As System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CustomerNumberTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerNameTextBox = New System.Windows.Forms.TextBox()
        Me.JF1TextBox = New System.Windows.Forms.TextBox()
        Me.JFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet6 = New drabeDex.drabeDexDataSet6()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DateOnDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.JETextBox = New System.Windows.Forms.TextBox()
        Me.CZJLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SumFeeTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CZJLTableAdapter = New drabeDex.drabeDexDataSet6TableAdapters.CZJLTableAdapter()
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager()
        Me.JFTableAdapter = New drabeDex.drabeDexDataSet6TableAdapters.JFTableAdapter()
        Me.SKJLTableAdapter = New drabeDex.drabeDexDataSet6TableAdapters.SKJLTableAdapter()
        Me.DrabeDexDataSet4 = New drabeDex.drabeDexDataSet4()
        Me.ZHXXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZHXXTableAdapter = New drabeDex.drabeDexDataSet4TableAdapters.ZHXXTableAdapter()
        Me.TableAdapterManager1 = New drabeDex.drabeDexDataSet4TableAdapters.TableAdapterManager()
        Me.ZHMXTableAdapter = New drabeDex.drabeDexDataSet4TableAdapters.ZHMXTableAdapter()
        Me.ZHComboBox = New System.Windows.Forms.ComboBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ZHMXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZHMXIDTextBox = New System.Windows.Forms.TextBox()
        Me.SKJLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SKJLIDTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        CustomerNumberLabel = New System.Windows.Forms.Label()
        CustomerNameLabel = New System.Windows.Forms.Label()
        JF1Label = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        DateOnLabel = New System.Windows.Forms.Label()
        EmployeeLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        JELabel = New System.Windows.Forms.Label()
        SumFeeLabel = New System.Windows.Forms.Label()
        ZHLabel = New System.Windows.Forms.Label()
        ZHMXIDLabel = New System.Windows.Forms.Label()
        SKJLIDLabel = New System.Windows.Forms.Label()
        CType(Me.JFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CZJLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZHXXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZHMXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SKJLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomerNumberLabel
        '
        CustomerNumberLabel.AutoSize = True
        CustomerNumberLabel.Location = New System.Drawing.Point(11, 15)
        CustomerNumberLabel.Name = "CustomerNumberLabel"
        CustomerNumberLabel.Size = New System.Drawing.Size(53, 12)
        CustomerNumberLabel.TabIndex = 22
        CustomerNumberLabel.Text = "会员卡号"
        '
        'CustomerNameLabel
        '
        CustomerNameLabel.AutoSize = True
        CustomerNameLabel.Location = New System.Drawing.Point(267, 15)
        CustomerNameLabel.Name = "CustomerNameLabel"
        CustomerNameLabel.Size = New System.Drawing.Size(53, 12)
        CustomerNameLabel.TabIndex = 24
        CustomerNameLabel.Text = "会员名称"
        '
        'JF1Label
        '
        JF1Label.AutoSize = True
        JF1Label.Location = New System.Drawing.Point(11, 42)
        JF1Label.Name = "JF1Label"
        JF1Label.Size = New System.Drawing.Size(53, 12)
        JF1Label.TabIndex = 26
        JF1Label.Text = "账户余额"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(11, 69)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(53, 12)
        Label1.TabIndex = 30
        Label1.Text = "充值金额"
        '
        'DateOnLabel
        '
        DateOnLabel.AutoSize = True
        DateOnLabel.Location = New System.Drawing.Point(11, 100)
        DateOnLabel.Name = "DateOnLabel"
        DateOnLabel.Size = New System.Drawing.Size(53, 12)
        DateOnLabel.TabIndex = 32
        DateOnLabel.Text = "充值时间"
        '
        'EmployeeLabel
        '
        EmployeeLabel.AutoSize = True
        EmployeeLabel.Location = New System.Drawing.Point(267, 100)
        EmployeeLabel.Name = "EmployeeLabel"
        EmployeeLabel.Size = New System.Drawing.Size(41, 12)
        EmployeeLabel.TabIndex = 34
        EmployeeLabel.Text = "经办人"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(11, 126)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 36
        DescriLabel.Text = "备注"
        '
        'JELabel
        '
        JELabel.AutoSize = True
        JELabel.Location = New System.Drawing.Point(184, 207)
        JELabel.Name = "JELabel"
        JELabel.Size = New System.Drawing.Size(23, 12)
        JELabel.TabIndex = 38
        JELabel.Text = "JE:"
        '
        'SumFeeLabel
        '
        SumFeeLabel.AutoSize = True
        SumFeeLabel.Location = New System.Drawing.Point(8, 207)
        SumFeeLabel.Name = "SumFeeLabel"
        SumFeeLabel.Size = New System.Drawing.Size(53, 12)
        SumFeeLabel.TabIndex = 39
        SumFeeLabel.Text = "Sum Fee:"
        '
        'ZHLabel
        '
        ZHLabel.AutoSize = True
        ZHLabel.Location = New System.Drawing.Point(291, 42)
        ZHLabel.Name = "ZHLabel"
        ZHLabel.Size = New System.Drawing.Size(29, 12)
        ZHLabel.TabIndex = 41
        ZHLabel.Text = "账户"
        '
        'ZHMXIDLabel
        '
        ZHMXIDLabel.AutoSize = True
        ZHMXIDLabel.Location = New System.Drawing.Point(14, 234)
        ZHMXIDLabel.Name = "ZHMXIDLabel"
        ZHMXIDLabel.Size = New System.Drawing.Size(47, 12)
        ZHMXIDLabel.TabIndex = 43
        ZHMXIDLabel.Text = "ZHMXID:"
        '
        'SKJLIDLabel
        '
        SKJLIDLabel.AutoSize = True
        SKJLIDLabel.Location = New System.Drawing.Point(14, 261)
        SKJLIDLabel.Name = "SKJLIDLabel"
        SKJLIDLabel.Size = New System.Drawing.Size(47, 12)
        SKJLIDLabel.TabIndex = 44
        SKJLIDLabel.Text = "SKJLID:"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(427, 160)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(73, 29)
        Me.Button2.TabIndex = 29
        Me.Button2.Text = "离开"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(332, 160)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(73, 29)
        Me.Button1.TabIndex = 28
        Me.Button1.Text = "确定"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CustomerNumberTextBox
        '
        Me.CustomerNumberTextBox.Location = New System.Drawing.Point(76, 12)
        Me.CustomerNumberTextBox.Name = "CustomerNumberTextBox"
        Me.CustomerNumberTextBox.Size = New System.Drawing.Size(183, 21)
        Me.CustomerNumberTextBox.TabIndex = 23
        '
        'CustomerNameTextBox
        '
        Me.CustomerNameTextBox.Enabled = False
        Me.CustomerNameTextBox.Location = New System.Drawing.Point(332, 12)
        Me.CustomerNameTextBox.Name = "CustomerNameTextBox"
        Me.CustomerNameTextBox.Size = New System.Drawing.Size(183, 21)
        Me.CustomerNameTextBox.TabIndex = 25
        '
        'JF1TextBox
        '
        Me.JF1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JFBindingSource, "ZHYE", True))
        Me.JF1TextBox.Enabled = False
        Me.JF1TextBox.Location = New System.Drawing.Point(76, 39)
        Me.JF1TextBox.Name = "JF1TextBox"
        Me.JF1TextBox.Size = New System.Drawing.Size(183, 21)
        Me.JF1TextBox.TabIndex = 27
        Me.JF1TextBox.Text = "0"
        '
        'JFBindingSource
        '
        Me.JFBindingSource.DataMember = "JF"
        Me.JFBindingSource.DataSource = Me.DrabeDexDataSet6
        '
        'DrabeDexDataSet6
        '
        Me.DrabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.DrabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox1
        '
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox1.Location = New System.Drawing.Point(76, 66)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(183, 21)
        Me.TextBox1.TabIndex = 31
        Me.TextBox1.Text = "0"
        '
        'DateOnDateTimePicker
        '
        Me.DateOnDateTimePicker.Location = New System.Drawing.Point(76, 96)
        Me.DateOnDateTimePicker.Name = "DateOnDateTimePicker"
        Me.DateOnDateTimePicker.Size = New System.Drawing.Size(183, 21)
        Me.DateOnDateTimePicker.TabIndex = 33
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(328, 97)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(186, 20)
        Me.ComboBox1.TabIndex = 35
        '
        'DescriTextBox
        '
        Me.DescriTextBox.Location = New System.Drawing.Point(76, 123)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(439, 21)
        Me.DescriTextBox.TabIndex = 37
        '
        'JETextBox
        '
        Me.JETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CZJLBindingSource, "JE", True))
        Me.JETextBox.Location = New System.Drawing.Point(208, 204)
        Me.JETextBox.Name = "JETextBox"
        Me.JETextBox.Size = New System.Drawing.Size(100, 21)
        Me.JETextBox.TabIndex = 39
        '
        'CZJLBindingSource
        '
        Me.CZJLBindingSource.DataMember = "CZJL"
        Me.CZJLBindingSource.DataSource = Me.DrabeDexDataSet6
        '
        'SumFeeTextBox
        '
        Me.SumFeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JFBindingSource, "SumFee", True))
        Me.SumFeeTextBox.Location = New System.Drawing.Point(67, 204)
        Me.SumFeeTextBox.Name = "SumFeeTextBox"
        Me.SumFeeTextBox.Size = New System.Drawing.Size(100, 21)
        Me.SumFeeTextBox.TabIndex = 40
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(235, 160)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(73, 29)
        Me.Button3.TabIndex = 41
        Me.Button3.Text = "修改密码"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'CZJLTableAdapter
        '
        Me.CZJLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CusTableAdapter = Nothing
        Me.TableAdapterManager.CZJLTableAdapter = Me.CZJLTableAdapter
        Me.TableAdapterManager.HireghNRTableAdapter = Nothing
        Me.TableAdapterManager.JFTableAdapter = Me.JFTableAdapter
        Me.TableAdapterManager.JFXFTableAdapter = Nothing
        Me.TableAdapterManager.LXJLTableAdapter = Nothing
        Me.TableAdapterManager.SKJLTableAdapter = Me.SKJLTableAdapter
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.YSTableAdapter = Nothing
        '
        'JFTableAdapter
        '
        Me.JFTableAdapter.ClearBeforeFill = True
        '
        'SKJLTableAdapter
        '
        Me.SKJLTableAdapter.ClearBeforeFill = True
        '
        'DrabeDexDataSet4
        '
        Me.DrabeDexDataSet4.DataSetName = "drabeDexDataSet4"
        Me.DrabeDexDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ZHXXBindingSource
        '
        Me.ZHXXBindingSource.DataMember = "ZHXX"
        Me.ZHXXBindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'ZHXXTableAdapter
        '
        Me.ZHXXTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.CGTHTableAdapter = Nothing
        Me.TableAdapterManager1.CKDNRTableAdapter = Nothing
        Me.TableAdapterManager1.CKDTableAdapter = Nothing
        Me.TableAdapterManager1.FKDNRTableAdapter = Nothing
        Me.TableAdapterManager1.FKDTableAdapter = Nothing
        Me.TableAdapterManager1.LSDDTableAdapter = Nothing
        Me.TableAdapterManager1.LSNRTableAdapter = Nothing
        Me.TableAdapterManager1.THNRTableAdapter = Nothing
        Me.TableAdapterManager1.TKDTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = drabeDex.drabeDexDataSet4TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.YUFDTableAdapter = Nothing
        Me.TableAdapterManager1.ZHMXTableAdapter = Me.ZHMXTableAdapter
        Me.TableAdapterManager1.ZHXXTableAdapter = Me.ZHXXTableAdapter
        Me.TableAdapterManager1.ZJRZTableAdapter = Nothing
        '
        'ZHMXTableAdapter
        '
        Me.ZHMXTableAdapter.ClearBeforeFill = True
        '
        'ZHComboBox
        '
        Me.ZHComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHXXBindingSource, "ZH", True))
        Me.ZHComboBox.FormattingEnabled = True
        Me.ZHComboBox.Location = New System.Drawing.Point(332, 39)
        Me.ZHComboBox.Name = "ZHComboBox"
        Me.ZHComboBox.Size = New System.Drawing.Size(182, 20)
        Me.ZHComboBox.TabIndex = 42
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(121, 123)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(92, 21)
        Me.TextBox2.TabIndex = 43
        '
        'ZHMXBindingSource
        '
        Me.ZHMXBindingSource.DataMember = "ZHMX"
        Me.ZHMXBindingSource.DataSource = Me.DrabeDexDataSet4
        '
        'ZHMXIDTextBox
        '
        Me.ZHMXIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZHMXBindingSource, "ZHMXID", True))
        Me.ZHMXIDTextBox.Location = New System.Drawing.Point(67, 231)
        Me.ZHMXIDTextBox.Name = "ZHMXIDTextBox"
        Me.ZHMXIDTextBox.Size = New System.Drawing.Size(100, 21)
        Me.ZHMXIDTextBox.TabIndex = 44
        '
        'SKJLBindingSource
        '
        Me.SKJLBindingSource.DataMember = "SKJL"
        Me.SKJLBindingSource.DataSource = Me.DrabeDexDataSet6
        '
        'SKJLIDTextBox
        '
        Me.SKJLIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SKJLBindingSource, "SKJLID", True))
        Me.SKJLIDTextBox.Location = New System.Drawing.Point(67, 258)
        Me.SKJLIDTextBox.Name = "SKJLIDTextBox"
        Me.SKJLIDTextBox.Size = New System.Drawing.Size(100, 21)
        Me.SKJLIDTextBox.TabIndex = 45
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(211, 248)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(164, 21)
        Me.TextBox3.TabIndex = 46
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(141, 160)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(73, 29)
        Me.Button5.TabIndex = 167
        Me.Button5.Text = "发送短信"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(332, 65)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(183, 21)
        Me.TextBox6.TabIndex = 169
        Me.TextBox6.Text = "0.00"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(272, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 168
        Me.Label10.Text = "金额大写"
        '
        'frmCZhi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(522, 198)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(SKJLIDLabel)
        Me.Controls.Add(Me.SKJLIDTextBox)
        Me.Controls.Add(ZHMXIDLabel)
        Me.Controls.Add(Me.ZHMXIDTextBox)
        Me.Controls.Add(ZHLabel)
        Me.Controls.Add(Me.ZHComboBox)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(SumFeeLabel)
        Me.Controls.Add(Me.SumFeeTextBox)
        Me.Controls.Add(JELabel)
        Me.Controls.Add(Me.JETextBox)
        Me.Controls.Add(DescriLabel)
        Me.Controls.Add(Me.DescriTextBox)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(DateOnLabel)
        Me.Controls.Add(Me.DateOnDateTimePicker)
        Me.Controls.Add(EmployeeLabel)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(CustomerNumberLabel)
        Me.Controls.Add(Me.CustomerNumberTextBox)
        Me.Controls.Add(CustomerNameLabel)
        Me.Controls.Add(Me.CustomerNameTextBox)
        Me.Controls.Add(JF1Label)
        Me.Controls.Add(Me.JF1TextBox)
        Me.Controls.Add(Me.TextBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCZhi"
        Me.ShowIcon = False
        Me.Text = "充值"
        CType(Me.JFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CZJLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZHXXBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZHMXBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SKJLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CustomerNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JF1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DrabeDexDataSet6 As drabeDex.drabeDexDataSet6
    Friend WithEvents CZJLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CZJLTableAdapter As drabeDex.drabeDexDataSet6TableAdapters.CZJLTableAdapter
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager
    Friend WithEvents JFTableAdapter As drabeDex.drabeDexDataSet6TableAdapters.JFTableAdapter
    Friend WithEvents JETextBox As System.Windows.Forms.TextBox
    Friend WithEvents JFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SumFeeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DrabeDexDataSet4 As drabeDex.drabeDexDataSet4
    Friend WithEvents ZHXXBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZHXXTableAdapter As drabeDex.drabeDexDataSet4TableAdapters.ZHXXTableAdapter
    Friend WithEvents TableAdapterManager1 As drabeDex.drabeDexDataSet4TableAdapters.TableAdapterManager
    Friend WithEvents ZHComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ZHMXTableAdapter As drabeDex.drabeDexDataSet4TableAdapters.ZHMXTableAdapter
    Friend WithEvents ZHMXBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZHMXIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SKJLTableAdapter As drabeDex.drabeDexDataSet6TableAdapters.SKJLTableAdapter
    Friend WithEvents SKJLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SKJLIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
