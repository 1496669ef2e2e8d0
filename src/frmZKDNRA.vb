''' <summary>
''' Lets the user pick an item from the HWXX1 grid, copy its code, name, spec and unit into the
''' entry boxes, then add a ZKDNR row under the number shown in frmZKD's BHTextBox. After a
''' successful insert it refreshes frmZKD's ZKDNR table for that number and closes. The code relies
''' on frmZKD's default instance being open and already holding the target number. The toolbar
''' search refills the HWXX1 table, either in full or filtered by the chosen field.
''' </summary>
Public Class frmZKDNRA

    Private Sub frmZKDNRA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads every HWXX1 row when the form opens, then closes the adapter's connection.
        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
        Me.HWXX1TableAdapter.Connection.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim strPromote As String
        ' The checks run in order: code, name, quantity, price. The first failure shows a message
        ' and exits, so nothing is inserted; only the quantity and price boxes get focus back.
        If BMTextBox.Text = "" Then
            strPromote = "物品编码不能为空！"
            MsgBox(strPromote, vbExclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If
        If MCTextBox.Text = "" Then
            strPromote = "物品名称不能为空！"
            MsgBox(strPromote, vbExclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If
        If SLTextBox.Text = "" Then
            MsgBox("数量不能为空", vbExclamation + vbOKOnly, "提示 ")
            SLTextBox.Focus()
            Exit Sub
        End If
        ' The CDec conversions in the insert depend on this check. For example, "12.5" passes,
        ' while "abc" stops here.
        If Not IsNumeric(SLTextBox.Text) Then
            MsgBox("类型错误", vbExclamation + vbOKOnly, "提示 ")
            SLTextBox.Focus()
            Exit Sub
        End If
        If PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", vbExclamation + vbOKOnly, "提示 ")
            PriceTextBox.Focus()
            Exit Sub
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", vbExclamation + vbOKOnly, "提示 ")
            PriceTextBox.Focus()
            Exit Sub
        End If

        Try
            ' Spec, unit and description are passed as typed and may be empty. The parent number
            ' comes from frmZKD, not from this form.
            Me.ZKDNRTableAdapter.InsertQuery(frmZKD.BHTextBox.Text, BMTextBox.Text, MCTextBox.Text, CDec(SLTextBox.Text), CDec(PriceTextBox.Text), GuiGTextBox.Text, JLDWTextBox.Text, DescriTextBox.Text)
            ' Reloads frmZKD's ZKDNR table for the same number, so the parent grid shows the new
            ' row once this form closes.
            frmZKD.ZKDNRTableAdapter.FillBy(frmZKD.DrabeDexDataSet5.ZKDNR, frmZKD.BHTextBox.Text)
            frmZKD.ZKDNRTableAdapter.Connection.Close()
            MsgBox("记录已经成功添加", vbExclamation + vbOKOnly, "提示 ")
            Me.Close()
        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, vbExclamation + vbOKOnly, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation + vbOKOnly, "提示")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub
    Private Sub HWXX1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting
        With e
            ' Even row indexes (0, 2, 4) get AntiqueWhite and odd ones get PowderBlue, giving
            ' alternating stripes that restart after each refill.
            If (.RowIndex Mod 2) = 0 Then

                e.CellStyle.BackColor = Color.AntiqueWhite

            Else
                e.CellStyle.BackColor = Color.PowderBlue

            End If
        End With
    End Sub

    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        ' With no current row, for example in an empty grid, nothing is copied.
        If HWXX1DataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' Cells are read by position (0, 2, 3, 6), so reordering the grid's columns changes which
        ' values land in the boxes.
        BMTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString
        MCTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString
        GuiGTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        JLDWTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' "显示全部" reloads everything, whatever the search box holds. The other choices filter only
        ' when the search text is non-empty; otherwise the grid is left unchanged.
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
            Me.HWXX1TableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "物品类型" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByLX(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "物品名称" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByMC(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "品牌" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByPP(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "计量单位" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByJLDW(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If
    End Sub

End Class
