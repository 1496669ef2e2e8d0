''' <summary>
''' Lists the rows of DataTable2 in a grid with alternating row colours, and copies the selected row
''' into another form's text boxes. The form loads the data once when it opens. The add menu item
''' checks that the grid has rows and asks the user to confirm. It then writes the current row's
''' cells into frmGYSZB's fields, and the toolbar button closes the form.
''' </summary>
Public Class frmGYSXZ

    Private Sub frmGYSXZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills DataTable2 of the dataset from the adapter, then closes the adapter's connection.
        Me.DataTable2TableAdapter.Fill(Me.DrabeDexDataSet3.DataTable2)
        DataTable2TableAdapter.Connection.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Row parity picks the colour: rows 0, 2, 4 get AntiqueWhite and rows 1, 3, 5 PowderBlue,
        ' so every cell of a row shares one colour.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()

    End Sub

    Private Sub 添加ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 添加ToolStripMenuItem.Click
        Dim Msg As String
        Dim Style As MsgBoxStyle
        Dim Title As String
        Dim Response As Object
        ' An empty grid has no current row to read, so the handler warns and returns before
        ' touching CurrentRow.
        If DataGridView1.RowCount = 0 Then
            Msg = "内容为空。"
            MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub

        Else
            Msg = "您是否确定要添加该项记录"
            ' vbDefaultButton2 makes No the default, so pressing Enter cancels.
            Style = vbYesNo + vbCritical + vbDefaultButton2
            Title = "提示"
            Response = MsgBox(Msg, Style, Title)
            If Response = vbYes Then
                Dim db As New eCommDBCall
                ' Cells are read by column position: 0–3 fill the first four boxes, 7 fills price,
                ' and 4–6 fill the rest. Reordering the grid's columns changes which value lands
                ' where.
                frmGYSZB.XJDBHTextBox.Text = DataGridView1.CurrentRow.Cells(0).Value
                frmGYSZB.GYSTextBox.Text = DataGridView1.CurrentRow.Cells(1).Value
                frmGYSZB.BMTextBox.Text = DataGridView1.CurrentRow.Cells(2).Value
                frmGYSZB.MCTextBox.Text = DataGridView1.CurrentRow.Cells(3).Value
                frmGYSZB.PriceTextBox.Text = DataGridView1.CurrentRow.Cells(7).Value
                ' Convert.ToString turns a DBNull spec value into an empty string.
                frmGYSZB.GuiGTextBox.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(4).Value)
                frmGYSZB.ShuLTextBox.Text = DataGridView1.CurrentRow.Cells(5).Value
                frmGYSZB.JLDWTextBox.Text = Convert.ToString(DataGridView1.CurrentRow.Cells(6).Value)
            Else
                Exit Sub
            End If
            On Error Resume Next
        End If
    End Sub


End Class
