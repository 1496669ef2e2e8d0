''' <summary>
''' Fills two report datasets with hire rows filtered by frmGHQD's TextBox7 value, then renders the
''' report.
''' </summary>
Public Class frmGHQDP

    Private Sub frmGHQDP_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.HireTableAdapter.FillByBH(Me.drabeDexDataSet2.Hire, frmGHQD.TextBox7.Text)
        Me.HireghNRTableAdapter.FillByBH(Me.drabeDexDataSet6.HireghNR, frmGHQD.TextBox7.Text)
        Me.HireghNRTableAdapter.Connection.Close()
        ' Runs after both fills so the report shows the loaded rows.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
