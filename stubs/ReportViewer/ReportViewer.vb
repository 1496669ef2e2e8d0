' Stand-in for Microsoft.Reporting.WinForms (the Report Viewer control: ReportViewer, LocalReport,
' ReportDataSource), which no package registry serves for Mono. Only the members the report forms
' use. The .rdlc layout named by ReportEmbeddedResource is not rendered: RefreshReport shows, for
' each of the report's data sources, its name and its rows in a read-only grid.
Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        ''' <summary>The rows of the source: a BindingSource, DataTable or other list.</summary>
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New System.Collections.ObjectModel.Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly pages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True,
            .FlowDirection = FlowDirection.TopDown, .WrapContents = False}

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub New()
            Controls.Add(pages)
        End Sub

        ''' <summary>Shows each data source's name and current rows, one grid per source.</summary>
        Public Sub RefreshReport()
            pages.SuspendLayout()
            For Each old As Control In pages.Controls.Cast(Of Control)().ToList()
                old.Dispose()
            Next
            Dim width = Math.Max(200, pages.ClientSize.Width - SystemInformation.VerticalScrollBarWidth - 8)
            For Each source In LocalReport.DataSources
                pages.Controls.Add(New Label With {.Text = source.Name, .AutoSize = True, .Font = New Font(Font, FontStyle.Bold)})
                Dim grid As New DataGridView With {.ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                    .Width = width, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells, .DataSource = source.Value}
                pages.Controls.Add(grid)
                grid.Height = grid.ColumnHeadersHeight + (BindingContext(source.Value).Count + 1) * grid.RowTemplate.Height
            Next
            pages.ResumeLayout()
        End Sub
    End Class

End Namespace
