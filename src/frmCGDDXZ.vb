''' <summary>
''' Lists CGDD header rows and the CGDDNR detail rows that match BHTextBox, so that their data can
''' be passed into frmDHD. Button4 copies the header fields onto frmDHD's default instance. The
''' context-menu item inserts the selected detail row as a DHDNR record, keyed by frmDHD's own
''' BHTextBox, which this form never sets. It then refills frmDHD's DHDNR table. Both actions reach
''' frmDHD through its default instance, so they act on whatever values that form holds at the time.
''' </summary>
Public Class frmCGDDXZ

    Private Sub frmCGDDXZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each Fill is followed by an explicit Close so that no adapter connection stays open
        ' after the load event ends.
        Me.DHDTableAdapter.Fill(Me.DrabeDexDataSet3.DHD)
        Me.DHDTableAdapter.Connection.Close()
        ' CGDD is loaded through the FillBySH query instead of a plain Fill, so the grid shows
        ' only the rows that query selects.
        Me.CGDDTableAdapter.FillBySH(Me.DrabeDexDataSet3.CGDD)
        Me.CGDDTableAdapter.Connection.Close()

    End Sub

    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.CGDDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.CGDDNR, Me.BHTextBox.Text)
        Me.CGDDNRTableAdapter.Connection.Close()

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        '关闭窗体
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies fields only and does not show frmDHD; this form's BHTextBox goes into frmDHD's
    ''' DDBHTextBox, and JSFSComboBox goes into JKFSComboBox.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        '选择上级采购订单
        Dim fdhd As frmDHD = frmDHD
        '将订单带过去
        fdhd.DDBHTextBox.Text = Me.BHTextBox.Text
        '发货单日期
        fdhd.DaetOnDateTimePicker.Value = Me.DateOnDateTimePicker.Value
        '发货单交货时间
        fdhd.JHSJDateTimePicker.Value = Me.JHSJDateTimePicker.Value
        '采购方式
        fdhd.CGLXComboBox.Text = Me.LXComboBox.Text
        '仓库
        fdhd.CKComboBox.Text = Me.CKComboBox.Text
        '供应商
        fdhd.GYSComboBox.Text = Me.GYSComboBox.Text
        '交货方式
        fdhd.JHFSComboBox.Text = Me.JHFSComboBox.Text
        '联系电话
        fdhd.PhoneTextBox.Text = Me.PhoneTextBox.Text
        '交货地点
        fdhd.JHAddressTextBox.Text = Me.JHAddressTextBox.Text
        '付款约定
        fdhd.FKYDTextBox.Text = Me.FKYDTextBox.Text
        '是否开票
        fdhd.SFKPComboBox.Text = Me.SFKPComboBox.Text
        '发票类型
        fdhd.FPLXComboBox.Text = Me.FPLXComboBox.Text
        '结款方式
        fdhd.JKFSComboBox.Text = Me.JSFSComboBox.Text
        '支付方式
        fdhd.ZFFSComboBox.Text = Me.ZFFSComboBox.Text
        '总金额
        fdhd.PriceTextBox.Text = Me.PriceTextBox.Text


    End Sub

    Private Sub CGDDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub CGDDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGDDDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' The row index's parity picks the colour: rows 0, 2 and 4 get AntiqueWhite and rows 1, 3 and
    ''' 5 get PowderBlue. The event fires per cell, so a whole row shares one colour.
    ''' </summary>
    Private Sub CGDDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGDDDataGridView.CellFormatting

        '为行加背景色
        '隔行背景色相间
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Drawing.Color.PowderBlue
        End If

    End Sub

    Private Sub CGDDNRDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGDDNRDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' The detail grid uses the same parity striping as the header grid.
    ''' </summary>
    Private Sub CGDDNRDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGDDNRDataGridView.CellFormatting
        '为行加背景色
        '隔行背景色相间
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Drawing.Color.PowderBlue
        End If

    End Sub

    Private Sub 确认到货ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 确认到货ToolStripMenuItem.Click

        ' With no current row, such as an empty grid, there is nothing to insert.
        If Me.CGDDNRDataGridView.CurrentRow Is Nothing Then Exit Sub

        '这是往frmDHD里的DHDNR添加记录
        '把发货单编号用于添加新的记录
        Dim bhstr As String = frmDHD.BHTextBox.Text
        ' Cells are read by position, 2 through 8, so reordering the grid's columns changes which
        ' values are inserted. These reads sit outside the Try below.
        Dim bmstr As String = Me.CGDDNRDataGridView.CurrentRow.Cells(2).Value.ToString
        Dim mcstr As String = Me.CGDDNRDataGridView.CurrentRow.Cells(3).Value.ToString
        Dim slstr As String = Me.CGDDNRDataGridView.CurrentRow.Cells(4).Value.ToString
        Dim pricestr As String = Me.CGDDNRDataGridView.CurrentRow.Cells(5).Value.ToString
        Dim guigstr As String = Me.CGDDNRDataGridView.CurrentRow.Cells(6).Value.ToString
        Dim jldwstr As String = Me.CGDDNRDataGridView.CurrentRow.Cells(7).Value.ToString
        Dim descristr As String = Me.CGDDNRDataGridView.CurrentRow.Cells(8).Value.ToString

        ' 添加新的记录
        Try
            ' CDec turns the quantity and price text into Decimal, so "12.5" becomes 12.5; text
            ' that is not numeric throws and is reported by the Catch blocks.
            Me.DHDNRTableAdapter.InsertQuery(bhstr, bmstr, mcstr, CDec(slstr), CDec(pricestr), guigstr, jldwstr, descristr)
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            ' Leaving here skips both the success message and the refresh of frmDHD.
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try

        MsgBox("该物品已经成功添加", MsgBoxStyle.Exclamation, "提示 ")

        '所以我们需要更新到发货单的内容里面
        frmDHD.DHDNRTableAdapter.FillByBH(frmDHD.DrabeDexDataSet3.DHDNR, frmDHD.BHTextBox.Text)
        frmDHD.DHDNRTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Runs on every text change, so typing "A1" queries first for "A" and then for "A1", each time
    ''' replacing the CGDDNR rows.
    ''' </summary>
    Private Sub BHTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        Me.CGDDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.CGDDNR, Me.BHTextBox.Text)
        Me.CGDDNRTableAdapter.Connection.Close()
    End Sub
End Class
