<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPSShow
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
        Dim SLLabel As System.Windows.Forms.Label
        Dim JBRLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim GuiGLabel As System.Windows.Forms.Label
        Dim MCLabel As System.Windows.Forms.Label
        Me.SLTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.JBRComboBox = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.BMTextBox = New System.Windows.Forms.TextBox()
        Me.MCTextBox = New System.Windows.Forms.TextBox()
        Me.PSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet1 = New drabeDex.drabeDexDataSet1()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GuiGTextBox = New System.Windows.Forms.TextBox()
        Me.PSTableAdapter = New drabeDex.drabeDexDataSet1TableAdapters.PSTableAdapter()
        SLLabel = New System.Windows.Forms.Label()
        JBRLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        BMLabel = New System.Windows.Forms.Label()
        GuiGLabel = New System.Windows.Forms.Label()
        MCLabel = New System.Windows.Forms.Label()
        CType(Me.PSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SLLabel
        '
        SLLabel.AutoSize = True
        SLLabel.Location = New System.Drawing.Point(30, 164)
        SLLabel.Name = "SLLabel"
        SLLabel.Size = New System.Drawing.Size(29, 12)
        SLLabel.TabIndex = 270
        SLLabel.Text = "备注"
        '
        'JBRLabel
        '
        JBRLabel.AutoSize = True
        JBRLabel.Location = New System.Drawing.Point(325, 129)
        JBRLabel.Name = "JBRLabel"
        JBRLabel.Size = New System.Drawing.Size(41, 12)
        JBRLabel.TabIndex = 277
        JBRLabel.Text = "经办人"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(12, 129)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(53, 12)
        Label2.TabIndex = 274
        Label2.Text = "配送日期"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(14, 52)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(53, 12)
        Label1.TabIndex = 273
        Label1.Text = "客户名称"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(313, 15)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(53, 12)
        BMLabel.TabIndex = 269
        BMLabel.Text = "合同编号"
        '
        'GuiGLabel
        '
        GuiGLabel.AutoSize = True
        GuiGLabel.Location = New System.Drawing.Point(13, 88)
        GuiGLabel.Name = "GuiGLabel"
        GuiGLabel.Size = New System.Drawing.Size(53, 12)
        GuiGLabel.TabIndex = 271
        GuiGLabel.Text = "配送地址"
        '
        'MCLabel
        '
        MCLabel.AutoSize = True
        MCLabel.Location = New System.Drawing.Point(13, 15)
        MCLabel.Name = "MCLabel"
        MCLabel.Size = New System.Drawing.Size(53, 12)
        MCLabel.TabIndex = 266
        MCLabel.Text = "配送单号"
        '
        'SLTextBox
        '
        Me.SLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PSBindingSource, "Descri", True))
        Me.SLTextBox.Location = New System.Drawing.Point(73, 161)
        Me.SLTextBox.Name = "SLTextBox"
        Me.SLTextBox.Size = New System.Drawing.Size(445, 21)
        Me.SLTextBox.TabIndex = 264
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(114, 161)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(32, 21)
        Me.TextBox2.TabIndex = 279
        '
        'JBRComboBox
        '
        Me.JBRComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PSBindingSource, "Employee", True))
        Me.JBRComboBox.FormattingEnabled = True
        Me.JBRComboBox.Location = New System.Drawing.Point(375, 126)
        Me.JBRComboBox.Name = "JBRComboBox"
        Me.JBRComboBox.Size = New System.Drawing.Size(143, 20)
        Me.JBRComboBox.TabIndex = 278
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(421, 198)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 276
        Me.Button4.Text = "打印"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'BMTextBox
        '
        Me.BMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PSBindingSource, "HTBH", True))
        Me.BMTextBox.Enabled = False
        Me.BMTextBox.Location = New System.Drawing.Point(375, 12)
        Me.BMTextBox.Name = "BMTextBox"
        Me.BMTextBox.Size = New System.Drawing.Size(143, 21)
        Me.BMTextBox.TabIndex = 262
        '
        'MCTextBox
        '
        Me.MCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PSBindingSource, "BH", True))
        Me.MCTextBox.Location = New System.Drawing.Point(73, 12)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(174, 21)
        Me.MCTextBox.TabIndex = 263
        '
        'PSBindingSource
        '
        Me.PSBindingSource.DataMember = "PS"
        Me.PSBindingSource.DataSource = Me.DrabeDexDataSet1
        '
        'DrabeDexDataSet1
        '
        Me.DrabeDexDataSet1.DataSetName = "drabeDexDataSet1"
        Me.DrabeDexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PSBindingSource, "DateOn", True))
        Me.DateTimePicker1.Location = New System.Drawing.Point(73, 123)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(174, 21)
        Me.DateTimePicker1.TabIndex = 275
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PSBindingSource, "KHMC", True))
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(73, 49)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(445, 21)
        Me.TextBox1.TabIndex = 272
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(236, 198)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 267
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(331, 198)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 268
        Me.Button2.Text = "离开"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GuiGTextBox
        '
        Me.GuiGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PSBindingSource, "PSDD", True))
        Me.GuiGTextBox.Location = New System.Drawing.Point(73, 85)
        Me.GuiGTextBox.Name = "GuiGTextBox"
        Me.GuiGTextBox.Size = New System.Drawing.Size(445, 21)
        Me.GuiGTextBox.TabIndex = 265
        '
        'PSTableAdapter
        '
        Me.PSTableAdapter.ClearBeforeFill = True
        '
        'frmPSShow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(528, 231)
        Me.Controls.Add(Me.SLTextBox)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.JBRComboBox)
        Me.Controls.Add(JBRLabel)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.BMTextBox)
        Me.Controls.Add(Me.MCTextBox)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(BMLabel)
        Me.Controls.Add(SLLabel)
        Me.Controls.Add(GuiGLabel)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(MCLabel)
        Me.Controls.Add(Me.GuiGTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPSShow"
        Me.Text = "修改"
        CType(Me.PSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents JBRComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents BMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GuiGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DrabeDexDataSet1 As drabeDex.drabeDexDataSet1
    Friend WithEvents PSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PSTableAdapter As drabeDex.drabeDexDataSet1TableAdapters.PSTableAdapter
End Class
