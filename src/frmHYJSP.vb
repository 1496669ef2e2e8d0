''' <summary>
''' Loads the SKJL and YS rows keyed by frmHYJS.TextBox1's text into the dataset, then renders
''' ReportViewer1 from them.
''' </summary>
Public Class frmHYJSP

    Private Sub frmHYJSP_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The key is read from the other form as this one loads, so TextBox1 must already be
        ' filled by then.
        Me.SKJLTableAdapter.FillByBH(Me.drabeDexDataSet6.SKJL, frmHYJS.TextBox1.Text)
        SKJLTableAdapter.Connection.Close()
        Me.YSTableAdapter.FillBySKDH(Me.drabeDexDataSet6.YS, frmHYJS.TextBox1.Text)
        YSTableAdapter.Connection.Close()
        ' Refreshing after both fills lets the report read the loaded tables.
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
