<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPSAdd
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DateLabel As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim BMLabel As System.Windows.Forms.Label
        Dim SLLabel As System.Windows.Forms.Label
        Dim GuiGLabel As System.Windows.Forms.Label
        Dim MCLabel As System.Windows.Forms.Label
        Dim JBRLabel As System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.BMTextBox = New System.Windows.Forms.TextBox
        Me.MCTextBox = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SLTextBox = New System.Windows.Forms.TextBox
        Me.GuiGTextBox = New System.Windows.Forms.TextBox
        Me.JBRComboBox = New System.Windows.Forms.ComboBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.DrabeDexDataSet1 = New drabeDex.drabeDexDataSet1
        Me.PSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PSTableAdapter = New drabeDex.drabeDexDataSet1TableAdapters.PSTableAdapter
        DateLabel = New System.Windows.Forms.Label
        BHLabel = New System.Windows.Forms.Label
        BMLabel = New System.Windows.Forms.Label
        SLLabel = New System.Windows.Forms.Label
        GuiGLabel = New System.Windows.Forms.Label
        MCLabel = New System.Windows.Forms.Label
        JBRLabel = New System.Windows.Forms.Label
        CType(Me.DrabeDexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(23, 129)
        DateLabel.Name = "Label2"
        DateLabel.Size = New System.Drawing.Size(53, 12)
        DateLabel.TabIndex = 247
        DateLabel.Text = "配送日期"
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(25, 52)
        BHLabel.Name = "Label1"
        BHLabel.Size = New System.Drawing.Size(53, 12)
        BHLabel.TabIndex = 246
        BHLabel.Text = "客户名称"
        '
        'BMLabel
        '
        BMLabel.AutoSize = True
        BMLabel.Location = New System.Drawing.Point(324, 15)
        BMLabel.Name = "BMLabel"
        BMLabel.Size = New System.Drawing.Size(53, 12)
        BMLabel.TabIndex = 242
        BMLabel.Text = "合同编号"
        '
        'SLLabel
        '
        SLLabel.AutoSize = True
        SLLabel.Location = New System.Drawing.Point(41, 164)
        SLLabel.Name = "SLLabel"
        SLLabel.Size = New System.Drawing.Size(29, 12)
        SLLabel.TabIndex = 243
        SLLabel.Text = "备注"
        '
        'GuiGLabel
        '
        GuiGLabel.AutoSize = True
        GuiGLabel.Location = New System.Drawing.Point(24, 88)
        GuiGLabel.Name = "GuiGLabel"
        GuiGLabel.Size = New System.Drawing.Size(53, 12)
        GuiGLabel.TabIndex = 244
        GuiGLabel.Text = "配送地址"
        '
        'MCLabel
        '
        MCLabel.AutoSize = True
        MCLabel.Location = New System.Drawing.Point(24, 15)
        MCLabel.Name = "MCLabel"
        MCLabel.Size = New System.Drawing.Size(53, 12)
        MCLabel.TabIndex = 237
        MCLabel.Text = "配送单号"
        '
        'JBRLabel
        '
        JBRLabel.AutoSize = True
        JBRLabel.Location = New System.Drawing.Point(336, 129)
        JBRLabel.Name = "JBRLabel"
        JBRLabel.Size = New System.Drawing.Size(41, 12)
        JBRLabel.TabIndex = 259
        JBRLabel.Text = "经办人"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(432, 198)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 258
        Me.Button4.Text = "打印"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'BMTextBox
        '
        Me.BMTextBox.Enabled = False
        Me.BMTextBox.Location = New System.Drawing.Point(386, 12)
        Me.BMTextBox.Name = "BMTextBox"
        Me.BMTextBox.Size = New System.Drawing.Size(143, 21)
        Me.BMTextBox.TabIndex = 231
        '
        'MCTextBox
        '
        Me.MCTextBox.Location = New System.Drawing.Point(84, 12)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(174, 21)
        Me.MCTextBox.TabIndex = 232
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(84, 123)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(174, 21)
        Me.DateTimePicker1.TabIndex = 248
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(84, 49)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(445, 21)
        Me.TextBox1.TabIndex = 245
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(247, 198)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 240
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(342, 198)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 241
        Me.Button2.Text = "离开"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SLTextBox
        '
        Me.SLTextBox.Location = New System.Drawing.Point(84, 161)
        Me.SLTextBox.Name = "SLTextBox"
        Me.SLTextBox.Size = New System.Drawing.Size(445, 21)
        Me.SLTextBox.TabIndex = 233
        '
        'GuiGTextBox
        '
        Me.GuiGTextBox.Location = New System.Drawing.Point(84, 85)
        Me.GuiGTextBox.Name = "GuiGTextBox"
        Me.GuiGTextBox.Size = New System.Drawing.Size(445, 21)
        Me.GuiGTextBox.TabIndex = 235
        '
        'JBRComboBox
        '
        Me.JBRComboBox.FormattingEnabled = True
        Me.JBRComboBox.Location = New System.Drawing.Point(386, 126)
        Me.JBRComboBox.Name = "JBRComboBox"
        Me.JBRComboBox.Size = New System.Drawing.Size(143, 20)
        Me.JBRComboBox.TabIndex = 260
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PSBindingSource, "PSID", True))
        Me.TextBox2.Location = New System.Drawing.Point(125, 161)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(32, 21)
        Me.TextBox2.TabIndex = 261
        '
        'DrabeDexDataSet1
        '
        Me.DrabeDexDataSet1.DataSetName = "drabeDexDataSet1"
        Me.DrabeDexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PSBindingSource
        '
        Me.PSBindingSource.DataMember = "PS"
        Me.PSBindingSource.DataSource = Me.DrabeDexDataSet1
        '
        'PSTableAdapter
        '
        Me.PSTableAdapter.ClearBeforeFill = True
        '
        'frmPSAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(547, 234)
        Me.Controls.Add(Me.SLTextBox)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.JBRComboBox)
        Me.Controls.Add(JBRLabel)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.BMTextBox)
        Me.Controls.Add(Me.MCTextBox)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(DateLabel)
        Me.Controls.Add(BHLabel)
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
        Me.Name = "frmPSAdd"
        Me.Text = "新增"
        CType(Me.DrabeDexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents BMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GuiGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JBRComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DrabeDexDataSet1 As drabeDex.drabeDexDataSet1
    Friend WithEvents PSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PSTableAdapter As drabeDex.drabeDexDataSet1TableAdapters.PSTableAdapter

End Class
