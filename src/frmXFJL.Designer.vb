<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXFJL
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
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.SKJLDataGridView = New System.Windows.Forms.DataGridView
        Me.SKJLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrabeDexDataSet6 = New drabeDex.drabeDexDataSet6
        Me.SKJLTableAdapter = New drabeDex.drabeDexDataSet6TableAdapters.SKJLTableAdapter
        Me.TableAdapterManager = New drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager
        Me.DgVprint1 = New VBprinter.DGVprint(Me.components)
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripTextBox1, Me.ToolStripButton5, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(849, 48)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 73
        Me.ToolStrip1.Text = "ToolStrip1"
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
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"显示全部", "收款单编号", "会员卡号", "会员名称", "收款方式", "经办人"})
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
        'SKJLDataGridView
        '
        Me.SKJLDataGridView.AllowUserToAddRows = False
        Me.SKJLDataGridView.AutoGenerateColumns = False
        Me.SKJLDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SKJLDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn10})
        Me.SKJLDataGridView.DataSource = Me.SKJLBindingSource
        Me.SKJLDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SKJLDataGridView.Location = New System.Drawing.Point(0, 48)
        Me.SKJLDataGridView.Name = "SKJLDataGridView"
        Me.SKJLDataGridView.ReadOnly = True
        Me.SKJLDataGridView.RowTemplate.Height = 23
        Me.SKJLDataGridView.Size = New System.Drawing.Size(849, 382)
        Me.SKJLDataGridView.TabIndex = 74
        '
        'SKJLBindingSource
        '
        Me.SKJLBindingSource.DataMember = "SKJL"
        Me.SKJLBindingSource.DataSource = Me.DrabeDexDataSet6
        '
        'DrabeDexDataSet6
        '
        Me.DrabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.DrabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SKJLTableAdapter
        '
        Me.SKJLTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CusTableAdapter = Nothing
        Me.TableAdapterManager.CZJLTableAdapter = Nothing
        Me.TableAdapterManager.HireghNRTableAdapter = Nothing
        Me.TableAdapterManager.JFTableAdapter = Nothing
        Me.TableAdapterManager.JFXFTableAdapter = Nothing
        Me.TableAdapterManager.LXJLTableAdapter = Nothing
        Me.TableAdapterManager.SKJLTableAdapter = Me.SKJLTableAdapter
        Me.TableAdapterManager.UpdateOrder = drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.YSTableAdapter = Nothing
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
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.EntirePage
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
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "BH"
        Me.DataGridViewTextBoxColumn9.HeaderText = "收款单号"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CusBH"
        Me.DataGridViewTextBoxColumn7.HeaderText = "会员卡号"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CusName"
        Me.DataGridViewTextBoxColumn8.HeaderText = "会员名称"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DateOn"
        Me.DataGridViewTextBoxColumn3.HeaderText = "结算时间"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SK"
        Me.DataGridViewTextBoxColumn4.HeaderText = "收款"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SKFS"
        Me.DataGridViewTextBoxColumn6.HeaderText = "收款方式"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Employee"
        Me.DataGridViewTextBoxColumn2.HeaderText = "经办人"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "JLJF"
        Me.DataGridViewTextBoxColumn10.HeaderText = "奖励积分"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'frmXFJL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(849, 430)
        Me.Controls.Add(Me.SKJLDataGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmXFJL"
        Me.ShowIcon = False
        Me.Text = "消费记录"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DrabeDexDataSet6 As drabeDex.drabeDexDataSet6
    Friend WithEvents SKJLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SKJLTableAdapter As drabeDex.drabeDexDataSet6TableAdapters.SKJLTableAdapter
    Friend WithEvents TableAdapterManager As drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager
    Friend WithEvents SKJLDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DgVprint1 As VBprinter.DGVprint
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
