''' <summary>
''' Loads the JSD table into the form's dataset when the form opens, bands DataGridView2's rows in
''' two colours, and opens frmJSDP as a modal dialog only while a row of that grid is current.
''' </summary>
Public Class frmJSD

    Private Sub frmJSD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.JSDTableAdapter.Fill(Me.drabeDexDataSet2.JSD)
        Me.JSDTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' CurrentRow is Nothing when the grid has no rows, so frmJSDP is never opened without a
        ' current slip.
        If DataGridView2.CurrentRow Is Nothing Then
            MsgBox("请选择一张结算单！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        frmJSDP.ShowDialog()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub DataGridView2_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        ' Even row indexes (0, 2, 4) get AntiqueWhite and odd ones PowderBlue, the same banding
        ' frmJLDW gives its list.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
End Class
