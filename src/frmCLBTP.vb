''' <summary>
''' Loads the CLBTNR rows whose number is frmCLBT.Label7's text, then refreshes the report to show
''' them.
''' </summary>
Public Class frmCLBTP

    Private Sub frmCLBTP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CLBTNRTableAdapter.FillByBH(Me.DrabeDexDataSet2.CLBTNR, frmCLBT.Label7.Text)
        Me.CLBTNRTableAdapter.Connection.Close()
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
