<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmYHAdd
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
        Me.components = New System.ComponentModel.Container
        Dim JBRLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim SLLabel As System.Windows.Forms.Label
        Dim GuiGLabel As System.Windows.Forms.Label
        Dim MCLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Me.SLTextBox = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.JBRComboBox = New System.Windows.Forms.ComboBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.BMTextBox = New System.Windows.Forms.TextBox
        Me.MCTextBox = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GuiGTextBox = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.DrabeDexDataSet1 = New drabeDex.drabeDexDataSet1
        Me.XCYHBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XCYHTableAdapter = New drabeDex.drabeDexDataSet1TableAdapters.XCYHTableAdapter
        JBRLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        BMLabel = New System.Windows.Forms.Label
        SLLabel = New System.Windows.Forms.Label
        GuiGLabel = New System.Windows.Forms.Label
        MCLabel = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        CType(Me.DrabeDexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XCYHBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JBRLabel
        '
        JBRLabel.AutoSize = True
        JBRLabel.Location = New System.Drawing.Point(345, 154)
        JBRLabel.Name = "JBRLabel"
        JBRLabel.Size = New System.Drawing.Size(41, 12)
        JBRLabel.TabIndex = 295
        JBRLabel.Text = "经办人"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(41, 154)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(53, 12)
        Label2.TabIndex = 292
        Label2.Text = "配送日期"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(41, 52)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(53, 12)
        Label1.TabIndex = 291
        Label1.Text = "客户名称"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(333, 15)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(53, 12)
        BMLabel.TabIndex = 287
        BMLabel.Text = "合同编号"
        '
        'SLLabel
        '
        SLLabel.AutoSize = True
        SLLabel.Location = New System.Drawing.Point(65, 189)
        SLLabel.Name = "SLLabel"
        SLLabel.Size = New System.Drawing.Size(29, 12)
        SLLabel.TabIndex = 288
        SLLabel.Text = "备注"
        '
        'GuiGLabel
        '
        GuiGLabel.AutoSize = True
        GuiGLabel.Location = New System.Drawing.Point(17, 113)
        GuiGLabel.Name = "GuiGLabel"
        GuiGLabel.Size = New System.Drawing.Size(77, 12)
        GuiGLabel.TabIndex = 289
        GuiGLabel.Text = "安装调试内容"
        '
        'MCLabel
        '
        MCLabel.AutoSize = True
        MCLabel.Location = New System.Drawing.Point(17, 15)
        MCLabel.Name = "MCLabel"
        MCLabel.Size = New System.Drawing.Size(77, 12)
        MCLabel.TabIndex = 284
        MCLabel.Text = "安装调试单号"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(17, 79)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(77, 12)
        Label3.TabIndex = 298
        Label3.Text = "安装调试类型"
        '
        'SLTextBox
        '
        Me.SLTextBox.Location = New System.Drawing.Point(100, 186)
        Me.SLTextBox.Name = "SLTextBox"
        Me.SLTextBox.Size = New System.Drawing.Size(438, 21)
        Me.SLTextBox.TabIndex = 282
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(141, 186)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(290, 21)
        Me.TextBox2.TabIndex = 297
        '
        'JBRComboBox
        '
        Me.JBRComboBox.FormattingEnabled = True
        Me.JBRComboBox.Location = New System.Drawing.Point(395, 151)
        Me.JBRComboBox.Name = "JBRComboBox"
        Me.JBRComboBox.Size = New System.Drawing.Size(143, 20)
        Me.JBRComboBox.TabIndex = 296
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(441, 223)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 294
        Me.Button4.Text = "打印"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'BMTextBox
        '
        Me.BMTextBox.Enabled = False
        Me.BMTextBox.Location = New System.Drawing.Point(395, 12)
        Me.BMTextBox.Name = "BMTextBox"
        Me.BMTextBox.Size = New System.Drawing.Size(143, 21)
        Me.BMTextBox.TabIndex = 280
        '
        'MCTextBox
        '
        Me.MCTextBox.Location = New System.Drawing.Point(100, 12)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(153, 21)
        Me.MCTextBox.TabIndex = 281
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(100, 148)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(153, 21)
        Me.DateTimePicker1.TabIndex = 293
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(100, 49)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(438, 21)
        Me.TextBox1.TabIndex = 290
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(256, 223)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 285
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(351, 223)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 286
        Me.Button2.Text = "离开"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GuiGTextBox
        '
        Me.GuiGTextBox.Location = New System.Drawing.Point(100, 110)
        Me.GuiGTextBox.Name = "GuiGTextBox"
        Me.GuiGTextBox.Size = New System.Drawing.Size(438, 21)
        Me.GuiGTextBox.TabIndex = 283
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"松土除杂草", "修剪修边", "施肥", "补植浇水", "质量控制"})
        Me.ComboBox1.Location = New System.Drawing.Point(106, 76)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(432, 20)
        Me.ComboBox1.TabIndex = 299
        '
        'DrabeDexDataSet1
        '
        Me.DrabeDexDataSet1.DataSetName = "drabeDexDataSet1"
        Me.DrabeDexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XCYHBindingSource
        '
        Me.XCYHBindingSource.DataMember = "XCYH"
        Me.XCYHBindingSource.DataSource = Me.DrabeDexDataSet1
        '
        'XCYHTableAdapter
        '
        Me.XCYHTableAdapter.ClearBeforeFill = True
        '
        'frmYHAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 255)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Label3)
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
        Me.Name = "frmYHAdd"
        Me.Text = "新增"
        CType(Me.DrabeDexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XCYHBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DrabeDexDataSet1 As drabeDex.drabeDexDataSet1
    Friend WithEvents XCYHBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents XCYHTableAdapter As drabeDex.drabeDexDataSet1TableAdapters.XCYHTableAdapter
End Class
