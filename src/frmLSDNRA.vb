''' <summary>
''' Lets the user pick an item from a grid of HWXX1 rows and add it as a line to the document open
''' on frmLSD. Loading fills the grid's dataset. Clicking a row copies its cells into the text
''' boxes. Button1 checks those boxes, inserts the line through LsnrTableAdapter1, and then
''' refreshes frmLSD's LSNR table so the new line appears there before this form closes.
''' </summary>
Public Class frmLSDNRA
    Private Sub frmLSDNRA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads every HWXX1 row into the dataset once, when the form opens.
        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
        Me.HWXX1TableAdapter.Connection.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The checks run in order and stop at the first failure. Empty BM and MC boxes only show a
        ' warning, while the SL and Price checks also move focus back to the box at fault.
        If Me.BMTextBox.Text = "" Then
            Dim stdmsg As String = "物品编码不能为空！"
            MsgBox(stdmsg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.MCTextBox.Text = "" Then
            Dim stdmsg As String = "物品名称不能为空！"
            MsgBox(stdmsg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.SLTextBox.Text = "" Then
            MsgBox("数量不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Me.SLTextBox.Focus()
            Exit Sub
        End If
        ' IsNumeric screens the text before the CDec conversions in the insert, so plain
        ' non-numeric input gets a message instead of reaching the Catch.
        If IsNumeric(Me.SLTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Me.SLTextBox.Focus()
            Exit Sub
        End If
        If Me.PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Me.PriceTextBox.Focus()
            Exit Sub
        End If
        If IsNumeric(Me.PriceTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Me.PriceTextBox.Focus()
            Exit Sub
        End If
        Try

            ' The line is attached to the document number shown on frmLSD, so that form must hold
            ' the target document. The total is computed in Decimal, e.g. 3 * 2.5 = 7.5.
            LsnrTableAdapter1.InsertQuery(Me.TextBox1.Text, Me.MCTextBox.Text, Me.BMTextBox.Text, Me.GuiGTextBox.Text, Me.SLTextBox.Text, Me.PriceTextBox.Text, CDec(Me.SLTextBox.Text) * CDec(Me.PriceTextBox.Text), Me.DescriTextBox.Text, frmLSD.BHTextBox.Text)
            ' Reloads frmLSD's LSNR rows for the same BH so the new line shows there. This step
            ' runs only if InsertQuery did not throw.
            frmLSD.LSNRTableAdapter.FillByBH(frmLSD.DrabeDexDataSet4.LSNR, frmLSD.BHTextBox.Text)
            frmLSD.LSNRTableAdapter.Connection.Close()
        Catch dbex As DBConcurrencyException
            MsgBox(dbex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")

        Me.Close()
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    Private Sub HWXX1DataGridView_CellValueNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValueEventArgs) Handles HWXX1DataGridView.CellValueNeeded

    End Sub

    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        ' A click outside any row leaves CurrentRow empty, so nothing is copied.
        If Me.HWXX1DataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' Grid columns are read by position: 0, 1, 2, 3 and 6 go to BM, TextBox1, MC, GuiG and
        ' JLDW. Columns 4 and 5 are not used.
        Me.BMTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString
        Me.TextBox1.Text = Me.HWXX1DataGridView.CurrentRow.Cells(1).Value.ToString
        Me.MCTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString
        Me.GuiGTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        Me.JLDWTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString
    End Sub

    Private Sub HWXX1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting
        ' Gives alternating row colours by index: rows 0 and 2 are AntiqueWhite, and row 1 is
        ' PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
End Class
