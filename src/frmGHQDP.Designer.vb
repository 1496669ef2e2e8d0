<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGHQDP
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.drabeDexDataSet2 = New drabeDex.drabeDexDataSet2()
        Me.HireBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HireTableAdapter = New drabeDex.drabeDexDataSet2TableAdapters.HireTableAdapter()
        Me.drabeDexDataSet6 = New drabeDex.drabeDexDataSet6()
        Me.HireghNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HireghNRTableAdapter = New drabeDex.drabeDexDataSet6TableAdapters.HireghNRTableAdapter()
        CType(Me.drabeDexDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.drabeDexDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HireghNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "DataSet1"
        ReportDataSource3.Value = Me.HireBindingSource
        ReportDataSource4.Name = "DataSet2"
        ReportDataSource4.Value = Me.HireghNRBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "drabeDex.RepGHQD.rdlc"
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
        'HireBindingSource
        '
        Me.HireBindingSource.DataMember = "Hire"
        Me.HireBindingSource.DataSource = Me.drabeDexDataSet2
        '
        'HireTableAdapter
        '
        Me.HireTableAdapter.ClearBeforeFill = True
        '
        'drabeDexDataSet6
        '
        Me.drabeDexDataSet6.DataSetName = "drabeDexDataSet6"
        Me.drabeDexDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HireghNRBindingSource
        '
        Me.HireghNRBindingSource.DataMember = "HireghNR"
        Me.HireghNRBindingSource.DataSource = Me.drabeDexDataSet6
        '
        'HireghNRTableAdapter
        '
        Me.HireghNRTableAdapter.ClearBeforeFill = True
        '
        'frmGHQDP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmGHQDP"
        Me.Text = "打印"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.drabeDexDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.drabeDexDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HireghNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents HireBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents drabeDexDataSet2 As drabeDex.drabeDexDataSet2
    Friend WithEvents HireghNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents drabeDexDataSet6 As drabeDex.drabeDexDataSet6
    Friend WithEvents HireTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.HireTableAdapter
    Friend WithEvents HireghNRTableAdapter As drabeDex.drabeDexDataSet6TableAdapters.HireghNRTableAdapter
End Class
