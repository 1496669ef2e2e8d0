' Shows payment records in a grid. They are loaded with FillByZF when the form opens and
' re-queried with FillByFKBH each time TextBox2 changes. Rows are striped and can be printed under
' a fixed title.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Public Class frmZHZFJL

    Private Sub frmZHZFJL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CZJLTableAdapter.FillByZF(Me.DrabeDexDataSet6.CZJL)
        ' Closing after each fill keeps the adapter's connection from staying open between
        ' queries.
        Me.CZJLTableAdapter.Connection.Close()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.CZJLTableAdapter.FillByFKBH(Me.DrabeDexDataSet6.CZJL, TextBox2.Text)
        Me.CZJLTableAdapter.Connection.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Each keystroke re-runs the query with the box's full current text and replaces the
        ' grid's rows.
        Me.CZJLTableAdapter.FillByFKBH(Me.DrabeDexDataSet6.CZJL, TextBox2.Text)
        Me.CZJLTableAdapter.Connection.Close()
    End Sub

    Private Sub CZJLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CZJLDataGridView.CellContentClick

    End Sub

    Private Sub CZJLDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CZJLDataGridView.CellFormatting

        ' Row 0 gets AntiqueWhite, row 1 PowderBlue, row 2 AntiqueWhite again, and so on. Every
        ' cell in a row shares one colour.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' My.Forms returns a default instance, so repeated clicks reuse one form.
        My.Forms.frmCusCX3.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Print layout is set before each call.
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "账户支付记录明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.GridView
        DgVprint1.Print(Me.CZJLDataGridView, False)
    End Sub
End Class
