''' <summary>
''' 采购汇总表: the purchase orders (CGDD) of a date range, summed by the chosen item (type,
''' supplier, warehouse, status, handler or department) into a grid and a column chart.
''' </summary>
Public Class frmCGHZB

    '供应商过滤列表
    Sub GYS()
        ' The supplier filter always starts with "显示全部", which HZ treats like an empty choice and
        ' uses to show every supplier; the list is rebuilt on each call.
        ToolStripComboBox2.Items.Clear()
        ToolStripComboBox2.Items.Add("显示全部")
        Dim db As New eCommDBCall
        Dim o As GYS
        For Each o In db.ShowGYS
            ToolStripComboBox2.Items.Add(o.MC)
        Next
    End Sub

    Private Sub frmCGHZB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The start picker opens on the first day of the current month and the end picker on
        ' today.
        DateTimePicker1.Value = Date.Now.Year & "-" & Date.Now.Month & "-" & "1"
        DateTimePicker2.Value = Today
        Call GYS()
        ' HZ uses this index to pick a column from sCol, so it must be set before the first
        ' summary.
        ToolStripComboBox1.SelectedIndex = 0
        Call HZ()
    End Sub

    ''' <summary>
    ''' Sums the orders of the range (the end day included) by the column the chosen item names.
    ''' </summary>
    Friend Shared Function SumBy(ByVal dd As DataTable, ByVal sCol As String) As DataTable
        ' Builds one row per distinct value: SL counts the orders and JE adds up their Price.
        Dim t As New DataTable
        t.Columns.Add("XM", GetType(String))
        t.Columns.Add("SL", GetType(Integer))
        t.Columns.Add("JE", GetType(Decimal))
        For Each r As DataRow In dd.Rows
            ' Fields of a deleted row cannot be read, so such rows are skipped.
            If r.RowState = DataRowState.Deleted Then Continue For
            Dim sXM As String = Trim(r(sCol).ToString)
            ' Doubling single quotes keeps a value that contains one from breaking the Select
            ' expression.
            Dim f() As DataRow = t.Select("XM = '" & Replace(sXM, "'", "''") & "'")
            Dim h As DataRow
            If f.Length = 0 Then
                h = t.Rows.Add(sXM, 0, 0D)
            Else
                h = f(0)
            End If
            ' For example, three orders of one supplier priced 10, null and 5 give SL 3 and JE 15.
            h("SL") = h("SL") + 1
            If Not IsDBNull(r("Price")) Then h("JE") = h("JE") + r("Price")
        Next
        Return t
    End Function

    Private Sub HZ()
        Dim sCol() As String = {"LX", "GYS", "CK", "Status", "Employee", "BM"}
        ' Day 2 plus one day minus one second is 23:59:59 of that day, so orders on the end day
        ' are included.
        Me.CGDDTableAdapter.FillBySJJY(Me.DrabeDexDataSet3.CGDD, DateTimePicker1.Value.Date, DateTimePicker2.Value.Date.AddDays(1).AddSeconds(-1))
        Me.CGDDTableAdapter.Connection.Close()
        If ToolStripComboBox2.Text = "显示全部" Or ToolStripComboBox2.Text = "" Then
            CGDDBindingSource.RemoveFilter()
        Else
            CGDDBindingSource.Filter = "GYS = '" & Replace(ToolStripComboBox2.Text, "'", "''") & "'"
        End If
        ' The supplier filter acts only on the binding source, so ToTable hands SumBy just the
        ' filtered rows; the order of sCol must match the items of ToolStripComboBox1.
        Dim t As DataTable = SumBy(CType(CGDDBindingSource.List, DataView).ToTable, sCol(ToolStripComboBox1.SelectedIndex))
        DataGridView1.DataSource = t
        Chart1.Titles(0).Text = "采购汇总表--" & ToolStripComboBox1.Text
        Chart1.Series("金额").ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Chart1.Series("金额").Points.DataBindXY(t.DefaultView, "XM", t.DefaultView, "JE")
        Dim nSum As Decimal = 0
        For Each r As DataRow In t.Rows
            nSum = nSum + r("JE")
        Next
        ' The order count comes from the filtered binding source, and the amount is the total of
        ' the summed JE column.
        ToolStripLabel3.Text = "合计：" & CGDDBindingSource.Count & " 单，金额 " & nSum
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If DateTimePicker1.Value.Date > DateTimePicker2.Value.Date Then
            MsgBox("开始时间不能晚于结束时间", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Call HZ()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "采购汇总表--" & ToolStripComboBox1.Text
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.DGVprint
        DgVprint1.Print(DataGridView1, False)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub

    Private Sub DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting, CGDDDataGridView.CellFormatting
        ' One handler colours alternate rows of both grids.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
End Class
