''' <summary>
''' Shows KCZ records in a master grid and, below it, the KCZNR lines that belong to the selected
''' record. Load fills the master grid, loads the lines keyed by the first cell of the current row,
''' and then turns off toolbar buttons for functions 73 to 78 that TestPower refuses. The query
''' button refills the master table through the FillBy method picked by ToolStripComboBox1, and both
''' it and a click on the master grid reload the lines for the new current row. The print button
''' sends the master grid to DgVprint1, and both grids get alternating row colours. Each adapter
''' fill is followed by closing that adapter's connection.
''' </summary>
Public Class frmKCZ
    ''' <summary>
    ''' Called from the Load permission loop with a refused function number. Only 75 and 77 change
    ''' anything: 75 disables the query button and 77 disables the print button. The other cases
    ''' fall through with no effect.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 73                  '查询当前库所有单据
            Case 74                  '移转 /截流
            Case 75                  '查询
                ToolStripButton5.Enabled = False
            Case 76                  '月底结存
            Case 77                  '打印，Word输出
                ToolStripButton3.Enabled = False
            Case 78                  '增加供应商信息

        End Select

    End Sub

    Private Sub frmKCZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The whole KCZ table is loaded first, so the grid has a current row for the detail fill
        ' below.
        KCZTableAdapter.Fill(DrabeDexDataSet3.KCZ)
        KCZTableAdapter.Connection.Close()
        ' An empty table returns here, before the permission loop, so no buttons are disabled in
        ' that case.
        If KCZDataGridView.RowCount = 0 Then
            Exit Sub
        End If
        ' The first cell of the current row is the key passed to FillByBH. The query handler and
        ' the grid click use the same key.
        KCZNRTableAdapter.FillByBH(DrabeDexDataSet3.KCZNR, KCZDataGridView.CurrentRow.Cells(0).Value.ToString)
        KCZNRTableAdapter.Connection.Close()
        Call GetPo(frmMain.ToolStripStatusLabel5.Text)
        ' Each number from 73 through 78 is checked once. A refused number goes to DisableMenu,
        ' which acts only on 75 and 77.
        For i As Integer = 73 To 78  '功能73--78,查询，品名编号输入，统计，增加编号，输出，增加供应商
            If Not TestPower(i) Then
                Call DisableMenu(i)
            End If
        Next
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub KCZDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        KCZNRTableAdapter.FillByBH(DrabeDexDataSet3.KCZNR, KCZDataGridView.CurrentRow.Cells(0).Value.ToString)
        KCZTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Nothing is printed when the grid is empty.
        If KCZDataGridView.RowCount = 0 Then Exit Sub
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "库存明细单明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.Grid
        ' The title, centering and grid mode set just above must be in place before this call.
        DgVprint1.Print(KCZDataGridView, False)
    End Sub

    Private Sub KCZDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles KCZDataGridView.CellContentClick

    End Sub

    Private Sub KCZDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles KCZDataGridView.CellFormatting
        ' Rows are shaded by index parity. For example, rows 0 and 2 give AntiqueWhite, and row 3
        ' gives 3 Mod 2 = 1, which is PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub KCZNRDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles KCZNRDataGridView.CellContentClick

    End Sub

    Private Sub KCZNRDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles KCZNRDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub KCZDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles KCZDataGridView.CellValueChanged

    End Sub

    Private Sub KCZDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KCZDataGridView.Click
        ' This guard keeps CurrentRow from being read on an empty grid.
        If KCZDataGridView.RowCount = 0 Then Exit Sub
        KCZNRTableAdapter.FillByBH(DrabeDexDataSet3.KCZNR, KCZDataGridView.CurrentRow.Cells(0).Value.ToString)
        KCZNRTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Each branch compares the combo text with a fixed label, so at most one branch refills
        ' KCZ. If the text matches no label, the master table stays as it was and only the detail
        ' reload at the end runs.
        If Me.ToolStripComboBox1.Text = "显示全部" Then
            Me.KCZTableAdapter.Fill(Me.DrabeDexDataSet3.KCZ)
            KCZTableAdapter.Connection.Close()
        End If
        If Me.ToolStripComboBox1.Text = "单据编号" Then
            ' An empty filter text leaves the current master rows in place instead of running the
            ' query.
            If Me.ToolStripTextBox1.Text = "" Then

            Else
                Me.KCZTableAdapter.FillByBH(Me.DrabeDexDataSet3.KCZ, Me.ToolStripTextBox1.Text)
                KCZTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "类型" Then
            If Me.ToolStripTextBox1.Text = "" Then

            Else
                Me.KCZTableAdapter.FillByLX(Me.DrabeDexDataSet3.KCZ, Me.ToolStripTextBox1.Text)
                KCZTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "仓库" Then
            If Me.ToolStripTextBox1.Text = "" Then

            Else
                Me.KCZTableAdapter.FillByCK(Me.DrabeDexDataSet3.KCZ, Me.ToolStripTextBox1.Text)
                KCZTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "经办人" Then
            If Me.ToolStripTextBox1.Text = "" Then

            Else
                Me.KCZTableAdapter.FillByJBR(Me.DrabeDexDataSet3.KCZ, Me.ToolStripTextBox1.Text)
                KCZTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "部门" Then
            If Me.ToolStripTextBox1.Text = "" Then

            Else
                Me.KCZTableAdapter.FillByBM(Me.DrabeDexDataSet3.KCZ, Me.ToolStripTextBox1.Text)
                KCZTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "单据时间" Then
            Dim t As Date
            ' The text is parsed before the empty check below, so an empty or malformed date shows
            ' the message and leaves both tables unchanged.
            If Date.TryParse(Me.ToolStripTextBox1.Text, t) Then
            Else
                MessageBox.Show("时间格式错误 ")
                Me.ToolStripTextBox1.Focus()
                Exit Sub
            End If
            If Me.ToolStripTextBox1.Text = "" Then

            Else

                ' ToolStripComboBox2 picks the comparison: = uses FillBySJ, > uses FillBySJD, <
                ' uses FillBySJX, <= uses FillBySJXD and >= uses FillBySJDD. Any other operator
                ' runs no query.
                If Me.ToolStripComboBox2.Text = "=" Then
                    Me.KCZTableAdapter.FillBySJ(Me.DrabeDexDataSet3.KCZ, CDate(Me.ToolStripTextBox1.Text))
                    KCZTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = ">" Then
                    Me.KCZTableAdapter.FillBySJD(Me.DrabeDexDataSet3.KCZ, CDate(Me.ToolStripTextBox1.Text))
                    KCZTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = "<" Then
                    Me.KCZTableAdapter.FillBySJX(Me.DrabeDexDataSet3.KCZ, CDate(Me.ToolStripTextBox1.Text))
                    KCZTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = "<=" Then
                    Me.KCZTableAdapter.FillBySJXD(Me.DrabeDexDataSet3.KCZ, CDate(Me.ToolStripTextBox1.Text))
                    KCZTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = ">=" Then
                    Me.KCZTableAdapter.FillBySJDD(Me.DrabeDexDataSet3.KCZ, CDate(Me.ToolStripTextBox1.Text))
                    KCZTableAdapter.Connection.Close()
                End If
            End If
        End If
        ' After any refill, the lines follow the new current row. An empty result skips this and
        ' clears the old lines.
        If KCZDataGridView.RowCount = 0 Then
            DrabeDexDataSet3.KCZNR.Clear()
            Exit Sub
        End If
        ' This uses the same first-cell key as Load, for whichever row is current after the
        ' refill.
        KCZNRTableAdapter.FillByBH(DrabeDexDataSet3.KCZNR, KCZDataGridView.CurrentRow.Cells(0).Value.ToString)
        KCZNRTableAdapter.Connection.Close()

    End Sub
End Class
