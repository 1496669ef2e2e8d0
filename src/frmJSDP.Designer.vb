<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJSDP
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.drabeDexDataSet2 = New drabeDex.drabeDexDataSet2()
        Me.JSDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JSDTableAdapter = New drabeDex.drabeDexDataSet2TableAdapters.JSDTableAdapter()
        CType(Me.drabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JSDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.JSDBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "drabeDex.RepJSD.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(800, 450)
        Me.ReportViewer1.TabIndex = 0
        '
        'drabeDexDataSet2
        '
        Me.drabeDexDataSet2.DataSetName = "drabeDexDataSet2"
        Me.drabeDexDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JSDBindingSource
        '
        Me.JSDBindingSource.DataMember = "JSD"
        Me.JSDBindingSource.DataSource = Me.drabeDexDataSet2
        '
        'JSDTableAdapter
        '
        Me.JSDTableAdapter.ClearBeforeFill = True
        '
        'frmJSDP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmJSDP"
        Me.Text = "打印"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.drabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JSDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents JSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents drabeDexDataSet2 As drabeDex.drabeDexDataSet2
    Friend WithEvents JSDTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.JSDTableAdapter
End Class
