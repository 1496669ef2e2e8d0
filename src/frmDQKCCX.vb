' Loads DataTable1 into a grid and copies the selected row into the BYNR table under the number
' shown in frmWXBY's BHTextBox, then reloads frmWXBY's BYNR data for that number. Rows are shaded
' alternately, and two buttons close the form.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop

Public Class frmDQKCCX


    Private Sub frmDQKCCX_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The adapter's connection is closed explicitly once the grid data is loaded.
        Me.DataTable1TableAdapter.Fill(Me.DrabeDexDataSet.DataTable1)
        Me.DataTable1TableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton9_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' With no rows CurrentRow is Nothing, so the Cells lookups below would fail.
        If DataTable1DataGridView.RowCount = 0 Then
            Return
        End If
        Debug.Print(Me.DataTable1DataGridView.CurrentRow.Cells(1).Value)
        ' Arguments come from fixed grid column positions (cell 5 is passed three times), so
        ' reordering grid columns changes what gets inserted.
        Me.BYNRTableAdapter.InsertQuery(Me.DataTable1DataGridView.CurrentRow.Cells(1).Value, Me.DataTable1DataGridView.CurrentRow.Cells(2).Value, Me.DataTable1DataGridView.CurrentRow.Cells(7).Value, Me.DataTable1DataGridView.CurrentRow.Cells(3).Value, "", "1", Me.DataTable1DataGridView.CurrentRow.Cells(5).Value, Me.DataTable1DataGridView.CurrentRow.Cells(5).Value, "0", Me.DataTable1DataGridView.CurrentRow.Cells(5).Value, "", frmWXBY.BHTextBox.Text, Me.DataTable1DataGridView.CurrentRow.Cells(0).Value, Me.DataTable1DataGridView.CurrentRow.Cells(9).Value)
        ' Refilling frmWXBY with the same BHTextBox value makes the new row appear there.
        frmWXBY.BYNRTableAdapter.Fill(frmWXBY.DrabeDexDataSet.BYNR, frmWXBY.BHTextBox.Text)
        frmWXBY.BYNRTableAdapter.Connection.Close()

    End Sub

    Private Sub DataTable1DataGridView_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataTable1DataGridView.CellContentClick

    End Sub

    Private Sub DataTable1DataGridView_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataTable1DataGridView.CellFormatting
        ' Row 0 gets AntiqueWhite, row 1 PowderBlue, row 2 AntiqueWhite again.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
End Class
