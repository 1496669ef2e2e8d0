<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBXLP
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
        Dim IDLabel As System.Windows.Forms.Label
        Dim CustomerNumberLabel As System.Windows.Forms.Label
        Dim SSFBLabel As System.Windows.Forms.Label
        Dim SerialNumberLabel As System.Windows.Forms.Label
        Dim CustomerNameLabel As System.Windows.Forms.Label
        Dim LXRLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim BHLabel As System.Windows.Forms.Label
        Dim TBGSLabel As System.Windows.Forms.Label
        Dim BXBAHLabel As System.Windows.Forms.Label
        Dim EmployeeLabel As System.Windows.Forms.Label
        Dim Employee1Label As System.Windows.Forms.Label
        Dim SYRLabel As System.Windows.Forms.Label
        Dim PriceLabel As System.Windows.Forms.Label
        Dim Price1Label As System.Windows.Forms.Label
        Dim SumFeeLabel As System.Windows.Forms.Label
        Dim JASJLabel As System.Windows.Forms.Label
        Dim JSSJLabel As System.Windows.Forms.Label
        Dim PKSJLabel As System.Windows.Forms.Label
        Dim LKSJLabel As System.Windows.Forms.Label
        Dim LKSJ1Label As System.Windows.Forms.Label
        Dim DescriLabel As System.Windows.Forms.Label
        Dim LKRLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBXLP))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.BXLPBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BXLPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet1 = New drabeDex.drabeDexDataSet1
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.TBGSComboBox = New System.Windows.Forms.ComboBox
        Me.LKRTextBox = New System.Windows.Forms.TextBox
        Me.CustomerNumberTextBox = New System.Windows.Forms.TextBox
        Me.SSFBTextBox = New System.Windows.Forms.TextBox
        Me.SerialNumberTextBox = New System.Windows.Forms.TextBox
        Me.CustomerNameTextBox = New System.Windows.Forms.TextBox
        Me.LXRTextBox = New System.Windows.Forms.TextBox
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.BHTextBox = New System.Windows.Forms.TextBox
        Me.BXBAHTextBox = New System.Windows.Forms.TextBox
        Me.EmployeeTextBox = New System.Windows.Forms.TextBox
        Me.Employee1TextBox = New System.Windows.Forms.TextBox
        Me.SYRTextBox = New System.Windows.Forms.TextBox
        Me.PriceTextBox = New System.Windows.Forms.TextBox
        Me.Price1TextBox = New System.Windows.Forms.TextBox
        Me.SumFeeTextBox = New System.Windows.Forms.TextBox
        Me.JASJDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.JSSJDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.PKSJDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.LKSJDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.LKSJ1DateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.DescriTextBox = New System.Windows.Forms.TextBox
        Me.BXLPIDTextBox = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.BXLPDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BXLPTableAdapter = New drabeDex.drabeDexDataSet1TableAdapters.BXLPTableAdapter
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet1TableAdapters.TableAdapterManager
        Me.DgVprint1 = New VBprinter.DGVprint(Me.components)
        IDLabel = New System.Windows.Forms.Label
        CustomerNumberLabel = New System.Windows.Forms.Label
        SSFBLabel = New System.Windows.Forms.Label
        SerialNumberLabel = New System.Windows.Forms.Label
        CustomerNameLabel = New System.Windows.Forms.Label
        LXRLabel = New System.Windows.Forms.Label
        PhoneLabel = New System.Windows.Forms.Label
        BHLabel = New System.Windows.Forms.Label
        TBGSLabel = New System.Windows.Forms.Label
        BXBAHLabel = New System.Windows.Forms.Label
        EmployeeLabel = New System.Windows.Forms.Label
        Employee1Label = New System.Windows.Forms.Label
        SYRLabel = New System.Windows.Forms.Label
        PriceLabel = New System.Windows.Forms.Label
        Price1Label = New System.Windows.Forms.Label
        SumFeeLabel = New System.Windows.Forms.Label
        JASJLabel = New System.Windows.Forms.Label
        JSSJLabel = New System.Windows.Forms.Label
        PKSJLabel = New System.Windows.Forms.Label
        LKSJLabel = New System.Windows.Forms.Label
        LKSJ1Label = New System.Windows.Forms.Label
        DescriLabel = New System.Windows.Forms.Label
        LKRLabel = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        CType(Me.BXLPBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BXLPBindingNavigator.SuspendLayout()
        CType(Me.BXLPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrabeDexDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.BXLPDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(381, 346)
        IDLabel.Name = "BXLPIDLabel"
        IDLabel.Size = New System.Drawing.Size(47, 12)
        IDLabel.TabIndex = 0
        IDLabel.Text = "BXLPID:"
        IDLabel.Visible = False
        '
        'CustomerNumberLabel
        '
        CustomerNumberLabel.AutoSize = True
        CustomerNumberLabel.Location = New System.Drawing.Point(14, 13)
        CustomerNumberLabel.Name = "CustomerNumberLabel"
        CustomerNumberLabel.Size = New System.Drawing.Size(53, 12)
        CustomerNumberLabel.TabIndex = 2
        CustomerNumberLabel.Text = "会员卡号"
        '
        'SSFBLabel
        '
        SSFBLabel.AutoSize = True
        SSFBLabel.Location = New System.Drawing.Point(327, 13)
        SSFBLabel.Name = "SSFBLabel"
        SSFBLabel.Size = New System.Drawing.Size(53, 12)
        SSFBLabel.TabIndex = 6
        SSFBLabel.Text = "归属部门"
        '
        'SerialNumberLabel
        '
        SerialNumberLabel.AutoSize = True
        SerialNumberLabel.Location = New System.Drawing.Point(327, 40)
        SerialNumberLabel.Name = "SerialNumberLabel"
        SerialNumberLabel.Size = New System.Drawing.Size(41, 12)
        SerialNumberLabel.TabIndex = 8
        SerialNumberLabel.Text = "车牌号"
        '
        'CustomerNameLabel
        '
        CustomerNameLabel.AutoSize = True
        CustomerNameLabel.Location = New System.Drawing.Point(14, 40)
        CustomerNameLabel.Name = "CustomerNameLabel"
        CustomerNameLabel.Size = New System.Drawing.Size(53, 12)
        CustomerNameLabel.TabIndex = 10
        CustomerNameLabel.Text = "会员名称"
        '
        'LXRLabel
        '
        LXRLabel.AutoSize = True
        LXRLabel.Location = New System.Drawing.Point(327, 67)
        LXRLabel.Name = "LXRLabel"
        LXRLabel.Size = New System.Drawing.Size(41, 12)
        LXRLabel.TabIndex = 12
        LXRLabel.Text = "联系人"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.Location = New System.Drawing.Point(14, 67)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(53, 12)
        PhoneLabel.TabIndex = 14
        PhoneLabel.Text = "联系电话"
        '
        'BHLabel
        '
        BHLabel.AutoSize = True
        BHLabel.Location = New System.Drawing.Point(14, 94)
        BHLabel.Name = "BHLabel"
        BHLabel.Size = New System.Drawing.Size(53, 12)
        BHLabel.TabIndex = 16
        BHLabel.Text = "理赔编号"
        '
        'TBGSLabel
        '
        TBGSLabel.AutoSize = True
        TBGSLabel.Location = New System.Drawing.Point(327, 203)
        TBGSLabel.Name = "TBGSLabel"
        TBGSLabel.Size = New System.Drawing.Size(53, 12)
        TBGSLabel.TabIndex = 18
        TBGSLabel.Text = "投保公司"
        '
        'BXBAHLabel
        '
        BXBAHLabel.AutoSize = True
        BXBAHLabel.Location = New System.Drawing.Point(327, 94)
        BXBAHLabel.Name = "BXBAHLabel"
        BXBAHLabel.Size = New System.Drawing.Size(65, 12)
        BXBAHLabel.TabIndex = 20
        BXBAHLabel.Text = "保险报案号"
        '
        'EmployeeLabel
        '
        EmployeeLabel.AutoSize = True
        EmployeeLabel.Location = New System.Drawing.Point(14, 121)
        EmployeeLabel.Name = "EmployeeLabel"
        EmployeeLabel.Size = New System.Drawing.Size(65, 12)
        EmployeeLabel.TabIndex = 22
        EmployeeLabel.Text = "理赔经手人"
        '
        'Employee1Label
        '
        Employee1Label.AutoSize = True
        Employee1Label.Location = New System.Drawing.Point(327, 121)
        Employee1Label.Name = "Employee1Label"
        Employee1Label.Size = New System.Drawing.Size(65, 12)
        Employee1Label.TabIndex = 24
        Employee1Label.Text = "材料审核人"
        '
        'SYRLabel
        '
        SYRLabel.AutoSize = True
        SYRLabel.Location = New System.Drawing.Point(14, 151)
        SYRLabel.Name = "SYRLabel"
        SYRLabel.Size = New System.Drawing.Size(41, 12)
        SYRLabel.TabIndex = 26
        SYRLabel.Text = "受益人"
        '
        'PriceLabel
        '
        PriceLabel.AutoSize = True
        PriceLabel.Location = New System.Drawing.Point(14, 178)
        PriceLabel.Name = "PriceLabel"
        PriceLabel.Size = New System.Drawing.Size(53, 12)
        PriceLabel.TabIndex = 30
        PriceLabel.Text = "维修金额"
        '
        'Price1Label
        '
        Price1Label.AutoSize = True
        Price1Label.Location = New System.Drawing.Point(327, 178)
        Price1Label.Name = "Price1Label"
        Price1Label.Size = New System.Drawing.Size(53, 12)
        Price1Label.TabIndex = 32
        Price1Label.Text = "人伤金额"
        '
        'SumFeeLabel
        '
        SumFeeLabel.AutoSize = True
        SumFeeLabel.Location = New System.Drawing.Point(14, 205)
        SumFeeLabel.Name = "SumFeeLabel"
        SumFeeLabel.Size = New System.Drawing.Size(53, 12)
        SumFeeLabel.TabIndex = 34
        SumFeeLabel.Text = "合计金额"
        '
        'JASJLabel
        '
        JASJLabel.AutoSize = True
        JASJLabel.Location = New System.Drawing.Point(14, 233)
        JASJLabel.Name = "JASJLabel"
        JASJLabel.Size = New System.Drawing.Size(53, 12)
        JASJLabel.TabIndex = 36
        JASJLabel.Text = "结案时间"
        '
        'JSSJLabel
        '
        JSSJLabel.AutoSize = True
        JSSJLabel.Location = New System.Drawing.Point(327, 231)
        JSSJLabel.Name = "JSSJLabel"
        JSSJLabel.Size = New System.Drawing.Size(77, 12)
        JSSJLabel.TabIndex = 38
        JSSJLabel.Text = "材料接收时间"
        '
        'PKSJLabel
        '
        PKSJLabel.AutoSize = True
        PKSJLabel.Location = New System.Drawing.Point(14, 260)
        PKSJLabel.Name = "PKSJLabel"
        PKSJLabel.Size = New System.Drawing.Size(77, 12)
        PKSJLabel.TabIndex = 40
        PKSJLabel.Text = "保险赔款时间"
        '
        'LKSJLabel
        '
        LKSJLabel.AutoSize = True
        LKSJLabel.Location = New System.Drawing.Point(327, 260)
        LKSJLabel.Name = "LKSJLabel"
        LKSJLabel.Size = New System.Drawing.Size(77, 12)
        LKSJLabel.TabIndex = 42
        LKSJLabel.Text = "理赔领款时间"
        '
        'LKSJ1Label
        '
        LKSJ1Label.AutoSize = True
        LKSJ1Label.Location = New System.Drawing.Point(14, 287)
        LKSJ1Label.Name = "LKSJ1Label"
        LKSJ1Label.Size = New System.Drawing.Size(89, 12)
        LKSJ1Label.TabIndex = 44
        LKSJ1Label.Text = "受益人领款时间"
        '
        'DescriLabel
        '
        DescriLabel.AutoSize = True
        DescriLabel.Location = New System.Drawing.Point(14, 313)
        DescriLabel.Name = "DescriLabel"
        DescriLabel.Size = New System.Drawing.Size(29, 12)
        DescriLabel.TabIndex = 46
        DescriLabel.Text = "备注"
        '
        'LKRLabel
        '
        LKRLabel.AutoSize = True
        LKRLabel.Location = New System.Drawing.Point(327, 151)
        LKRLabel.Name = "LKRLabel"
        LKRLabel.Size = New System.Drawing.Size(41, 12)
        LKRLabel.TabIndex = 47
        LKRLabel.Text = "领款人"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(718, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 10
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = Global.drabeDex.My.Resources.Resources.Mac_OS_X_Modern_Icon_20
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton1.Text = "新建"
        Me.ToolStripButton1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = Global.drabeDex.My.Resources.Resources.Mac_OS_X_Modern_Icon_59
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton2.Text = "修改"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = Global.drabeDex.My.Resources.Resources.Stylewriter_2
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton3.Text = "报表"
        Me.ToolStripButton3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = Global.drabeDex.My.Resources.Resources.ePack_locked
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
        Me.ToolStripButton7.Image = Global.drabeDex.My.Resources.Resources.ePack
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
        Me.ToolStripButton8.Image = Global.drabeDex.My.Resources.Resources.eTrash_empty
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
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "会员卡号", "会员名称", "理赔编号", "理赔经手人", "材料审核人", "投保公司"})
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
        Me.ToolStripButton5.Image = Global.drabeDex.My.Resources.Resources.Sherlock
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton5.Text = "查询"
        Me.ToolStripButton5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Image = Global.drabeDex.My.Resources.Resources.appico
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 45)
        Me.ToolStripButton9.Text = "关闭"
        Me.ToolStripButton9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ToolStripButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BXLPBindingNavigator
        '
        Me.BXLPBindingNavigator.AddNewItem = Nothing
        Me.BXLPBindingNavigator.BindingSource = Me.BXLPBindingSource
        Me.BXLPBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BXLPBindingNavigator.DeleteItem = Nothing
        Me.BXLPBindingNavigator.Dock = System.Windows.Forms.DockStyle.Left
        Me.BXLPBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BXLPBindingNavigator.Location = New System.Drawing.Point(0, 48)
        Me.BXLPBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BXLPBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BXLPBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BXLPBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BXLPBindingNavigator.Name = "BXLPBindingNavigator"
        Me.BXLPBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BXLPBindingNavigator.Size = New System.Drawing.Size(53, 450)
        Me.BXLPBindingNavigator.TabIndex = 11
        Me.BXLPBindingNavigator.Text = "BindingNavigator1"
        '
        'BXLPBindingSource
        '
        Me.BXLPBindingSource.DataMember = "BXLP"
        Me.BXLPBindingSource.DataSource = Me.DrabeDexDataSet1
        '
        'DrabeDexDataSet1
        '
        Me.DrabeDexDataSet1.DataSetName = "drabeDexDataSet1"
        Me.DrabeDexDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TabControl1.Size = New System.Drawing.Size(665, 450)
        Me.TabControl1.TabIndex = 12
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.TBGSComboBox)
        Me.TabPage1.Controls.Add(LKRLabel)
        Me.TabPage1.Controls.Add(Me.LKRTextBox)
        Me.TabPage1.Controls.Add(IDLabel)
        Me.TabPage1.Controls.Add(CustomerNumberLabel)
        Me.TabPage1.Controls.Add(Me.CustomerNumberTextBox)
        Me.TabPage1.Controls.Add(SSFBLabel)
        Me.TabPage1.Controls.Add(Me.SSFBTextBox)
        Me.TabPage1.Controls.Add(SerialNumberLabel)
        Me.TabPage1.Controls.Add(Me.SerialNumberTextBox)
        Me.TabPage1.Controls.Add(CustomerNameLabel)
        Me.TabPage1.Controls.Add(Me.CustomerNameTextBox)
        Me.TabPage1.Controls.Add(LXRLabel)
        Me.TabPage1.Controls.Add(Me.LXRTextBox)
        Me.TabPage1.Controls.Add(PhoneLabel)
        Me.TabPage1.Controls.Add(Me.PhoneTextBox)
        Me.TabPage1.Controls.Add(BHLabel)
        Me.TabPage1.Controls.Add(Me.BHTextBox)
        Me.TabPage1.Controls.Add(TBGSLabel)
        Me.TabPage1.Controls.Add(BXBAHLabel)
        Me.TabPage1.Controls.Add(Me.BXBAHTextBox)
        Me.TabPage1.Controls.Add(EmployeeLabel)
        Me.TabPage1.Controls.Add(Me.EmployeeTextBox)
        Me.TabPage1.Controls.Add(Employee1Label)
        Me.TabPage1.Controls.Add(Me.Employee1TextBox)
        Me.TabPage1.Controls.Add(SYRLabel)
        Me.TabPage1.Controls.Add(Me.SYRTextBox)
        Me.TabPage1.Controls.Add(PriceLabel)
        Me.TabPage1.Controls.Add(Me.PriceTextBox)
        Me.TabPage1.Controls.Add(Price1Label)
        Me.TabPage1.Controls.Add(Me.Price1TextBox)
        Me.TabPage1.Controls.Add(SumFeeLabel)
        Me.TabPage1.Controls.Add(Me.SumFeeTextBox)
        Me.TabPage1.Controls.Add(JASJLabel)
        Me.TabPage1.Controls.Add(Me.JASJDateTimePicker)
        Me.TabPage1.Controls.Add(JSSJLabel)
        Me.TabPage1.Controls.Add(Me.JSSJDateTimePicker)
        Me.TabPage1.Controls.Add(PKSJLabel)
        Me.TabPage1.Controls.Add(Me.PKSJDateTimePicker)
        Me.TabPage1.Controls.Add(LKSJLabel)
        Me.TabPage1.Controls.Add(Me.LKSJDateTimePicker)
        Me.TabPage1.Controls.Add(LKSJ1Label)
        Me.TabPage1.Controls.Add(Me.LKSJ1DateTimePicker)
        Me.TabPage1.Controls.Add(DescriLabel)
        Me.TabPage1.Controls.Add(Me.DescriTextBox)
        Me.TabPage1.Controls.Add(Me.BXLPIDTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(657, 424)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "详细信息"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(537, 346)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 21)
        Me.Button3.TabIndex = 151
        Me.Button3.Text = "放弃"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(447, 346)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 21)
        Me.Button4.TabIndex = 150
        Me.Button4.Text = "保存"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(537, 339)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 21)
        Me.Button2.TabIndex = 149
        Me.Button2.Text = "放弃"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(447, 339)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 21)
        Me.Button1.TabIndex = 148
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TBGSComboBox
        '
        Me.TBGSComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "TBGS", True))
        Me.TBGSComboBox.FormattingEnabled = True
        Me.TBGSComboBox.Location = New System.Drawing.Point(434, 200)
        Me.TBGSComboBox.Name = "TBGSComboBox"
        Me.TBGSComboBox.Size = New System.Drawing.Size(200, 20)
        Me.TBGSComboBox.TabIndex = 49
        '
        'LKRTextBox
        '
        Me.LKRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "LKR", True))
        Me.LKRTextBox.Location = New System.Drawing.Point(434, 148)
        Me.LKRTextBox.Name = "LKRTextBox"
        Me.LKRTextBox.Size = New System.Drawing.Size(200, 21)
        Me.LKRTextBox.TabIndex = 48
        '
        'CustomerNumberTextBox
        '
        Me.CustomerNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "CustomerNumber", True))
        Me.CustomerNumberTextBox.Location = New System.Drawing.Point(121, 10)
        Me.CustomerNumberTextBox.Name = "CustomerNumberTextBox"
        Me.CustomerNumberTextBox.Size = New System.Drawing.Size(200, 21)
        Me.CustomerNumberTextBox.TabIndex = 3
        '
        'SSFBTextBox
        '
        Me.SSFBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "SSFB", True))
        Me.SSFBTextBox.Enabled = False
        Me.SSFBTextBox.Location = New System.Drawing.Point(434, 10)
        Me.SSFBTextBox.Name = "SSFBTextBox"
        Me.SSFBTextBox.Size = New System.Drawing.Size(200, 21)
        Me.SSFBTextBox.TabIndex = 7
        '
        'SerialNumberTextBox
        '
        Me.SerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "SerialNumber", True))
        Me.SerialNumberTextBox.Enabled = False
        Me.SerialNumberTextBox.Location = New System.Drawing.Point(434, 37)
        Me.SerialNumberTextBox.Name = "SerialNumberTextBox"
        Me.SerialNumberTextBox.Size = New System.Drawing.Size(200, 21)
        Me.SerialNumberTextBox.TabIndex = 9
        '
        'CustomerNameTextBox
        '
        Me.CustomerNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "CustomerName", True))
        Me.CustomerNameTextBox.Enabled = False
        Me.CustomerNameTextBox.Location = New System.Drawing.Point(121, 37)
        Me.CustomerNameTextBox.Name = "CustomerNameTextBox"
        Me.CustomerNameTextBox.Size = New System.Drawing.Size(200, 21)
        Me.CustomerNameTextBox.TabIndex = 11
        '
        'LXRTextBox
        '
        Me.LXRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "LXR", True))
        Me.LXRTextBox.Location = New System.Drawing.Point(434, 64)
        Me.LXRTextBox.Name = "LXRTextBox"
        Me.LXRTextBox.Size = New System.Drawing.Size(200, 21)
        Me.LXRTextBox.TabIndex = 13
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(121, 64)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(200, 21)
        Me.PhoneTextBox.TabIndex = 15
        '
        'BHTextBox
        '
        Me.BHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "BH", True))
        Me.BHTextBox.Location = New System.Drawing.Point(121, 91)
        Me.BHTextBox.Name = "BHTextBox"
        Me.BHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BHTextBox.TabIndex = 17
        '
        'BXBAHTextBox
        '
        Me.BXBAHTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "BXBAH", True))
        Me.BXBAHTextBox.Location = New System.Drawing.Point(434, 91)
        Me.BXBAHTextBox.Name = "BXBAHTextBox"
        Me.BXBAHTextBox.Size = New System.Drawing.Size(200, 21)
        Me.BXBAHTextBox.TabIndex = 21
        '
        'EmployeeTextBox
        '
        Me.EmployeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "Employee", True))
        Me.EmployeeTextBox.Location = New System.Drawing.Point(121, 118)
        Me.EmployeeTextBox.Name = "EmployeeTextBox"
        Me.EmployeeTextBox.Size = New System.Drawing.Size(200, 21)
        Me.EmployeeTextBox.TabIndex = 23
        '
        'Employee1TextBox
        '
        Me.Employee1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "Employee1", True))
        Me.Employee1TextBox.Location = New System.Drawing.Point(434, 118)
        Me.Employee1TextBox.Name = "Employee1TextBox"
        Me.Employee1TextBox.Size = New System.Drawing.Size(200, 21)
        Me.Employee1TextBox.TabIndex = 25
        '
        'SYRTextBox
        '
        Me.SYRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "SYR", True))
        Me.SYRTextBox.Location = New System.Drawing.Point(121, 148)
        Me.SYRTextBox.Name = "SYRTextBox"
        Me.SYRTextBox.Size = New System.Drawing.Size(200, 21)
        Me.SYRTextBox.TabIndex = 27
        '
        'PriceTextBox
        '
        Me.PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "Price", True))
        Me.PriceTextBox.Location = New System.Drawing.Point(121, 175)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(200, 21)
        Me.PriceTextBox.TabIndex = 31
        '
        'Price1TextBox
        '
        Me.Price1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "Price1", True))
        Me.Price1TextBox.Location = New System.Drawing.Point(434, 175)
        Me.Price1TextBox.Name = "Price1TextBox"
        Me.Price1TextBox.Size = New System.Drawing.Size(200, 21)
        Me.Price1TextBox.TabIndex = 33
        '
        'SumFeeTextBox
        '
        Me.SumFeeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "SumFee", True))
        Me.SumFeeTextBox.Location = New System.Drawing.Point(121, 202)
        Me.SumFeeTextBox.Name = "SumFeeTextBox"
        Me.SumFeeTextBox.Size = New System.Drawing.Size(200, 21)
        Me.SumFeeTextBox.TabIndex = 35
        '
        'JASJDateTimePicker
        '
        Me.JASJDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BXLPBindingSource, "JASJ", True))
        Me.JASJDateTimePicker.Location = New System.Drawing.Point(121, 229)
        Me.JASJDateTimePicker.Name = "JASJDateTimePicker"
        Me.JASJDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.JASJDateTimePicker.TabIndex = 37
        '
        'JSSJDateTimePicker
        '
        Me.JSSJDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BXLPBindingSource, "JSSJ", True))
        Me.JSSJDateTimePicker.Location = New System.Drawing.Point(434, 227)
        Me.JSSJDateTimePicker.Name = "JSSJDateTimePicker"
        Me.JSSJDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.JSSJDateTimePicker.TabIndex = 39
        '
        'PKSJDateTimePicker
        '
        Me.PKSJDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BXLPBindingSource, "PKSJ", True))
        Me.PKSJDateTimePicker.Location = New System.Drawing.Point(121, 256)
        Me.PKSJDateTimePicker.Name = "PKSJDateTimePicker"
        Me.PKSJDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.PKSJDateTimePicker.TabIndex = 41
        '
        'LKSJDateTimePicker
        '
        Me.LKSJDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BXLPBindingSource, "LKSJ", True))
        Me.LKSJDateTimePicker.Location = New System.Drawing.Point(434, 256)
        Me.LKSJDateTimePicker.Name = "LKSJDateTimePicker"
        Me.LKSJDateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.LKSJDateTimePicker.TabIndex = 43
        '
        'LKSJ1DateTimePicker
        '
        Me.LKSJ1DateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BXLPBindingSource, "LKSJ1", True))
        Me.LKSJ1DateTimePicker.Location = New System.Drawing.Point(121, 283)
        Me.LKSJ1DateTimePicker.Name = "LKSJ1DateTimePicker"
        Me.LKSJ1DateTimePicker.Size = New System.Drawing.Size(200, 21)
        Me.LKSJ1DateTimePicker.TabIndex = 45
        '
        'DescriTextBox
        '
        Me.DescriTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "Descri", True))
        Me.DescriTextBox.Location = New System.Drawing.Point(121, 310)
        Me.DescriTextBox.Name = "DescriTextBox"
        Me.DescriTextBox.Size = New System.Drawing.Size(513, 21)
        Me.DescriTextBox.TabIndex = 47
        '
        'BXLPIDTextBox
        '
        Me.BXLPIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BXLPBindingSource, "BXLPID", True))
        Me.BXLPIDTextBox.Location = New System.Drawing.Point(392, 310)
        Me.BXLPIDTextBox.Name = "BXLPIDTextBox"
        Me.BXLPIDTextBox.Size = New System.Drawing.Size(36, 21)
        Me.BXLPIDTextBox.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.BXLPDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(657, 426)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "列表信息"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'BXLPDataGridView
        '
        Me.BXLPDataGridView.AllowUserToAddRows = False
        Me.BXLPDataGridView.AutoGenerateColumns = False
        Me.BXLPDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BXLPDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.BXLPDataGridView.DataSource = Me.BXLPBindingSource
        Me.BXLPDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BXLPDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.BXLPDataGridView.Name = "BXLPDataGridView"
        Me.BXLPDataGridView.ReadOnly = True
        Me.BXLPDataGridView.RowTemplate.Height = 23
        Me.BXLPDataGridView.Size = New System.Drawing.Size(651, 420)
        Me.BXLPDataGridView.TabIndex = 12
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "CustomerNumber"
        Me.DataGridViewTextBoxColumn2.HeaderText = "会员卡号"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "CustomerName"
        Me.DataGridViewTextBoxColumn6.HeaderText = "会员名称"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SSFB"
        Me.DataGridViewTextBoxColumn4.HeaderText = "归属部门"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SerialNumber"
        Me.DataGridViewTextBoxColumn5.HeaderText = "车牌号"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn8.HeaderText = "联系电话"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn9.HeaderText = "理赔编号"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "TBGS"
        Me.DataGridViewTextBoxColumn10.HeaderText = "保险公司"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "BXBAH"
        Me.DataGridViewTextBoxColumn11.FillWeight = 110.0!
        Me.DataGridViewTextBoxColumn11.HeaderText = "保险报案号"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Employee"
        Me.DataGridViewTextBoxColumn12.FillWeight = 110.0!
        Me.DataGridViewTextBoxColumn12.HeaderText = "理赔经手人"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Employee1"
        Me.DataGridViewTextBoxColumn13.FillWeight = 110.0!
        Me.DataGridViewTextBoxColumn13.HeaderText = "材料审核人"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "SYR"
        Me.DataGridViewTextBoxColumn14.HeaderText = "受益人"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "LKR"
        Me.DataGridViewTextBoxColumn15.HeaderText = "领款人"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Price"
        Me.DataGridViewTextBoxColumn16.HeaderText = "维修金额"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Price1"
        Me.DataGridViewTextBoxColumn17.HeaderText = "人伤金额"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "SumFee"
        Me.DataGridViewTextBoxColumn18.HeaderText = "合计金额"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "JASJ"
        Me.DataGridViewTextBoxColumn19.HeaderText = "结案时间"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "JSSJ"
        Me.DataGridViewTextBoxColumn20.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn20.HeaderText = "材料接收时间"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "PKSJ"
        Me.DataGridViewTextBoxColumn21.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn21.HeaderText = "保险赔款时间"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "LKSJ"
        Me.DataGridViewTextBoxColumn22.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn22.HeaderText = "理赔领款时间"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "LKSJ1"
        Me.DataGridViewTextBoxColumn23.HeaderText = "受益人领款时间"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 120
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Descri"
        Me.DataGridViewTextBoxColumn24.HeaderText = "备注"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'BXLPTableAdapter
        '
        Me.BXLPTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BXLPTableAdapter = Me.BXLPTableAdapter
        Me.TableAdapterManager.BXTBTableAdapter = Nothing
        Me.TableAdapterManager.PGDSTableAdapter = Nothing
        Me.TableAdapterManager.PGDTableAdapter = Nothing
        Me.TableAdapterManager.PSTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.WXBYTableAdapter = Nothing
        Me.TableAdapterManager.XCYHTableAdapter = Nothing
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
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.DGVprint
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
        'frmBXLP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(718, 498)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BXLPBindingNavigator)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBXLP"
        Me.Text = "保险理赔"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.BXLPBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BXLPBindingNavigator.ResumeLayout(False)
        Me.BXLPBindingNavigator.PerformLayout()
        CType(Me.BXLPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrabeDexDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.BXLPDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents DrabeDexDataSet1 As drabeDex.drabeDexDataSet1
    Friend WithEvents BXLPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BXLPTableAdapter As drabeDex.drabeDexDataSet1TableAdapters.BXLPTableAdapter
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet1TableAdapters.TableAdapterManager
    Friend WithEvents BXLPBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents BXLPDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BXLPIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SSFBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SerialNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LXRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BXBAHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmployeeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Employee1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SYRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Price1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents SumFeeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JASJDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents JSSJDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PKSJDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents LKSJDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents LKSJ1DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LKRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TBGSComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DgVprint1 As VBprinter.DGVprint
End Class
