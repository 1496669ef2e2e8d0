<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGYS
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
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.MCLabel = New System.Windows.Forms.Label()
        Me.MCTextBox = New System.Windows.Forms.TextBox()
        Me.LXLabel = New System.Windows.Forms.Label()
        Me.LXComboBox = New System.Windows.Forms.ComboBox()
        Me.DJLabel = New System.Windows.Forms.Label()
        Me.DJComboBox = New System.Windows.Forms.ComboBox()
        Me.LYLabel = New System.Windows.Forms.Label()
        Me.LYComboBox = New System.Windows.Forms.ComboBox()
        Me.PhoneLabel = New System.Windows.Forms.Label()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.FaxLabel = New System.Windows.Forms.Label()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.WebSiteLabel = New System.Windows.Forms.Label()
        Me.WebSiteTextBox = New System.Windows.Forms.TextBox()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.PostIDLabel = New System.Windows.Forms.Label()
        Me.PostIDTextBox = New System.Windows.Forms.TextBox()
        Me.GSXZLabel = New System.Windows.Forms.Label()
        Me.GSXZTextBox = New System.Windows.Forms.TextBox()
        Me.HYLabel = New System.Windows.Forms.Label()
        Me.HYTextBox = New System.Windows.Forms.TextBox()
        Me.ZYYWLabel = New System.Windows.Forms.Label()
        Me.ZYYWTextBox = New System.Windows.Forms.TextBox()
        Me.GSGMLabel = New System.Windows.Forms.Label()
        Me.GSGMTextBox = New System.Windows.Forms.TextBox()
        Me.KYSJLabel = New System.Windows.Forms.Label()
        Me.KYSJTextBox = New System.Windows.Forms.TextBox()
        Me.ZCZJLabel = New System.Windows.Forms.Label()
        Me.ZCZJTextBox = New System.Windows.Forms.TextBox()
        Me.FRLabel = New System.Windows.Forms.Label()
        Me.FRTextBox = New System.Windows.Forms.TextBox()
        Me.XYDJLabel = New System.Windows.Forms.Label()
        Me.XYDJTextBox = New System.Windows.Forms.TextBox()
        Me.KHYHLabel = New System.Windows.Forms.Label()
        Me.KHYHTextBox = New System.Windows.Forms.TextBox()
        Me.YHZHLabel = New System.Windows.Forms.Label()
        Me.YHZHTextBox = New System.Windows.Forms.TextBox()
        Me.SHLabel = New System.Windows.Forms.Label()
        Me.SHTextBox = New System.Windows.Forms.TextBox()
        Me.XCLXSJLabel = New System.Windows.Forms.Label()
        Me.XCLXSJTextBox = New System.Windows.Forms.TextBox()
        Me.JLSJLabel = New System.Windows.Forms.Label()
        Me.JLSJTextBox = New System.Windows.Forms.TextBox()
        Me.XZBMLabel = New System.Windows.Forms.Label()
        Me.XZBMTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeeLabel = New System.Windows.Forms.Label()
        Me.EmployeeTextBox = New System.Windows.Forms.TextBox()
        Me.DescriLabel = New System.Windows.Forms.Label()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.GYSIDTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton8, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(760, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_20
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton1.Text = "新建"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton2.Text = "修改"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = My.Resources.Resources.eTrash_empty
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton8.Text = "删除"
        Me.ToolStripButton8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = My.Resources.Resources.appico
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MCLabel
        '
        Me.MCLabel.AutoSize = True
        Me.MCLabel.Location = New System.Drawing.Point(12, 65)
        Me.MCLabel.Name = "MCLabel"
        Me.MCLabel.Size = New System.Drawing.Size(65, 12)
        Me.MCLabel.TabIndex = 0
        Me.MCLabel.Text = "供应商名称"
        '
        'MCTextBox
        '
        Me.MCTextBox.Location = New System.Drawing.Point(87, 62)
        Me.MCTextBox.Name = "MCTextBox"
        Me.MCTextBox.Size = New System.Drawing.Size(160, 21)
        Me.MCTextBox.TabIndex = 1
        '
        'LXLabel
        '
        Me.LXLabel.AutoSize = True
        Me.LXLabel.Location = New System.Drawing.Point(262, 65)
        Me.LXLabel.Name = "LXLabel"
        Me.LXLabel.Size = New System.Drawing.Size(65, 12)
        Me.LXLabel.TabIndex = 2
        Me.LXLabel.Text = "供应商类型"
        '
        'LXComboBox
        '
        Me.LXComboBox.FormattingEnabled = True
        Me.LXComboBox.Location = New System.Drawing.Point(337, 62)
        Me.LXComboBox.Name = "LXComboBox"
        Me.LXComboBox.Size = New System.Drawing.Size(160, 20)
        Me.LXComboBox.TabIndex = 3
        '
        'DJLabel
        '
        Me.DJLabel.AutoSize = True
        Me.DJLabel.Location = New System.Drawing.Point(512, 65)
        Me.DJLabel.Name = "DJLabel"
        Me.DJLabel.Size = New System.Drawing.Size(65, 12)
        Me.DJLabel.TabIndex = 4
        Me.DJLabel.Text = "供应商级别"
        '
        'DJComboBox
        '
        Me.DJComboBox.FormattingEnabled = True
        Me.DJComboBox.Location = New System.Drawing.Point(587, 62)
        Me.DJComboBox.Name = "DJComboBox"
        Me.DJComboBox.Size = New System.Drawing.Size(160, 20)
        Me.DJComboBox.TabIndex = 5
        '
        'LYLabel
        '
        Me.LYLabel.AutoSize = True
        Me.LYLabel.Location = New System.Drawing.Point(12, 92)
        Me.LYLabel.Name = "LYLabel"
        Me.LYLabel.Size = New System.Drawing.Size(65, 12)
        Me.LYLabel.TabIndex = 6
        Me.LYLabel.Text = "供应商来源"
        '
        'LYComboBox
        '
        Me.LYComboBox.FormattingEnabled = True
        Me.LYComboBox.Location = New System.Drawing.Point(87, 89)
        Me.LYComboBox.Name = "LYComboBox"
        Me.LYComboBox.Size = New System.Drawing.Size(160, 20)
        Me.LYComboBox.TabIndex = 7
        '
        'PhoneLabel
        '
        Me.PhoneLabel.AutoSize = True
        Me.PhoneLabel.Location = New System.Drawing.Point(262, 92)
        Me.PhoneLabel.Name = "PhoneLabel"
        Me.PhoneLabel.Size = New System.Drawing.Size(29, 12)
        Me.PhoneLabel.TabIndex = 8
        Me.PhoneLabel.Text = "电话"
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.Location = New System.Drawing.Point(337, 89)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(160, 21)
        Me.PhoneTextBox.TabIndex = 9
        '
        'FaxLabel
        '
        Me.FaxLabel.AutoSize = True
        Me.FaxLabel.Location = New System.Drawing.Point(512, 92)
        Me.FaxLabel.Name = "FaxLabel"
        Me.FaxLabel.Size = New System.Drawing.Size(29, 12)
        Me.FaxLabel.TabIndex = 10
        Me.FaxLabel.Text = "传真"
        '
        'FaxTextBox
        '
        Me.FaxTextBox.Location = New System.Drawing.Point(587, 89)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(160, 21)
        Me.FaxTextBox.TabIndex = 11
        '
        'WebSiteLabel
        '
        Me.WebSiteLabel.AutoSize = True
        Me.WebSiteLabel.Location = New System.Drawing.Point(12, 119)
        Me.WebSiteLabel.Name = "WebSiteLabel"
        Me.WebSiteLabel.Size = New System.Drawing.Size(29, 12)
        Me.WebSiteLabel.TabIndex = 12
        Me.WebSiteLabel.Text = "网址"
        '
        'WebSiteTextBox
        '
        Me.WebSiteTextBox.Location = New System.Drawing.Point(87, 116)
        Me.WebSiteTextBox.Name = "WebSiteTextBox"
        Me.WebSiteTextBox.Size = New System.Drawing.Size(160, 21)
        Me.WebSiteTextBox.TabIndex = 13
        '
        'EmailLabel
        '
        Me.EmailLabel.AutoSize = True
        Me.EmailLabel.Location = New System.Drawing.Point(262, 119)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Size = New System.Drawing.Size(53, 12)
        Me.EmailLabel.TabIndex = 14
        Me.EmailLabel.Text = "电子邮件"
        '
        'EmailTextBox
        '
        Me.EmailTextBox.Location = New System.Drawing.Point(337, 116)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(160, 21)
        Me.EmailTextBox.TabIndex = 15
        '
        'AddressLabel
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Location = New System.Drawing.Point(512, 119)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Size = New System.Drawing.Size(29, 12)
        Me.AddressLabel.TabIndex = 16
        Me.AddressLabel.Text = "地址"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Location = New System.Drawing.Point(587, 116)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(160, 21)
        Me.AddressTextBox.TabIndex = 17
        '
        'PostIDLabel
        '
        Me.PostIDLabel.AutoSize = True
        Me.PostIDLabel.Location = New System.Drawing.Point(12, 146)
        Me.PostIDLabel.Name = "PostIDLabel"
        Me.PostIDLabel.Size = New System.Drawing.Size(29, 12)
        Me.PostIDLabel.TabIndex = 18
        Me.PostIDLabel.Text = "邮编"
        '
        'PostIDTextBox
        '
        Me.PostIDTextBox.Location = New System.Drawing.Point(87, 143)
        Me.PostIDTextBox.Name = "PostIDTextBox"
        Me.PostIDTextBox.Size = New System.Drawing.Size(160, 21)
        Me.PostIDTextBox.TabIndex = 19
        '
        'GSXZLabel
        '
        Me.GSXZLabel.AutoSize = True
        Me.GSXZLabel.Location = New System.Drawing.Point(262, 146)
        Me.GSXZLabel.Name = "GSXZLabel"
        Me.GSXZLabel.Size = New System.Drawing.Size(53, 12)
        Me.GSXZLabel.TabIndex = 20
        Me.GSXZLabel.Text = "公司性质"
        '
        'GSXZTextBox
        '
        Me.GSXZTextBox.Location = New System.Drawing.Point(337, 143)
        Me.GSXZTextBox.Name = "GSXZTextBox"
        Me.GSXZTextBox.Size = New System.Drawing.Size(160, 21)
        Me.GSXZTextBox.TabIndex = 21
        '
        'HYLabel
        '
        Me.HYLabel.AutoSize = True
        Me.HYLabel.Location = New System.Drawing.Point(512, 146)
        Me.HYLabel.Name = "HYLabel"
        Me.HYLabel.Size = New System.Drawing.Size(53, 12)
        Me.HYLabel.TabIndex = 22
        Me.HYLabel.Text = "所属行业"
        '
        'HYTextBox
        '
        Me.HYTextBox.Location = New System.Drawing.Point(587, 143)
        Me.HYTextBox.Name = "HYTextBox"
        Me.HYTextBox.Size = New System.Drawing.Size(160, 21)
        Me.HYTextBox.TabIndex = 23
        '
        'ZYYWLabel
        '
        Me.ZYYWLabel.AutoSize = True
        Me.ZYYWLabel.Location = New System.Drawing.Point(12, 173)
        Me.ZYYWLabel.Name = "ZYYWLabel"
        Me.ZYYWLabel.Size = New System.Drawing.Size(53, 12)
        Me.ZYYWLabel.TabIndex = 24
        Me.ZYYWLabel.Text = "主营业务"
        '
        'ZYYWTextBox
        '
        Me.ZYYWTextBox.Location = New System.Drawing.Point(87, 170)
        Me.ZYYWTextBox.Name = "ZYYWTextBox"
        Me.ZYYWTextBox.Size = New System.Drawing.Size(160, 21)
        Me.ZYYWTextBox.TabIndex = 25
        '
        'GSGMLabel
        '
        Me.GSGMLabel.AutoSize = True
        Me.GSGMLabel.Location = New System.Drawing.Point(262, 173)
        Me.GSGMLabel.Name = "GSGMLabel"
        Me.GSGMLabel.Size = New System.Drawing.Size(53, 12)
        Me.GSGMLabel.TabIndex = 26
        Me.GSGMLabel.Text = "公司规模"
        '
        'GSGMTextBox
        '
        Me.GSGMTextBox.Location = New System.Drawing.Point(337, 170)
        Me.GSGMTextBox.Name = "GSGMTextBox"
        Me.GSGMTextBox.Size = New System.Drawing.Size(160, 21)
        Me.GSGMTextBox.TabIndex = 27
        '
        'KYSJLabel
        '
        Me.KYSJLabel.AutoSize = True
        Me.KYSJLabel.Location = New System.Drawing.Point(512, 173)
        Me.KYSJLabel.Name = "KYSJLabel"
        Me.KYSJLabel.Size = New System.Drawing.Size(53, 12)
        Me.KYSJLabel.TabIndex = 28
        Me.KYSJLabel.Text = "开业时间"
        '
        'KYSJTextBox
        '
        Me.KYSJTextBox.Location = New System.Drawing.Point(587, 170)
        Me.KYSJTextBox.Name = "KYSJTextBox"
        Me.KYSJTextBox.Size = New System.Drawing.Size(160, 21)
        Me.KYSJTextBox.TabIndex = 29
        '
        'ZCZJLabel
        '
        Me.ZCZJLabel.AutoSize = True
        Me.ZCZJLabel.Location = New System.Drawing.Point(12, 200)
        Me.ZCZJLabel.Name = "ZCZJLabel"
        Me.ZCZJLabel.Size = New System.Drawing.Size(53, 12)
        Me.ZCZJLabel.TabIndex = 30
        Me.ZCZJLabel.Text = "注册资金"
        '
        'ZCZJTextBox
        '
        Me.ZCZJTextBox.Location = New System.Drawing.Point(87, 197)
        Me.ZCZJTextBox.Name = "ZCZJTextBox"
        Me.ZCZJTextBox.Size = New System.Drawing.Size(160, 21)
        Me.ZCZJTextBox.TabIndex = 31
        '
        'FRLabel
        '
        Me.FRLabel.AutoSize = True
        Me.FRLabel.Location = New System.Drawing.Point(262, 200)
        Me.FRLabel.Name = "FRLabel"
        Me.FRLabel.Size = New System.Drawing.Size(53, 12)
        Me.FRLabel.TabIndex = 32
        Me.FRLabel.Text = "法人代表"
        '
        'FRTextBox
        '
        Me.FRTextBox.Location = New System.Drawing.Point(337, 197)
        Me.FRTextBox.Name = "FRTextBox"
        Me.FRTextBox.Size = New System.Drawing.Size(160, 21)
        Me.FRTextBox.TabIndex = 33
        '
        'XYDJLabel
        '
        Me.XYDJLabel.AutoSize = True
        Me.XYDJLabel.Location = New System.Drawing.Point(512, 200)
        Me.XYDJLabel.Name = "XYDJLabel"
        Me.XYDJLabel.Size = New System.Drawing.Size(53, 12)
        Me.XYDJLabel.TabIndex = 34
        Me.XYDJLabel.Text = "信用等级"
        '
        'XYDJTextBox
        '
        Me.XYDJTextBox.Location = New System.Drawing.Point(587, 197)
        Me.XYDJTextBox.Name = "XYDJTextBox"
        Me.XYDJTextBox.Size = New System.Drawing.Size(160, 21)
        Me.XYDJTextBox.TabIndex = 35
        '
        'KHYHLabel
        '
        Me.KHYHLabel.AutoSize = True
        Me.KHYHLabel.Location = New System.Drawing.Point(12, 227)
        Me.KHYHLabel.Name = "KHYHLabel"
        Me.KHYHLabel.Size = New System.Drawing.Size(53, 12)
        Me.KHYHLabel.TabIndex = 36
        Me.KHYHLabel.Text = "开户银行"
        '
        'KHYHTextBox
        '
        Me.KHYHTextBox.Location = New System.Drawing.Point(87, 224)
        Me.KHYHTextBox.Name = "KHYHTextBox"
        Me.KHYHTextBox.Size = New System.Drawing.Size(160, 21)
        Me.KHYHTextBox.TabIndex = 37
        '
        'YHZHLabel
        '
        Me.YHZHLabel.AutoSize = True
        Me.YHZHLabel.Location = New System.Drawing.Point(262, 227)
        Me.YHZHLabel.Name = "YHZHLabel"
        Me.YHZHLabel.Size = New System.Drawing.Size(53, 12)
        Me.YHZHLabel.TabIndex = 38
        Me.YHZHLabel.Text = "银行账号"
        '
        'YHZHTextBox
        '
        Me.YHZHTextBox.Location = New System.Drawing.Point(337, 224)
        Me.YHZHTextBox.Name = "YHZHTextBox"
        Me.YHZHTextBox.Size = New System.Drawing.Size(160, 21)
        Me.YHZHTextBox.TabIndex = 39
        '
        'SHLabel
        '
        Me.SHLabel.AutoSize = True
        Me.SHLabel.Location = New System.Drawing.Point(512, 227)
        Me.SHLabel.Name = "SHLabel"
        Me.SHLabel.Size = New System.Drawing.Size(29, 12)
        Me.SHLabel.TabIndex = 40
        Me.SHLabel.Text = "税号"
        '
        'SHTextBox
        '
        Me.SHTextBox.Location = New System.Drawing.Point(587, 224)
        Me.SHTextBox.Name = "SHTextBox"
        Me.SHTextBox.Size = New System.Drawing.Size(160, 21)
        Me.SHTextBox.TabIndex = 41
        '
        'XCLXSJLabel
        '
        Me.XCLXSJLabel.AutoSize = True
        Me.XCLXSJLabel.Location = New System.Drawing.Point(12, 254)
        Me.XCLXSJLabel.Name = "XCLXSJLabel"
        Me.XCLXSJLabel.Size = New System.Drawing.Size(77, 12)
        Me.XCLXSJLabel.TabIndex = 42
        Me.XCLXSJLabel.Text = "下次联系时间"
        '
        'XCLXSJTextBox
        '
        Me.XCLXSJTextBox.Location = New System.Drawing.Point(87, 251)
        Me.XCLXSJTextBox.Name = "XCLXSJTextBox"
        Me.XCLXSJTextBox.Size = New System.Drawing.Size(160, 21)
        Me.XCLXSJTextBox.TabIndex = 43
        '
        'JLSJLabel
        '
        Me.JLSJLabel.AutoSize = True
        Me.JLSJLabel.Location = New System.Drawing.Point(262, 254)
        Me.JLSJLabel.Name = "JLSJLabel"
        Me.JLSJLabel.Size = New System.Drawing.Size(53, 12)
        Me.JLSJLabel.TabIndex = 44
        Me.JLSJLabel.Text = "建立时间"
        '
        'JLSJTextBox
        '
        Me.JLSJTextBox.Location = New System.Drawing.Point(337, 251)
        Me.JLSJTextBox.Name = "JLSJTextBox"
        Me.JLSJTextBox.Size = New System.Drawing.Size(160, 21)
        Me.JLSJTextBox.TabIndex = 45
        '
        'XZBMLabel
        '
        Me.XZBMLabel.AutoSize = True
        Me.XZBMLabel.Location = New System.Drawing.Point(512, 254)
        Me.XZBMLabel.Name = "XZBMLabel"
        Me.XZBMLabel.Size = New System.Drawing.Size(53, 12)
        Me.XZBMLabel.TabIndex = 46
        Me.XZBMLabel.Text = "协作部门"
        '
        'XZBMTextBox
        '
        Me.XZBMTextBox.Location = New System.Drawing.Point(587, 251)
        Me.XZBMTextBox.Name = "XZBMTextBox"
        Me.XZBMTextBox.Size = New System.Drawing.Size(160, 21)
        Me.XZBMTextBox.TabIndex = 47
        '
        'EmployeeLabel
        '
        Me.EmployeeLabel.AutoSize = True
        Me.EmployeeLabel.Location = New System.Drawing.Point(12, 281)
        Me.EmployeeLabel.Name = "EmployeeLabel"
        Me.EmployeeLabel.Size = New System.Drawing.Size(41, 12)
        Me.EmployeeLabel.TabIndex = 48
        Me.EmployeeLabel.Text = "业务员"
        '
        'EmployeeTextBox
        '
        Me.EmployeeTextBox.Location = New System.Drawing.Point(87, 278)
        Me.EmployeeTextBox.Name = "EmployeeTextBox"
        Me.EmployeeTextBox.Size = New System.Drawing.Size(160, 21)
        Me.EmployeeTextBox.TabIndex = 49
        '
        'DescriLabel
        '
        Me.DescriLabel.AutoSize = True
        Me.DescriLabel.Location = New System.Drawing.Point(262, 281)
        Me.DescriLabel.Name = "DescriLabel"
        Me.DescriLabel.Size = New System.Drawing.Size(29, 12)
        Me.DescriLabel.TabIndex = 50
        Me.DescriLabel.Text = "备注"
        '
        'DescriTextBox
        '
        Me.DescriTextBox.Location = New System.Drawing.Point(337, 278)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(160, 21)
        Me.DescriTextBox.TabIndex = 51
        '
        'GYSIDTextBox
        '
        Me.GYSIDTextBox.Location = New System.Drawing.Point(12, 310)
        Me.GYSIDTextBox.Name = "GYSIDTextBox"
        Me.GYSIDTextBox.Size = New System.Drawing.Size(60, 21)
        Me.GYSIDTextBox.TabIndex = 52
        Me.GYSIDTextBox.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(587, 310)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 53
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(672, 310)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 54
        Me.Button2.Text = "放弃"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(587, 310)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 55
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(672, 310)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 56
        Me.Button3.Text = "放弃"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 344)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(736, 200)
        Me.DataGridView1.TabIndex = 57
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "供应商名称"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "供应商类型"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "供应商级别"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "供应商来源"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "电话"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "地址"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "业务员"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'frmGYS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 556)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GYSIDTextBox)
        Me.Controls.Add(Me.DescriTextBox)
        Me.Controls.Add(Me.DescriLabel)
        Me.Controls.Add(Me.EmployeeTextBox)
        Me.Controls.Add(Me.EmployeeLabel)
        Me.Controls.Add(Me.XZBMTextBox)
        Me.Controls.Add(Me.XZBMLabel)
        Me.Controls.Add(Me.JLSJTextBox)
        Me.Controls.Add(Me.JLSJLabel)
        Me.Controls.Add(Me.XCLXSJTextBox)
        Me.Controls.Add(Me.XCLXSJLabel)
        Me.Controls.Add(Me.SHTextBox)
        Me.Controls.Add(Me.SHLabel)
        Me.Controls.Add(Me.YHZHTextBox)
        Me.Controls.Add(Me.YHZHLabel)
        Me.Controls.Add(Me.KHYHTextBox)
        Me.Controls.Add(Me.KHYHLabel)
        Me.Controls.Add(Me.XYDJTextBox)
        Me.Controls.Add(Me.XYDJLabel)
        Me.Controls.Add(Me.FRTextBox)
        Me.Controls.Add(Me.FRLabel)
        Me.Controls.Add(Me.ZCZJTextBox)
        Me.Controls.Add(Me.ZCZJLabel)
        Me.Controls.Add(Me.KYSJTextBox)
        Me.Controls.Add(Me.KYSJLabel)
        Me.Controls.Add(Me.GSGMTextBox)
        Me.Controls.Add(Me.GSGMLabel)
        Me.Controls.Add(Me.ZYYWTextBox)
        Me.Controls.Add(Me.ZYYWLabel)
        Me.Controls.Add(Me.HYTextBox)
        Me.Controls.Add(Me.HYLabel)
        Me.Controls.Add(Me.GSXZTextBox)
        Me.Controls.Add(Me.GSXZLabel)
        Me.Controls.Add(Me.PostIDTextBox)
        Me.Controls.Add(Me.PostIDLabel)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(Me.AddressLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Me.EmailLabel)
        Me.Controls.Add(Me.WebSiteTextBox)
        Me.Controls.Add(Me.WebSiteLabel)
        Me.Controls.Add(Me.FaxTextBox)
        Me.Controls.Add(Me.FaxLabel)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.Controls.Add(Me.PhoneLabel)
        Me.Controls.Add(Me.LYComboBox)
        Me.Controls.Add(Me.LYLabel)
        Me.Controls.Add(Me.DJComboBox)
        Me.Controls.Add(Me.DJLabel)
        Me.Controls.Add(Me.LXComboBox)
        Me.Controls.Add(Me.LXLabel)
        Me.Controls.Add(Me.MCTextBox)
        Me.Controls.Add(Me.MCLabel)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmGYS"
        Me.Text = "供应商信息"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents MCLabel As System.Windows.Forms.Label
    Friend WithEvents MCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LXLabel As System.Windows.Forms.Label
    Friend WithEvents LXComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DJLabel As System.Windows.Forms.Label
    Friend WithEvents DJComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LYLabel As System.Windows.Forms.Label
    Friend WithEvents LYComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxLabel As System.Windows.Forms.Label
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebSiteLabel As System.Windows.Forms.Label
    Friend WithEvents WebSiteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PostIDLabel As System.Windows.Forms.Label
    Friend WithEvents PostIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GSXZLabel As System.Windows.Forms.Label
    Friend WithEvents GSXZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HYLabel As System.Windows.Forms.Label
    Friend WithEvents HYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZYYWLabel As System.Windows.Forms.Label
    Friend WithEvents ZYYWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GSGMLabel As System.Windows.Forms.Label
    Friend WithEvents GSGMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KYSJLabel As System.Windows.Forms.Label
    Friend WithEvents KYSJTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZCZJLabel As System.Windows.Forms.Label
    Friend WithEvents ZCZJTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FRLabel As System.Windows.Forms.Label
    Friend WithEvents FRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents XYDJLabel As System.Windows.Forms.Label
    Friend WithEvents XYDJTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KHYHLabel As System.Windows.Forms.Label
    Friend WithEvents KHYHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YHZHLabel As System.Windows.Forms.Label
    Friend WithEvents YHZHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SHLabel As System.Windows.Forms.Label
    Friend WithEvents SHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents XCLXSJLabel As System.Windows.Forms.Label
    Friend WithEvents XCLXSJTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JLSJLabel As System.Windows.Forms.Label
    Friend WithEvents JLSJTextBox As System.Windows.Forms.TextBox
    Friend WithEvents XZBMLabel As System.Windows.Forms.Label
    Friend WithEvents XZBMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeLabel As System.Windows.Forms.Label
    Friend WithEvents EmployeeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriLabel As System.Windows.Forms.Label
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GYSIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
