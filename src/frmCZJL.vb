''' <summary>
''' Loads rows into the CZJL table of DrabeDexDataSet6, which CZJLDataGridView shows, and reloads
''' that table through FillByBH whenever TextBox2 changes. Rows are given alternating colours, one
''' button opens another form and one prints the grid under a title. Each fill is followed by
''' closing the adapter's connection.
''' </summary>
Public Class frmCZJL

    Private Sub frmCZJL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CZJLTableAdapter.FillByCZ(Me.DrabeDexDataSet6.CZJL)
        Me.CZJLTableAdapter.Connection.Close()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.CZJLTableAdapter.FillByBH(Me.DrabeDexDataSet6.CZJL, TextBox2.Text)
        Me.CZJLTableAdapter.Connection.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' This runs on every keystroke and sends the whole current text of the box to FillByBH,
        ' not just the typed character.
        Me.CZJLTableAdapter.FillByBH(Me.DrabeDexDataSet6.CZJL, TextBox2.Text)
        Me.CZJLTableAdapter.Connection.Close()
    End Sub

    Private Sub CZJLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CZJLDataGridView.CellContentClick

    End Sub

    Private Sub CZJLDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CZJLDataGridView.CellFormatting
        ' The parity of the row index picks the colour, so rows 0, 1 and 2 come out AntiqueWhite,
        ' PowderBlue and AntiqueWhite.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Show is modeless, so this form stays usable while frmCusCX2 is open.
        frmCusCX2.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        With Me.DgVprint1

            .Alignment = StringAlignment.Center
            .MainTitle = "充值记录明细表"
            .PrintType = 1
            .Print(CZJLDataGridView, False)
        End With
    End Sub
End Class
