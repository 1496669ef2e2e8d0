''' <summary>
''' Loads the JSD record selected in frmJSD's second grid, then renders the report from it.
''' </summary>
Public Class frmJSDP

    Private Sub frmJSDP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Needs a current row in that grid, whose first cell must convert to Decimal.
        JSDTableAdapter.FillByID(drabeDexDataSet2.JSD, CDec(frmJSD.DataGridView2.CurrentRow.Cells(0).Value))
        Me.JSDTableAdapter.Connection.Close()

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
