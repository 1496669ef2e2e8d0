''' <summary>
''' Lists payable bills and, for the current bill, totals its prepayments in Label3 and its payments
''' in Label4, then passes the unpaid remainder to frmYuFD. Load fills the bill table and loads the
''' prepayments that match the current bill's column 1 value. The toolbar search refills the bill
''' table by the field chosen in the combo box. Each change of current bill goes through
''' YFDBindingSource_CurrentChanged, which reloads the prepayments and recomputes Label3. Button5
''' reads both labels, so it depends on Load having set them.
''' </summary>
Public Class frmYuFCX
    Private Sub frmYuFCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FillBySH picks the bills shown at start. Closing the adapter's connection after each
        ' fill means no connection stays open between events.
        Me.YFDTableAdapter.FillBySH(Me.DrabeDexDataSet3.YFD)
        YFDTableAdapter.Connection.Close()
        ' If there are no bills, Load stops here and the prepayment grid and both labels are never
        ' filled.
        If YFDDataGridView.Rows.Count = 0 Then
            MessageBox.Show("应付单不能为空！ ")
            Exit Sub
        End If
        ' Column 1 of the current bill row selects its prepayments. CurrentChanged does the same
        ' with the CGDH field.
        Me.YUFDTableAdapter.FillByDUIZHANG(Me.DrabeDexDataSet4.YUFD, YFDDataGridView.CurrentRow.Cells(1).Value.ToString)
        YUFDTableAdapter.Connection.Close()
        If YUFDDataGridView.RowCount = 0 Then
            ' Assigning the number 0 sets the text "0", so the CDec calls in Button5 still
            ' succeed.
            Label3.Text = 0
        Else
            Dim i As Integer = 0
            Dim j As Decimal = 0
            While i < YUFDDataGridView.RowCount
                ' Column 3 of the prepayment grid is 金额. The sum is kept as Decimal.
                j = j + YUFDDataGridView.Rows(i).Cells(3).Value
                i = i + 1
            End While
            Label3.Text = j
        End If

        ' The payment grid is not filled in this class. Label4 is set only here and is not
        ' recomputed when the current bill changes.
        If FKDDataGridView.RowCount = 0 Then
            Label4.Text = 0
        Else
            Dim i As Integer = 0
            Dim j As Decimal = 0
            While i < FKDDataGridView.RowCount
                ' Column 4 of the payment grid holds the paid amount that is summed.
                j = j + FKDDataGridView.Rows(i).Cells(4).Value
                i = i + 1
            End While
            Label4.Text = j
        End If

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click


        ' Only the five combo texts below run a query. Any other text leaves the grid as it was.
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.YFDTableAdapter.FillBySH(Me.DrabeDexDataSet3.YFD)
            YFDTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "应付单号" Then
            ' An empty search box skips the query, so the previous results stay. Each refill
            ' changes the current bill, which reloads the prepayment total through CurrentChanged.
            If ToolStripTextBox1.Text <> "" Then
                Me.YFDTableAdapter.FillByBHCX(Me.DrabeDexDataSet3.YFD, ToolStripTextBox1.Text)
                YFDTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "采购单号" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.YFDTableAdapter.FillByCGDDCX(Me.DrabeDexDataSet3.YFD, ToolStripTextBox1.Text)
                YFDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "供应商" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.YFDTableAdapter.FillByGYSCX(Me.DrabeDexDataSet3.YFD, ToolStripTextBox1.Text)
                YFDTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "经办人" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.YFDTableAdapter.FillByJBRCX(Me.DrabeDexDataSet3.YFD, ToolStripTextBox1.Text)
                YFDTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "部门" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.YFDTableAdapter.FillByBMCX(Me.DrabeDexDataSet3.YFD, ToolStripTextBox1.Text)
                YFDTableAdapter.Connection.Close()
            End If
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Without a current row, the CurrentRow reads below would fail.
        If YFDDataGridView.RowCount = 0 Then
            MessageBox.Show("应付单不能为空！ ")
            Exit Sub
        End If

        ' Label3 holds the prepaid total and Label4 the paid total, both set in Load; Label3 is taken
        ' again for each new current bill (YFDBindingSource_CurrentChanged). If together
        ' they reach the bill amount in column 4 (金额), nothing is copied to the prepayment form.
        If CDec(Label3.Text) + CDec(Label4.Text) >= CDec(YFDDataGridView.CurrentRow.Cells(4).Value.ToString) Then
            MessageBox.Show("该供应商货款已经付清！ ")
            Exit Sub
        End If

        frmYuFD.GLDDTextBox.Text = YFDDataGridView.CurrentRow.Cells(1).Value.ToString
        ' The remainder is the bill amount less prepaid and paid. For example, 1000 − 300 − 200
        ' puts 500 in PriceTextBox. A 300 + 700 total against 1000 stops earlier at the fully paid
        ' check.
        frmYuFD.PriceTextBox.Text = CDec(YFDDataGridView.CurrentRow.Cells(4).Value.ToString) - CDec(Label3.Text) - CDec(Label4.Text)
        ' Column 8 fills ZFFSComboBox and column 5 fills GYSComboBox on frmYuFD's default
        ' instance.
        frmYuFD.ZFFSComboBox.Text = YFDDataGridView.CurrentRow.Cells(8).Value.ToString
        frmYuFD.GYSComboBox.Text = YFDDataGridView.CurrentRow.Cells(5).Value.ToString
    End Sub

    Private Sub YFDBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles YFDBindingSource.CurrentChanged
        ' A bill made current by a click or a search shows its own prepayments and their total.
        If YFDBindingSource.Current Is Nothing Then
            Exit Sub
        End If
        Me.YUFDTableAdapter.FillByDUIZHANG(Me.DrabeDexDataSet4.YUFD, YFDBindingSource.Current("CGDH").ToString)
        YUFDTableAdapter.Connection.Close()
        Dim j As Decimal = 0
        ' The same column 3 sum as in Load, now written as a For Each loop.
        For Each r As DataGridViewRow In YUFDDataGridView.Rows
            j = j + r.Cells(3).Value
        Next
        Label3.Text = j
    End Sub

    Private Sub YFDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles YFDDataGridView.CellContentClick

    End Sub

    Private Sub YFDDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles YFDDataGridView.Click
        If YFDDataGridView.RowCount = 0 Then
            Exit Sub
        End If

    End Sub

    Private Sub FKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FKDDataGridView.CellContentClick

    End Sub
End Class
