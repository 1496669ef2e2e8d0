' Drives a form over two typed tables in DrabeDexDataSet3: DHD holds note headers and DHDNR holds
' their line items. The form offers a toolbar search, add, edit and cancel buttons, and a
' line-item grid. Each handler reads or writes through DHDTableAdapter or DHDNRTableAdapter and
' closes that adapter's connection after its queries. Saving or cancelling hides the action
' buttons: Button1 and Button2 for an add, Button3 and Button4 for an edit, and Button5 in both
' cases. Typing in BHTextBox keeps DHDNR loaded with the line items of the note number shown, and
' the cancel-add and delete handlers work from that same number.
Imports System.Data
Imports System.Data.SqlClient
Partial Public Class frmDHD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters the DHD grid by the field named in ToolStripComboBox1, using the text in
    ''' ToolStripTextBox1, and each field has its own FillBy query. If the field name matches no
    ''' branch, or a text field has empty search text, no query runs and the grid stays as it was.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' 显示全部 ignores the search text and reloads every row.
        If ToolStripComboBox1.Text = "显示全部" Then
            DHDTableAdapter.Fill(DrabeDexDataSet3.DHD)
            DHDTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "到货单编号" Then
            If ToolStripTextBox1.Text <> "" Then
                DHDTableAdapter.FillByBH(DrabeDexDataSet3.DHD, ToolStripTextBox1.Text)
                DHDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "采购订单号" Then
            If ToolStripTextBox1.Text <> "" Then
                DHDTableAdapter.FillByDDBH(DrabeDexDataSet3.DHD, ToolStripTextBox1.Text)
                DHDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "采购类型" Then
            If ToolStripTextBox1.Text <> "" Then
                DHDTableAdapter.FillByCGLX(DrabeDexDataSet3.DHD, ToolStripTextBox1.Text)
                DHDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "仓库" Then
            If ToolStripTextBox1.Text <> "" Then
                DHDTableAdapter.FillByCK(DrabeDexDataSet3.DHD, ToolStripTextBox1.Text)
                DHDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "状态" Then
            If ToolStripTextBox1.Text <> "" Then
                DHDTableAdapter.FillByZT(DrabeDexDataSet3.DHD, ToolStripTextBox1.Text)
                DHDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "经办人" Then
            If ToolStripTextBox1.Text <> "" Then
                DHDTableAdapter.FillByJBR(DrabeDexDataSet3.DHD, ToolStripTextBox1.Text)
                DHDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "部门" Then
            If ToolStripTextBox1.Text <> "" Then
                DHDTableAdapter.FillByBM(DrabeDexDataSet3.DHD, ToolStripTextBox1.Text)
                DHDTableAdapter.Connection.Close()
            End If
        End If
        ' Date fields combine the text with the comparison operator in ToolStripComboBox2. For
        ' example, 采购时间 with < runs FillBySJX. If the operator matches none of the five, the grid
        ' is left unchanged.
        If ToolStripComboBox1.Text = "采购时间" Then
            Dim parsed As DateTime
            ' The text must parse as a date before any query runs. An empty box fails this check
            ' too, so it gets the format message and focus returns to the box for correction.
            If DateTime.TryParse(ToolStripTextBox1.Text, parsed) Then
            Else
                MessageBox.Show("时间格式错误 ")
                ToolStripTextBox1.Focus()
                Exit Sub
            End If
            If ToolStripTextBox1.Text <> "" Then
                If ToolStripComboBox2.Text = "=" Then
                    DHDTableAdapter.FillBySJ(DrabeDexDataSet3.DHD, CDate(ToolStripTextBox1.Text))
                    DHDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = ">" Then
                    DHDTableAdapter.FillBySJD(DrabeDexDataSet3.DHD, CDate(ToolStripTextBox1.Text))
                    DHDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = "<" Then
                    DHDTableAdapter.FillBySJX(DrabeDexDataSet3.DHD, CDate(ToolStripTextBox1.Text))
                    DHDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = "<=" Then
                    DHDTableAdapter.FillBySJXD(DrabeDexDataSet3.DHD, CDate(ToolStripTextBox1.Text))
                    DHDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = ">=" Then
                    DHDTableAdapter.FillBySJDD(DrabeDexDataSet3.DHD, CDate(ToolStripTextBox1.Text))
                    DHDTableAdapter.Connection.Close()
                End If
            End If
        End If
        ' Follows the same flow as 采购时间: the date check comes first, then the operator picks a
        ' query.
        If ToolStripComboBox1.Text = "交货时间" Then
            Dim parsed As DateTime
            If DateTime.TryParse(ToolStripTextBox1.Text, parsed) Then
            Else
                MessageBox.Show("时间格式错误 ")
                ToolStripTextBox1.Focus()
                Exit Sub
            End If
            If ToolStripTextBox1.Text <> "" Then
                If ToolStripComboBox2.Text = "=" Then
                    DHDTableAdapter.FillByJH(DrabeDexDataSet3.DHD, CDate(ToolStripTextBox1.Text))
                    DHDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = ">" Then
                    DHDTableAdapter.FillByJHD(DrabeDexDataSet3.DHD, CDate(ToolStripTextBox1.Text))
                    DHDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = "<" Then
                    DHDTableAdapter.FillByJHX(DrabeDexDataSet3.DHD, CDate(ToolStripTextBox1.Text))
                    DHDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = "<=" Then
                    DHDTableAdapter.FillByJHXD(DrabeDexDataSet3.DHD, CDate(ToolStripTextBox1.Text))
                    DHDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = ">=" Then
                    DHDTableAdapter.FillBySJDD(DrabeDexDataSet3.DHD, CDate(ToolStripTextBox1.Text))
                    DHDTableAdapter.Connection.Close()
                End If
            End If
        End If
    End Sub

    Private Sub DHDDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DHDDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Alternates row colours. Even indexes such as 0 and 2 get AntiqueWhite, and odd ones such as
    ''' 1 and 3 get PowderBlue.
    ''' </summary>
    Private Sub DHDDataGridView_CellFormatting1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DHDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Saves a new note from the edit fields. The checks run in order and stop at the first
    ''' failure: first the note number must be present, then freight, then the contract amount.
    ''' Freight and the contract amount must each be non-empty and numeric before CDec converts them
    ''' below.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If YunFeiTextBox.Text = "" Then
            MsgBox("运费金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        Else
            If Not IsNumeric(YunFeiTextBox.Text) Then
                MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
        End If
        If PriceTextBox.Text = "" Then
            MsgBox("合同金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        Else
            If Not IsNumeric(PriceTextBox.Text) Then
                MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
        End If
        Try
            ' Passes 26 values by position, so their order must match the InsertQuery parameters.
            ' The two dates come straight from the pickers, and StatusTextBox supplies the last
            ' value.
            DHDTableAdapter.InsertQuery(BHTextBox.Text, DDBHTextBox.Text, DaetOnDateTimePicker.Value, CGLXComboBox.Text, CKComboBox.Text, GYSComboBox.Text, JHFSComboBox.Text, JHSJDateTimePicker.Value, JHRTextBox.Text, JHAddressTextBox.Text, PhoneTextBox.Text, FKYDTextBox.Text, _
                                        SFKPComboBox.Text, FPLXComboBox.Text, JKFSComboBox.Text, ZFFSComboBox.Text, YFJSComboBox.Text, CDec(YunFeiTextBox.Text), WLGSComboBox.Text, WLLXRTextBox.Text, WLPhoneTextBox.Text, CDec(PriceTextBox.Text), JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, StatusTextBox.Text)
            ' Reloading after the insert puts the new row into the grid.
            DHDTableAdapter.Fill(DrabeDexDataSet3.DHD)
            DHDTableAdapter.Connection.Close()
        Catch exDBCon As DBConcurrencyException
            ' On any failure the message is shown and the handler exits before hiding the buttons,
            ' so the user can correct the fields and press again.
            MsgBox(exDBCon.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        ' These three buttons are hidden only after a successful insert.
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False

    End Sub

    ''' <summary>
    ''' Cancels an add. It briefly loads DHD with only the rows whose number equals BHTextBox, to
    ''' learn whether that note is already saved. It then reloads the full table so the grid shows
    ''' all notes again.
    ''' </summary>
    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim newBH As String = BHTextBox.Text
        DHDTableAdapter.FillByBH(DrabeDexDataSet3.DHD, newBH)
        Dim noteExists As Boolean = DrabeDexDataSet3.DHD.Rows.Count > 0
        DHDTableAdapter.Fill(DrabeDexDataSet3.DHD)
        DHDTableAdapter.Connection.Close()
        ' Cancelling an add deletes every line item stored under the note number typed in
        ' BHTextBox. If that number belongs to an existing note, that note's line items are
        ' kept.
        If Not noteExists Then
            DHDNRTableAdapter.DeleteQueryByDHD(newBH)
        End If
        DHDNRTableAdapter.Connection.Close()

        ' The add buttons are hidden whether or not any line items were deleted.
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False
    End Sub


    ''' <summary>
    ''' Saves edits to the current note, using the same field checks, in the same order, as the add
    ''' handler.
    ''' </summary>
    Private Sub Button4_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If YunFeiTextBox.Text = "" Then
            MsgBox("运费金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        Else
            If Not IsNumeric(YunFeiTextBox.Text) Then
                MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
        End If
        If PriceTextBox.Text = "" Then
            MsgBox("合同金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        Else
            If Not IsNumeric(PriceTextBox.Text) Then
                MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
        End If
        Try
            ' Unlike the insert, this passes no status value. DHDIDTextBox is converted with CInt
            ' twice for the last two parameters, and a non-integer id throws, which the general
            ' Catch reports.
            DHDTableAdapter.UpdateQuery(BHTextBox.Text, DDBHTextBox.Text, DaetOnDateTimePicker.Value, CGLXComboBox.Text, CKComboBox.Text, GYSComboBox.Text, JHFSComboBox.Text, JHSJDateTimePicker.Value, JHRTextBox.Text, JHAddressTextBox.Text, PhoneTextBox.Text, FKYDTextBox.Text, _
                                        SFKPComboBox.Text, FPLXComboBox.Text, JKFSComboBox.Text, ZFFSComboBox.Text, YFJSComboBox.Text, CDec(YunFeiTextBox.Text), WLGSComboBox.Text, WLLXRTextBox.Text, WLPhoneTextBox.Text, CDec(PriceTextBox.Text), JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, CInt(DHDIDTextBox.Text), CInt(DHDIDTextBox.Text))
            DHDTableAdapter.Fill(DrabeDexDataSet3.DHD)
            DHDTableAdapter.Connection.Close()
        Catch exDBCon As DBConcurrencyException
            MsgBox(exDBCon.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        ' Only a successful update reaches this point and hides the edit buttons. A failed one
        ' leaves them visible for another try.
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False

    End Sub

    ''' <summary>
    ''' Cancels an edit by hiding the edit buttons and reloading DHD from the database, so the grid
    ''' again shows the stored values.
    ''' </summary>
    Private Sub Button3_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        DHDTableAdapter.Fill(DrabeDexDataSet3.DHD)
        DHDTableAdapter.Connection.Close()
    End Sub

    Private Sub Button5_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Shows the default instance of frmCGDDXZ without waiting for it to close.
        frmCGDDXZ.Show()
    End Sub

    ''' <summary>
    ''' Runs a DHDNR query on every change to BHTextBox, including each keystroke, so the line-item
    ''' grid lists the items stored under whatever number is currently in the box.
    ''' </summary>
    Private Sub BHTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        DHDNRTableAdapter.FillByBH(DrabeDexDataSet3.DHDNR, BHTextBox.Text)
        DHDNRTableAdapter.Connection.Close()
    End Sub

    Private Sub DHDNRDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DHDNRDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Uses the same alternating colours as the header grid: even rows get AntiqueWhite, odd rows
    ''' PowderBlue.
    ''' </summary>
    Private Sub DHDNRDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DHDNRDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub 删除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 删除ToolStripMenuItem.Click
        ' This needs a current row. On an empty grid CurrentRow is Nothing and nothing is deleted.
        ' Cell 0 of the selected row is taken as the line item's integer key.
        If DHDNRDataGridView.CurrentRow Is Nothing Then Exit Sub
        DHDNRTableAdapter.DeleteQuery(CInt(DHDNRDataGridView.CurrentRow.Cells(0).Value))
        ' Reloading by the current note number removes the deleted item from the grid.
        DHDNRTableAdapter.FillByBH(DrabeDexDataSet3.DHDNR, BHTextBox.Text)
        DHDNRTableAdapter.Connection.Close()
    End Sub
End Class
