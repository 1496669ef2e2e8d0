<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHYJSP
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.drabeDexDataSet6 = New drabeDex.drabeDexDataSet6()
        Me.SKJLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SKJLTableAdapter = New drabeDex.drabeDexDataSet6TableAdapters.SKJLTableAdapter()
        Me.YSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.YSTableAdapter = New drabeDex.drabeDexDataSet6TableAdapters.YSTableAdapter()
        CType(Me.drabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SKJLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.SKJLBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.YSBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "drabeDex.RepHYJS.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(800, 450)
        Me.ReportViewer1.TabIndex = 0
        '
        'drabeDexDataSet6
        '
        Me.drabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.drabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SKJLBindingSource
        '
        Me.SKJLBindingSource.DataMember = "SKJL"
        Me.SKJLBindingSource.DataSource = Me.drabeDexDataSet6
        '
        'SKJLTableAdapter
        '
        Me.SKJLTableAdapter.ClearBeforeFill = True
        '
        'YSBindingSource
        '
        Me.YSBindingSource.DataMember = "YS"
        Me.YSBindingSource.DataSource = Me.drabeDexDataSet6
        '
        'YSTableAdapter
        '
        Me.YSTableAdapter.ClearBeforeFill = True
        '
        'frmHYJSP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmHYJSP"
        Me.Text = "打印"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.drabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SKJLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents SKJLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents drabeDexDataSet6 As drabeDex.drabeDexDataSet6
    Friend WithEvents YSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SKJLTableAdapter As drabeDex.drabeDexDataSet6TableAdapters.SKJLTableAdapter
    Friend WithEvents YSTableAdapter As drabeDex.drabeDexDataSet6TableAdapters.YSTableAdapter
End Class
