''' <summary>
''' A form for adding lines to the record currently open in frmCKD. It loads HWXX1 items into a
''' grid, and clicking an item row copies its code, name, spec and unit into the input boxes. The
''' user then enters quantity and amount and saves the line into CKDNR under the number in
''' frmCKD.BHTextBox. After saving, it reloads frmCKD's line grid for that number, so frmCKD's
''' default instance must be open. Every fill closes the adapter's connection straight afterwards.
''' </summary>
Public Class frmCKNRA

    Private Sub frmCKNRA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
        Me.HWXX1TableAdapter.Connection.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checks run in order and stop at the first failure, so quantity and amount both pass
        ' IsNumeric before CDec converts them in the insert. Text such as "abc" therefore never
        ' reaches the conversion.
        If BMTextBox.Text = "" Then
            MsgBox("物品编码不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MCTextBox.Text = "" Then
            MsgBox("物品名称不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If SLTextBox.Text = "" Then
            MsgBox("数量不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(SLTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Dim inserted As Boolean = False
        Try
            ' The line's parent key is read from the other form's BHTextBox. Spec, unit and
            ' description are passed as typed and may be empty.
            CKDNRTableAdapter.InsertQuery(frmCKD.BHTextBox.Text, BMTextBox.Text, MCTextBox.Text, CDec(SLTextBox.Text), CDec(PriceTextBox.Text), GuiGTextBox.Text, JLDWTextBox.Text, DescriTextBox.Text)
            inserted = True
            ' Reloads frmCKD's CKDNR table for the same number so the new line appears there at
            ' once.
            frmCKD.CKDNRTableAdapter.FillBy(frmCKD.DrabeDexDataSet4.CKDNR, frmCKD.BHTextBox.Text)
            frmCKD.CKDNRTableAdapter.Connection.Close()
            MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        ' Closes only once the line has been inserted, so a failed insert keeps the dialog open
        ' with the entered values.
        If inserted Then Me.Close()

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    Private Sub HWXX1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting
        ' Alternates row colours by index: row 0 is AntiqueWhite, row 1 PowderBlue, row 2
        ' AntiqueWhite again.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        ' Columns are read by position (0, 2, 3, 6), so reordering the grid's columns changes
        ' which values are copied. Quantity and amount are left for the user to enter.
        If Me.HWXX1DataGridView.CurrentRow Is Nothing Then Exit Sub
        BMTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString
        MCTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString
        GuiGTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        JLDWTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        ' The combo text picks the query. Apart from showing all rows, each filter needs non-empty
        ' search text, otherwise the grid keeps its current rows. Any other combo text does
        ' nothing.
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
