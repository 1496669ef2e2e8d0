' Lets the user browse FWNR rows in a grid, filter them by the combo-box choice and search text,
' and copy the current row into the BXM table for the record open on frmWXBY. The grid alternates
' row colours as it paints. After each insert, the BXM grid on frmWXBY is refilled by that form's
' BHTextBox value so it shows the new row.
Imports System.Data.SqlClient
Public Class frmFWNR1

    Private Sub FWNRBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.FWNRBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet)

    End Sub
    Private Sub frmFWNR1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FWNRTableAdapter.Fill(Me.DrabeDexDataSet.FWNR)
        FWNRTableAdapter.Connection.Close()

    End Sub

    Private Sub FWNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FWNRDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Even row indexes get AntiqueWhite and odd ones PowderBlue, so row 0 is AntiqueWhite and row
    ''' 1 PowderBlue; this runs for each cell on every paint, not once per row.
    ''' </summary>
    Private Sub FWNRDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles FWNRDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each branch compares the combo text exactly, so any other text leaves the grid unchanged.
    ''' The search box text is passed as the parameter to FillByLX or FillByMC.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If Me.ToolStripComboBox1.Text = "显示全部" Then

            Me.FWNRTableAdapter.Fill(Me.DrabeDexDataSet.FWNR)
            FWNRTableAdapter.Connection.Close()
        End If
        If Me.ToolStripComboBox1.Text = "服务类型" Then

            Me.FWNRTableAdapter.FillByLX(Me.DrabeDexDataSet.FWNR, Me.ToolStripTextBox1.Text)
            FWNRTableAdapter.Connection.Close()
        End If
        If Me.ToolStripComboBox1.Text = "服务名称" Then

            Me.FWNRTableAdapter.FillByMC(Me.DrabeDexDataSet.FWNR, Me.ToolStripTextBox1.Text)
            FWNRTableAdapter.Connection.Close()
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With no rows CurrentRow would be Nothing, so the insert is skipped.
        If Me.FWNRDataGridView.RowCount = 0 Then
            Exit Sub
        End If

        ' Cells 0 to 2 of the current row plus frmWXBY's BHTextBox text become the insert
        ' arguments, and the refill below filters by that same text.
        BXMTableAdapter.InsertQuery(Me.FWNRDataGridView.CurrentRow.Cells(0).Value, Me.FWNRDataGridView.CurrentRow.Cells(1).Value, Me.FWNRDataGridView.CurrentRow.Cells(2).Value, frmWXBY.BHTextBox.Text)
        frmWXBY.BXMTableAdapter.Fill(frmWXBY.DrabeDexDataSet.BXM, frmWXBY.BHTextBox.Text)
        frmWXBY.BXMTableAdapter.Connection.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
