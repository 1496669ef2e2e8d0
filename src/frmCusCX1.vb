''' <summary>
''' Lets the user find a customer: on load every Cus row fills the grid, typing in either box
''' refills it by name or by phone, and Button3 or a grid click copies the current row's first cell
''' into frmHire.TextBox1. Each fill closes the adapter's connection right after. Rows are banded in
''' two colours.
''' </summary>
Public Class frmCusCX1
    Private Sub frmCusCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CusTableAdapter.Fill(Me.DrabeDexDataSet9.Cus)
        Me.CusTableAdapter.Connection.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Each keystroke reruns the query and replaces the grid rows; it is not combined with the
        ' phone filter.
        Me.CusTableAdapter.FillByNM(Me.DrabeDexDataSet9.Cus, TextBox1.Text)
        Me.CusTableAdapter.Connection.Close()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Me.CusTableAdapter.FillByPhone(Me.DrabeDexDataSet9.Cus, TextBox2.Text)
        Me.CusTableAdapter.Connection.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' With no current row, such as after a fill that returns nothing, nothing is copied.
        If CusDataGridView.CurrentRow Is Nothing Then Return
        frmHire.TextBox1.Text = CusDataGridView.CurrentRow.Cells(0).Value
    End Sub

    Private Sub CusDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CusDataGridView.CellContentClick

    End Sub

    Private Sub CusDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CusDataGridView.CellFormatting

        ' Row 0 gets AntiqueWhite, row 1 PowderBlue, and so on by grid position.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CusDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CusDataGridView.Click
        ' Same copy as Button3, done on a grid click.
        If CusDataGridView.CurrentRow Is Nothing Then Return
        frmHire.TextBox1.Text = CusDataGridView.CurrentRow.Cells(0).Value
    End Sub
End Class
