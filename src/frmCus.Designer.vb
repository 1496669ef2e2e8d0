<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCus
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
        Dim JFIDLabel As System.Windows.Forms.Label
        Dim YSIDLabel As System.Windows.Forms.Label
        Dim CusIDLabel As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim EmployeeLabel As System.Windows.Forms.Label
        Dim EAMILLabel As System.Windows.Forms.Label
        Dim LXFSLabel As System.Windows.Forms.Label
        Dim RHSJLabel As System.Windows.Forms.Label
        Dim SSFBLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim CTypeLabel As System.Windows.Forms.Label
        Dim DABHLabel As System.Windows.Forms.Label
        Dim Phone1Label As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim LXRLabel As System.Windows.Forms.Label
        Dim LicenceLabel As System.Windows.Forms.Label
        Dim CustomerNameLabel As System.Windows.Forms.Label
        Dim CustomerNumberLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCus))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.CusBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet = New drabeDex.drabeDexDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DescriTextBox = New System.Windows.Forms.TextBox()
        Me.EmployeeComboBox = New System.Windows.Forms.ComboBox()
        Me.EAMILTextBox = New System.Windows.Forms.TextBox()
        Me.LXFSComboBox = New System.Windows.Forms.ComboBox()
        Me.RHSJDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SSFBComboBox = New System.Windows.Forms.ComboBox()
        Me.StatusComboBox = New System.Windows.Forms.ComboBox()
        Me.CTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.DABHTextBox = New System.Windows.Forms.TextBox()
        Me.Phone1TextBox = New System.Windows.Forms.TextBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.LXRTextBox = New System.Windows.Forms.TextBox()
        Me.LicenceTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerNameTextBox = New System.Windows.Forms.TextBox()
        Me.CustomerNumberTextBox = New System.Windows.Forms.TextBox()
        Me.CusIDTextBox = New System.Windows.Forms.TextBox()
        Me.YSIDTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.JFIDTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CusDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DrabeDexDataSet6 = New drabeDex.drabeDexDataSet6()
        Me.DrabeDexDataSet2 = New drabeDex.drabeDexDataSet2()
        Me.TableAdapterManager1 = New drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager()
        Me.TableAdapterManager2 = New drabeDex.drabeDexDataSet2TableAdapters.TableAdapterManager()
        Me.DgVprint1 = New VBprinter.DGVprint(Me.components)
        Me.CusTableAdapter = New drabeDex.drabeDexDataSetTableAdapters.CusTableAdapter()
        Me.TableAdapterManager = New drabeDex.drabeDexDataSetTableAdapters.TableAdapterManager()
        JFIDLabel = New System.Windows.Forms.Label()
        YSIDLabel = New System.Windows.Forms.Label()
        CusIDLabel = New System.Windows.Forms.Label()
        DescriLabel = New System.Windows.Forms.Label()
        EmployeeLabel = New System.Windows.Forms.Label()
        EAMILLabel = New System.Windows.Forms.Label()
        LXFSLabel = New System.Windows.Forms.Label()
        RHSJLabel = New System.Windows.Forms.Label()
        SSFBLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        CTypeLabel = New System.Windows.Forms.Label()
        DABHLabel = New System.Windows.Forms.Label()
        Phone1Label = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        LXRLabel = New System.Windows.Forms.Label()
        LicenceLabel = New System.Windows.Forms.Label()
        CustomerNameLabel = New System.Windows.Forms.Label()
        CustomerNumberLabel = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.CusBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CusBindingNavigator.SuspendLayout()
        CType(Me.CusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.CusDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JFIDLabel
        '
        JFIDLabel.AutoSize = True
        JFIDLabel.Location = New System.Drawing.Point(471, 169)
        JFIDLabel.Name = "JFIDLabel"
        JFIDLabel.Size = New System.Drawing.Size(35, 12)
        JFIDLabel.TabIndex = 191
        JFIDLabel.Text = "JFID:"
        JFIDLabel.Visible = False
        '
        'YSIDLabel
        '
        YSIDLabel.AutoSize = True
        YSIDLabel.Location = New System.Drawing.Point(397, 168)
        YSIDLabel.Name = "YSIDLabel"
        YSIDLabel.Size = New System.Drawing.Size(35, 12)
        YSIDLabel.TabIndex = 189
        YSIDLabel.Text = "YSID:"
        YSIDLabel.Visible = False
        '
        'CusIDLabel
        '
        CusIDLabel.AutoSize = True
        CusIDLabel.Location = New System.Drawing.Point(233, 165)
        CusIDLabel.Name = "CusIDLabel"
        CusIDLabel.Size = New System.Drawing.Size(47, 12)
        CusIDLabel.TabIndex = 187
        CusIDLabel.Text = "Cus ID:"
        CusIDLabel.Visible = False
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(45, 200)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 185
        DescriLabel.Text = "备注"
        '
        'EmployeeLabel
        '
        EmployeeLabel.AutoSize = True
        EmployeeLabel.Location = New System.Drawing.Point(33, 165)
        EmployeeLabel.Name = "EmployeeLabel"
        EmployeeLabel.Size = New System.Drawing.Size(41, 12)
        EmployeeLabel.TabIndex = 183
        EmployeeLabel.Text = "业务员"
        '
        'EAMILLabel
        '
        EAMILLabel.AutoSize = True
        EAMILLabel.Location = New System.Drawing.Point(458, 138)
        EAMILLabel.Name = "EAMILLabel"
        EAMILLabel.Size = New System.Drawing.Size(53, 12)
        EAMILLabel.TabIndex = 179
        EAMILLabel.Text = "电子邮件"
        '
        'LXFSLabel
        '
        LXFSLabel.AutoSize = True
        LXFSLabel.Location = New System.Drawing.Point(266, 141)
        LXFSLabel.Name = "LXFSLabel"
        LXFSLabel.Size = New System.Drawing.Size(53, 12)
        LXFSLabel.TabIndex = 173
        LXFSLabel.Text = "联系方式"
        '
        'RHSJLabel
        '
        RHSJLabel.AutoSize = True
        RHSJLabel.Location = New System.Drawing.Point(21, 141)
        RHSJLabel.Name = "RHSJLabel"
        RHSJLabel.Size = New System.Drawing.Size(53, 12)
        RHSJLabel.TabIndex = 165
        RHSJLabel.Text = "录入时间"
        '
        'SSFBLabel
        '
        SSFBLabel.AutoSize = True
        SSFBLabel.Location = New System.Drawing.Point(458, 108)
        SSFBLabel.Name = "SSFBLabel"
        SSFBLabel.Size = New System.Drawing.Size(53, 12)
        SSFBLabel.TabIndex = 161
        SSFBLabel.Text = "归属部门"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.Location = New System.Drawing.Point(291, 105)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(29, 12)
        StatusLabel.TabIndex = 159
        StatusLabel.Text = "状态"
        '
        'CTypeLabel
        '
        CTypeLabel.AutoSize = True
        CTypeLabel.Location = New System.Drawing.Point(21, 108)
        CTypeLabel.Name = "CTypeLabel"
        CTypeLabel.Size = New System.Drawing.Size(53, 12)
        CTypeLabel.TabIndex = 157
        CTypeLabel.Text = "客户类型"
        '
        'DABHLabel
        '
        DABHLabel.AutoSize = True
        DABHLabel.Location = New System.Drawing.Point(458, 81)
        DABHLabel.Name = "DABHLabel"
        DABHLabel.Size = New System.Drawing.Size(53, 12)
        DABHLabel.TabIndex = 153
        DABHLabel.Text = "档案编号"
        '
        'Phone1Label
        '
        Phone1Label.AutoSize = True
        Phone1Label.Location = New System.Drawing.Point(267, 81)
        Phone1Label.Name = "Phone1Label"
        Phone1Label.Size = New System.Drawing.Size(53, 12)
        Phone1Label.TabIndex = 151
        Phone1Label.Text = "固定电话"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(33, 81)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(41, 12)
        PhoneLabel.TabIndex = 149
        PhoneLabel.Text = "手机号"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(267, 54)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(53, 12)
        AddressLabel.TabIndex = 145
        AddressLabel.Text = "联系地址"
        '
        'LXRLabel
        '
        LXRLabel.AutoSize = True
        LXRLabel.Location = New System.Drawing.Point(33, 54)
        LXRLabel.Name = "LXRLabel"
        LXRLabel.Size = New System.Drawing.Size(41, 12)
        LXRLabel.TabIndex = 143
        LXRLabel.Text = "联系人"
        '
        'LicenceLabel
        '
        LicenceLabel.AutoSize = True
        LicenceLabel.Location = New System.Drawing.Point(548, 27)
        LicenceLabel.Name = "LicenceLabel"
        LicenceLabel.Size = New System.Drawing.Size(53, 12)
        LicenceLabel.TabIndex = 141
        LicenceLabel.Text = "企业代码"
        '
        'CustomerNameLabel
        '
        CustomerNameLabel.AutoSize = True
        CustomerNameLabel.Location = New System.Drawing.Point(267, 28)
        CustomerNameLabel.Name = "CustomerNameLabel"
        CustomerNameLabel.Size = New System.Drawing.Size(53, 12)
        CustomerNameLabel.TabIndex = 139
        CustomerNameLabel.Text = "客户名称"
        '
        'CustomerNumberLabel
        '
        CustomerNumberLabel.AutoSize = True
        CustomerNumberLabel.Location = New System.Drawing.Point(21, 27)
        CustomerNumberLabel.Name = "CustomerNumberLabel"
        CustomerNumberLabel.Size = New System.Drawing.Size(53, 12)
        CustomerNumberLabel.TabIndex = 137
        CustomerNumberLabel.Text = "客户编号"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(933, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 5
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
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.Stylewriter_2
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton3.Text = "报表"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = My.Resources.Resources.ePack_locked
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton6.Text = "审核"
        Me.ToolStripButton6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton6.Visible = False
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = My.Resources.Resources.ePack
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton7.Text = "撤销"
        Me.ToolStripButton7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton7.Visible = False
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 48)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 45)
        Me.ToolStripLabel1.Text = "查询条件"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "客户编号", "客户名称", "联系电话", "客户类型", "状态", "归属部门", "业务员"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(101, 48)
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.DropDownWidth = 55
        Me.ToolStripComboBox2.Items.AddRange(New Object() {">", ">=", "=", "<", "<="})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(75, 48)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(60, 48)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.Sherlock
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'CusBindingNavigator
        '
        Me.CusBindingNavigator.AddNewItem = Nothing
        Me.CusBindingNavigator.BindingSource = Me.CusBindingSource
        Me.CusBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CusBindingNavigator.DeleteItem = Nothing
        Me.CusBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.CusBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.CusBindingNavigator.Location = New System.Drawing.Point(0, 48)
        Me.CusBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CusBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CusBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CusBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CusBindingNavigator.Name = "CusBindingNavigator"
        Me.CusBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CusBindingNavigator.Size = New System.Drawing.Size(53, 428)
        Me.CusBindingNavigator.TabIndex = 6
        Me.CusBindingNavigator.Text = "BindingNavigator1"
        '
        'CusBindingSource
        '
        Me.CusBindingSource.DataMember = "Cus"
        Me.CusBindingSource.DataSource = Me.DrabeDexDataSet
        '
        'DrabeDexDataSet
        '
        Me.DrabeDexDataSet.DataSetName = "drabeDexDataSet"
        Me.DrabeDexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(50, 17)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "总项数"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveFirstItem.Text = "移到第一条记录"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一条记录"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(50, 6)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "当前位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(50, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一条记录"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorMoveLastItem.Text = "移到最后一条记录"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(50, 6)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(53, 48)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(880, 428)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(JFIDLabel)
        Me.TabPage1.Controls.Add(YSIDLabel)
        Me.TabPage1.Controls.Add(CusIDLabel)
        Me.TabPage1.Controls.Add(DescriLabel)
        Me.TabPage1.Controls.Add(EmployeeLabel)
        Me.TabPage1.Controls.Add(Me.EmployeeComboBox)
        Me.TabPage1.Controls.Add(EAMILLabel)
        Me.TabPage1.Controls.Add(Me.EAMILTextBox)
        Me.TabPage1.Controls.Add(LXFSLabel)
        Me.TabPage1.Controls.Add(Me.LXFSComboBox)
        Me.TabPage1.Controls.Add(RHSJLabel)
        Me.TabPage1.Controls.Add(Me.RHSJDateTimePicker)
        Me.TabPage1.Controls.Add(SSFBLabel)
        Me.TabPage1.Controls.Add(Me.SSFBComboBox)
        Me.TabPage1.Controls.Add(StatusLabel)
        Me.TabPage1.Controls.Add(Me.StatusComboBox)
        Me.TabPage1.Controls.Add(CTypeLabel)
        Me.TabPage1.Controls.Add(Me.CTypeComboBox)
        Me.TabPage1.Controls.Add(DABHLabel)
        Me.TabPage1.Controls.Add(Me.DABHTextBox)
        Me.TabPage1.Controls.Add(Phone1Label)
        Me.TabPage1.Controls.Add(Me.Phone1TextBox)
        Me.TabPage1.Controls.Add(PhoneLabel)
        Me.TabPage1.Controls.Add(Me.PhoneTextBox)
        Me.TabPage1.Controls.Add(AddressLabel)
        Me.TabPage1.Controls.Add(Me.AddressTextBox)
        Me.TabPage1.Controls.Add(LXRLabel)
        Me.TabPage1.Controls.Add(Me.LXRTextBox)
        Me.TabPage1.Controls.Add(LicenceLabel)
        Me.TabPage1.Controls.Add(Me.LicenceTextBox)
        Me.TabPage1.Controls.Add(CustomerNameLabel)
        Me.TabPage1.Controls.Add(Me.CustomerNameTextBox)
        Me.TabPage1.Controls.Add(CustomerNumberLabel)
        Me.TabPage1.Controls.Add(Me.CustomerNumberTextBox)
        Me.TabPage1.Controls.Add(Me.CusIDTextBox)
        Me.TabPage1.Controls.Add(Me.YSIDTextBox)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.JFIDTextBox)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(872, 402)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细信息"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "Descri", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(80, 197)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(712, 21)
        Me.DescriTextBox.TabIndex = 186
        '
        'EmployeeComboBox
        '
        Me.EmployeeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "Employee", True))
        Me.EmployeeComboBox.FormattingEnabled = True
        Me.EmployeeComboBox.Location = New System.Drawing.Point(80, 162)
        Me.EmployeeComboBox.Name = "EmployeeComboBox"
        Me.EmployeeComboBox.Size = New System.Drawing.Size(143, 20)
        Me.EmployeeComboBox.TabIndex = 184
        '
        'EAMILTextBox
        '
        Me.EAMILTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "EAMIL", True))
        Me.EAMILTextBox.Location = New System.Drawing.Point(517, 138)
        Me.EAMILTextBox.Name = "EAMILTextBox"
        Me.EAMILTextBox.Size = New System.Drawing.Size(100, 21)
        Me.EAMILTextBox.TabIndex = 180
        '
        'LXFSComboBox
        '
        Me.LXFSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "LXFS", True))
        Me.LXFSComboBox.FormattingEnabled = True
        Me.LXFSComboBox.Items.AddRange(New Object() {"电话", "短信", "电子邮件", "QQ"})
        Me.LXFSComboBox.Location = New System.Drawing.Point(325, 138)
        Me.LXFSComboBox.Name = "LXFSComboBox"
        Me.LXFSComboBox.Size = New System.Drawing.Size(122, 20)
        Me.LXFSComboBox.TabIndex = 174
        Me.LXFSComboBox.Text = "电话"
        '
        'RHSJDateTimePicker
        '
        Me.RHSJDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CusBindingSource, "RHSJ", True))
        Me.RHSJDateTimePicker.Location = New System.Drawing.Point(80, 135)
        Me.RHSJDateTimePicker.Name = "RHSJDateTimePicker"
        Me.RHSJDateTimePicker.Size = New System.Drawing.Size(143, 21)
        Me.RHSJDateTimePicker.TabIndex = 166
        '
        'SSFBComboBox
        '
        Me.SSFBComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "SSFB", True))
        Me.SSFBComboBox.FormattingEnabled = True
        Me.SSFBComboBox.Location = New System.Drawing.Point(517, 105)
        Me.SSFBComboBox.Name = "SSFBComboBox"
        Me.SSFBComboBox.Size = New System.Drawing.Size(100, 20)
        Me.SSFBComboBox.TabIndex = 162
        '
        'StatusComboBox
        '
        Me.StatusComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "Status", True))
        Me.StatusComboBox.FormattingEnabled = True
        Me.StatusComboBox.Items.AddRange(New Object() {"正常", "暂停"})
        Me.StatusComboBox.Location = New System.Drawing.Point(326, 105)
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.Size = New System.Drawing.Size(116, 20)
        Me.StatusComboBox.TabIndex = 160
        Me.StatusComboBox.Text = "正常"
        '
        'CTypeComboBox
        '
        Me.CTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "CType", True))
        Me.CTypeComboBox.FormattingEnabled = True
        Me.CTypeComboBox.Location = New System.Drawing.Point(80, 105)
        Me.CTypeComboBox.Name = "CTypeComboBox"
        Me.CTypeComboBox.Size = New System.Drawing.Size(143, 20)
        Me.CTypeComboBox.TabIndex = 158
        '
        'DABHTextBox
        '
        Me.DABHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "ZL", True))
        Me.DABHTextBox.Location = New System.Drawing.Point(517, 78)
        Me.DABHTextBox.Name = "DABHTextBox"
        Me.DABHTextBox.Size = New System.Drawing.Size(100, 21)
        Me.DABHTextBox.TabIndex = 154
        '
        'Phone1TextBox
        '
        Me.Phone1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "Phone1", True))
        Me.Phone1TextBox.Location = New System.Drawing.Point(326, 78)
        Me.Phone1TextBox.Name = "Phone1TextBox"
        Me.Phone1TextBox.Size = New System.Drawing.Size(116, 21)
        Me.Phone1TextBox.TabIndex = 152
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(80, 78)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(143, 21)
        Me.PhoneTextBox.TabIndex = 150
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(326, 51)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(466, 21)
        Me.AddressTextBox.TabIndex = 146
        '
        'LXRTextBox
        '
        Me.LXRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "LXR", True))
        Me.LXRTextBox.Location = New System.Drawing.Point(80, 51)
        Me.LXRTextBox.Name = "LXRTextBox"
        Me.LXRTextBox.Size = New System.Drawing.Size(143, 21)
        Me.LXRTextBox.TabIndex = 144
        '
        'LicenceTextBox
        '
        Me.LicenceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "Licence", True))
        Me.LicenceTextBox.Location = New System.Drawing.Point(607, 25)
        Me.LicenceTextBox.Name = "LicenceTextBox"
        Me.LicenceTextBox.Size = New System.Drawing.Size(185, 21)
        Me.LicenceTextBox.TabIndex = 142
        '
        'CustomerNameTextBox
        '
        Me.CustomerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "CustomerName", True))
        Me.CustomerNameTextBox.Location = New System.Drawing.Point(326, 24)
        Me.CustomerNameTextBox.Name = "CustomerNameTextBox"
        Me.CustomerNameTextBox.Size = New System.Drawing.Size(211, 21)
        Me.CustomerNameTextBox.TabIndex = 140
        '
        'CustomerNumberTextBox
        '
        Me.CustomerNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "CustomerNumber", True))
        Me.CustomerNumberTextBox.Location = New System.Drawing.Point(80, 24)
        Me.CustomerNumberTextBox.Name = "CustomerNumberTextBox"
        Me.CustomerNumberTextBox.Size = New System.Drawing.Size(143, 21)
        Me.CustomerNumberTextBox.TabIndex = 138
        '
        'CusIDTextBox
        '
        Me.CusIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CusBindingSource, "CusID", True))
        Me.CusIDTextBox.Location = New System.Drawing.Point(219, 197)
        Me.CusIDTextBox.Name = "CusIDTextBox"
        Me.CusIDTextBox.Size = New System.Drawing.Size(61, 21)
        Me.CusIDTextBox.TabIndex = 188
        '
        'YSIDTextBox
        '
        Me.YSIDTextBox.Location = New System.Drawing.Point(434, 197)
        Me.YSIDTextBox.Name = "YSIDTextBox"
        Me.YSIDTextBox.Size = New System.Drawing.Size(34, 21)
        Me.YSIDTextBox.TabIndex = 190
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(403, 197)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(29, 21)
        Me.TextBox1.TabIndex = 193
        '
        'JFIDTextBox
        '
        Me.JFIDTextBox.Location = New System.Drawing.Point(512, 197)
        Me.JFIDTextBox.Name = "JFIDTextBox"
        Me.JFIDTextBox.Size = New System.Drawing.Size(25, 21)
        Me.JFIDTextBox.TabIndex = 192
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(705, 238)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 21)
        Me.Button3.TabIndex = 135
        Me.Button3.Text = "放弃"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(615, 238)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 21)
        Me.Button4.TabIndex = 134
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(705, 231)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 21)
        Me.Button2.TabIndex = 133
        Me.Button2.Text = "放弃"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(615, 231)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 21)
        Me.Button1.TabIndex = 132
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CusDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(872, 402)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表信息"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CusDataGridView
        '
        Me.CusDataGridView.AllowUserToAddRows = False
        Me.CusDataGridView.AutoGenerateColumns = False
        Me.CusDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CusDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn59})
        Me.CusDataGridView.DataSource = Me.CusBindingSource
        Me.CusDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CusDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.CusDataGridView.Name = "CusDataGridView"
        Me.CusDataGridView.ReadOnly = True
        Me.CusDataGridView.RowTemplate.Height = 23
        Me.CusDataGridView.Size = New System.Drawing.Size(866, 396)
        Me.CusDataGridView.TabIndex = 7
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CustomerNumber"
        Me.DataGridViewTextBoxColumn2.HeaderText = "客户编号"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CustomerName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "客户名称"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn8.HeaderText = "联系电话"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "RHSJ"
        Me.DataGridViewTextBoxColumn11.HeaderText = "录入时间"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "CType"
        Me.DataGridViewTextBoxColumn15.HeaderText = "客户类型"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn16.HeaderText = "状态"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "SSFB"
        Me.DataGridViewTextBoxColumn17.HeaderText = "归属部门"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "Employee"
        Me.DataGridViewTextBoxColumn55.HeaderText = "业务员"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Descri"
        Me.DataGridViewTextBoxColumn59.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DrabeDexDataSet6
        '
        Me.DrabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.DrabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DrabeDexDataSet2
        '
        Me.DrabeDexDataSet2.DataSetName = "drabeDexDataSet2"
        Me.DrabeDexDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Connection = Nothing
        Me.TableAdapterManager1.CusTableAdapter = Nothing
        Me.TableAdapterManager1.CZJLTableAdapter = Nothing
        Me.TableAdapterManager1.HireghNRTableAdapter = Nothing
        Me.TableAdapterManager1.JFTableAdapter = Nothing
        Me.TableAdapterManager1.JFXFTableAdapter = Nothing
        Me.TableAdapterManager1.LXJLTableAdapter = Nothing
        Me.TableAdapterManager1.SKJLTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.YSTableAdapter = Nothing
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.CGSQTableAdapter = Nothing
        Me.TableAdapterManager2.CLBTNRTableAdapter = Nothing
        Me.TableAdapterManager2.Connection = Nothing
        Me.TableAdapterManager2.DSPCNRTableAdapter = Nothing
        Me.TableAdapterManager2.GHNRTableAdapter = Nothing
        Me.TableAdapterManager2.Hire1TableAdapter = Nothing
        Me.TableAdapterManager2.HireNR1TableAdapter = Nothing
        Me.TableAdapterManager2.HireNRTableAdapter = Nothing
        Me.TableAdapterManager2.HireTableAdapter = Nothing
        Me.TableAdapterManager2.HWXX1TableAdapter = Nothing
        Me.TableAdapterManager2.JFTableAdapter = Nothing
        Me.TableAdapterManager2.JSDTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = drabeDex.drabeDexDataSet2TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager2.YS1TableAdapter = Nothing
        Me.TableAdapterManager2.YSTableAdapter = Nothing
        '
        'DgVprint1
        '
        Me.DgVprint1.Alignment = System.Drawing.StringAlignment.Center
        Me.DgVprint1.AutoFormat = True
        Me.DgVprint1.AutoResizeRowHeight = False
        Me.DgVprint1.Border = "1111"
        Me.DgVprint1.Columns = 2
        Me.DgVprint1.ColumnSpace = 50.0!
        Me.DgVprint1.DefaultColor = System.Drawing.Color.Black
        Me.DgVprint1.DocuMentName = ""
        Me.DgVprint1.FixedCols = 1
        Me.DgVprint1.GridColor = System.Drawing.Color.Black
        Me.DgVprint1.LastPageMode = True
        Me.DgVprint1.LineSpace = 100.0!
        Me.DgVprint1.MainTitle = "表格主标题"
        Me.DgVprint1.MainTitleFont = New System.Drawing.Font("黑体", 16.0!, System.Drawing.FontStyle.Bold)
        Me.DgVprint1.MinFontSize = 6.0!
        Me.DgVprint1.PageFooterColor = System.Drawing.Color.Black
        Me.DgVprint1.PageFooterFont = New System.Drawing.Font("华文行楷", 9.0!)
        Me.DgVprint1.PageFooterLeft = Nothing
        Me.DgVprint1.PageFooterRight = Nothing
        Me.DgVprint1.PageHeaderColor = System.Drawing.Color.Black
        Me.DgVprint1.PageHeaderFont = New System.Drawing.Font("华文行楷", 9.0!)
        Me.DgVprint1.PageHeaderLeft = Nothing
        Me.DgVprint1.PageHeaderMiddle = Nothing
        Me.DgVprint1.PageHeaderRight = Nothing
        Me.DgVprint1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.DgVprint1.PaperLandscape = False
        Me.DgVprint1.PaperMargins = New System.Drawing.Printing.Margins(254, 254, 254, 254)
        Me.DgVprint1.PrintBackColor = True
        Me.DgVprint1.PrintTitlePerPage = True
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.DataGridView
        Me.DgVprint1.PrintZero = False
        Me.DgVprint1.SubTitle = ""
        Me.DgVprint1.SubTitleFont = New System.Drawing.Font("宋体", 12.0!)
        Me.DgVprint1.TableFooterFont = New System.Drawing.Font("宋体", 10.0!)
        Me.DgVprint1.TableFooterLeft = Nothing
        Me.DgVprint1.TableFooterMiddle = Nothing
        Me.DgVprint1.TableFooterRight = Nothing
        Me.DgVprint1.TableHeaderFont = New System.Drawing.Font("宋体", 10.0!)
        Me.DgVprint1.TableHeaderLeft = Nothing
        Me.DgVprint1.TableHeaderMiddle = Nothing
        Me.DgVprint1.TableHeaderRight = Nothing
        Me.DgVprint1.ZoomToPaperWidth = True
        '
        'CusTableAdapter
        '
        Me.CusTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BXDLGSTableAdapter = Nothing
        Me.TableAdapterManager.BXGSTableAdapter = Nothing
        Me.TableAdapterManager.BXMTableAdapter = Nothing
        Me.TableAdapterManager.BYNRTableAdapter = Nothing
        Me.TableAdapterManager.CusTableAdapter = Me.CusTableAdapter
        Me.TableAdapterManager.DHSPTableAdapter = Nothing
        Me.TableAdapterManager.DQKCTableAdapter = Nothing
        Me.TableAdapterManager.FWHYTableAdapter = Nothing
        Me.TableAdapterManager.FWNRTableAdapter = Nothing
        Me.TableAdapterManager.HYHDTableAdapter = Nothing
        Me.TableAdapterManager.HYTableAdapter = Nothing
        Me.TableAdapterManager.TSTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.YHDLJLTableAdapter = Nothing
        '
        'frmCus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 476)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.CusBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCus"
        Me.Text = "客户信息"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.CusBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CusBindingNavigator.ResumeLayout(False)
        Me.CusBindingNavigator.PerformLayout()
        CType(Me.CusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.CusDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DrabeDexDataSet As drabeDex.drabeDexDataSet
    Friend WithEvents CusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CusTableAdapter As drabeDex.drabeDexDataSetTableAdapters.CusTableAdapter
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CusBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CusDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DrabeDexDataSet6 As drabeDex.drabeDexDataSet6
    Friend WithEvents TableAdapterManager1 As drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager
    Friend WithEvents DrabeDexDataSet2 As drabeDex.drabeDexDataSet2
    Friend WithEvents TableAdapterManager2 As drabeDex.drabeDexDataSet2TableAdapters.TableAdapterManager
    Friend WithEvents DgVprint1 As VBprinter.DGVprint
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EAMILTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LXFSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RHSJDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SSFBComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DABHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Phone1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LXRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LicenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CusIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YSIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents JFIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
