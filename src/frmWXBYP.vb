''' <summary>
''' On load, fills three dataset tables, passing frmWXBY's BHTextBox text to each, then shows them
''' in a report.
''' </summary>
Public Class frmWXBYP

    Private Sub frmWXBYP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.WXBYTableAdapter.FillByBH(Me.drabeDexDataSet.WXBY, My.Forms.frmWXBY.BHTextBox.Text)
        Me.BXMTableAdapter.Fill(Me.drabeDexDataSet.BXM, My.Forms.frmWXBY.BHTextBox.Text)
        Me.BYNRTableAdapter.Fill(Me.drabeDexDataSet.BYNR, My.Forms.frmWXBY.BHTextBox.Text)
        ' Refreshed last so the report renders the rows just filled.
        Me.ReportViewer1.RefreshReport()


    End Sub


End Class
