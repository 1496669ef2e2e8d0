''' <summary>
''' Creates a retail outbound order for a member and books what they owe. Loading fills the YS and
''' DataTable1 tables and stamps TextBox1 with a new order number from the current time. Button1
''' inserts the order header, its line and a receivable in that order, all keyed by that number. It
''' then reloads frmHYJS's receivables and closes, reading the member's details from that form.
''' </summary>
Public Class frmJSCPAdd
    Private Sub frmJSCPAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.YSTableAdapter.Fill(Me.DrabeDexDataSet6.YS)
        Me.YSTableAdapter.Connection.Close()
        Me.DataTable1TableAdapter.Fill(Me.DrabeDexDataSet5.DataTable1)
        Me.DataTable1TableAdapter.Connection.Close()
        Dim KHBH As String = frmHYJS.TextBox1.Text
        Dim CKD As String = "CKD"
        Dim SKD As String = "SKD"
        ' Date parts are zero-padded, so 2013-3-4 9:05:07 gives CKD20130304090507.
        TextBox1.Text = "CKD" & Date.Now.ToString("yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        ' Closes without writing anything to the database.
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Same as the toolbar button: nothing is saved.
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checking the row count first keeps the CurrentRow lookup below from running on an empty
        ' grid.
        If DataTable1DataGridView.RowCount = 0 Then
            MsgBox("服务内容为空。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' The receivable is price × quantity × NumericUpDown2 / 10, so a price of 100, a quantity
        ' of 2 and 8 give 160, stored with a rate of 0.8.
        If DataTable1DataGridView.CurrentRow.Cells(1).Value = "" Then
            MsgBox("请选择一项服务。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        '新增出库单 CKDTableAdapter , CKDNRTableAdapter
        Me.CKDTableAdapter.InsertQuery(TextBox1.Text, CDate(Today), "零售出库", CKTextBox.Text, "", frmHYJS.ComboBox1.Text, CKTextBox.Text, "未审核", "")
        ' The number in TextBox1 ties this line and the receivable to the header inserted above.
        Me.CKDNRTableAdapter.InsertQuery(TextBox1.Text, BHTextBox.Text, CPMCTextBox.Text, NumericUpDown1.Value, PriceTextBox.Text, GuiGTextBox.Text, JLDWTextBox.Text, "")
        '插入应收
        Me.YSTableAdapter.InsertQuery("", TextBox1.Text, frmHYJS.TextBox2.Text, DataTable1DataGridView.CurrentRow.Cells(7).Value, (PriceTextBox.Text * NumericUpDown1.Value * NumericUpDown2.Value / 10), frmHYJS.ComboBox1.Text, CDate(Today), DataTable1DataGridView.CurrentRow.Cells(2).Value, 0, "", CDate(Today), "待付", "", NumericUpDown2.Value / 10, NumericUpDown1.Value, 0)
        ' Reloads the member's receivables so the checkout screen shows the new one.
        frmHYJS.YSTableAdapter.FillBy(frmHYJS.DrabeDexDataSet6.YS, frmHYJS.TextBox2.Text)
        ' Closed right after the refill, as the adapters are in the load handler.
        frmHYJS.YSTableAdapter.Connection.Close()
        Me.Close()
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
    End Sub
End Class
