''' <summary>
''' Lets the user look up a customer and hand its first column to frmCZJL. The Cus table is filled
''' on load and refilled by name or by phone as either box is typed in, its connection closed after
''' each fill, and a click on the grid or Button3 copies the current row's first cell into
''' frmCZJL.TextBox2.
''' </summary>
Public Class frmCusCX2
    Private Sub frmCusCX2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CusTableAdapter.Fill(DrabeDexDataSet9.Cus)
        CusTableAdapter.Connection.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' Each keystroke replaces the table's rows, so the name and phone filters do not combine:
        ' the box typed in last decides the list.
        CusTableAdapter.FillByNM(DrabeDexDataSet9.Cus, TextBox1.Text)
        CusTableAdapter.Connection.Close()
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        CusTableAdapter.FillByPhone(DrabeDexDataSet9.Cus, TextBox2.Text)
        CusTableAdapter.Connection.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If CusDataGridView.CurrentRow Is Nothing Then Return
        ' Cells(0) is the grid's first column; it is written into frmCZJL's default instance.
        frmCZJL.TextBox2.Text = CusDataGridView.CurrentRow.Cells(0).Value

    End Sub

    Private Sub CusDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles CusDataGridView.CellContentClick

    End Sub

    Private Sub CusDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles CusDataGridView.CellFormatting
        ' Even row indexes are AntiqueWhite and odd ones PowderBlue, as in frmBM's list.
        If (e.RowIndex Mod 2) = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CusDataGridView_Click(sender As Object, e As EventArgs) Handles CusDataGridView.Click
        If CusDataGridView.CurrentRow Is Nothing Then Return
        frmCZJL.TextBox2.Text = CusDataGridView.CurrentRow.Cells(0).Value
    End Sub

   
End Class
