''' <summary>
''' When the form loads, it fills several dataset tables with the value from the second cell of the
''' current row of frmLXZHT's grid, closes each adapter's connection after its fill, and then
''' renders the report from those tables.
''' </summary>
Public Class frmHTPRINT

    ''' <summary>
    ''' frmLXZHT's grid must have a current row; if CurrentRow is Nothing, the first fill throws.
    ''' </summary>
    Private Sub frmHTPRINT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '合同详细
        Me.HireTableAdapter.FillByBH(Me.drabeDexDataSet2.Hire, frmLXZHT.DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireTableAdapter.Connection.Close()
        Me.HireNRTableAdapter.FillBYBH(Me.drabeDexDataSet2.HireNR, frmLXZHT.DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireNRTableAdapter.Connection.Close()
        Me.HireghNRTableAdapter.FillByBH(Me.drabeDexDataSet6.HireghNR, frmLXZHT.DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireghNRTableAdapter.Connection.Close()
        Me.CLBTNRTableAdapter.FillByBH(Me.drabeDexDataSet2.CLBTNR, frmLXZHT.DataGridView1.CurrentRow.Cells(1).Value)
        Me.CLBTNRTableAdapter.Connection.Close()
        Me.DSPCNRTableAdapter.FillByBH(Me.drabeDexDataSet2.DSPCNR, frmLXZHT.DataGridView1.CurrentRow.Cells(1).Value)
        Me.DSPCNRTableAdapter.Connection.Close()
        Me.JSDTableAdapter.FillByHTBH(Me.drabeDexDataSet2.JSD, frmLXZHT.DataGridView1.CurrentRow.Cells(1).Value)
        Me.JSDTableAdapter.Connection.Close()
        '完成验收单
        Me.YSTableAdapter.FillWANCHENG(Me.drabeDexDataSet2.YS, frmLXZHT.DataGridView1.CurrentRow.Cells(1).Value)
        Me.YSTableAdapter.Connection.Close()
        Me.YS1TableAdapter.FillDAIFU(Me.drabeDexDataSet2.YS1, frmLXZHT.DataGridView1.CurrentRow.Cells(1).Value)
        Me.YS1TableAdapter.Connection.Close()

        ' The report is refreshed only after every table is filled, so it shows the loaded data.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
