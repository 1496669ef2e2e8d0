<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWXBYP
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.drabeDexDataSet = New drabeDex.drabeDexDataSet()
        Me.WXBYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WXBYTableAdapter = New drabeDex.drabeDexDataSetTableAdapters.WXBYTableAdapter()
        Me.BXMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BXMTableAdapter = New drabeDex.drabeDexDataSetTableAdapters.BXMTableAdapter()
        Me.BYNRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BYNRTableAdapter = New drabeDex.drabeDexDataSetTableAdapters.BYNRTableAdapter()
        CType(Me.drabeDexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WXBYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BXMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BYNRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.WXBYBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.BXMBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.BYNRBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "drabeDex.RpWXBY.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(800, 450)
        Me.ReportViewer1.TabIndex = 0
        '
        'drabeDexDataSet
        '
        Me.drabeDexDataSet.DataSetName = "drabeDexDataSet"
        Me.drabeDexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WXBYBindingSource
        '
        Me.WXBYBindingSource.DataMember = "WXBY"
        Me.WXBYBindingSource.DataSource = Me.drabeDexDataSet
        '
        'WXBYTableAdapter
        '
        Me.WXBYTableAdapter.ClearBeforeFill = True
        '
        'BXMBindingSource
        '
        Me.BXMBindingSource.DataMember = "BXM"
        Me.BXMBindingSource.DataSource = Me.drabeDexDataSet
        '
        'BXMTableAdapter
        '
        Me.BXMTableAdapter.ClearBeforeFill = True
        '
        'BYNRBindingSource
        '
        Me.BYNRBindingSource.DataMember = "BYNR"
        Me.BYNRBindingSource.DataSource = Me.drabeDexDataSet
        '
        'BYNRTableAdapter
        '
        Me.BYNRTableAdapter.ClearBeforeFill = True
        '
        'frmWXBYP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmWXBYP"
        Me.Text = "打印"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.drabeDexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WXBYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BXMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BYNRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents WXBYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents drabeDexDataSet As drabeDex.drabeDexDataSet
    Friend WithEvents BXMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BYNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WXBYTableAdapter As drabeDex.drabeDexDataSetTableAdapters.WXBYTableAdapter
    Friend WithEvents BXMTableAdapter As drabeDex.drabeDexDataSetTableAdapters.BXMTableAdapter
    Friend WithEvents BYNRTableAdapter As drabeDex.drabeDexDataSetTableAdapters.BYNRTableAdapter
End Class
