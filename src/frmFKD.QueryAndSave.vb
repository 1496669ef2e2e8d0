' Handles the query, save and delete actions of a payment-slip form: slip headers are rows of FKD,
' and FKDNR lines link a slip to payable bills in YFD. A bill is attached through
' 确定ToolStripMenuItem, which sets its status to "待付", inserts an FKDNR line for the bill's amount
' and adds that amount to JSJETextBox. Unlinking, deleting or abandoning a slip sets each linked
' bill back to "审核" and removes its line. Visible buttons carry the mode: Button1 and Button2 for
' an unsaved new slip, Button4 and Button3 for an edit, and saving or abandoning hides them again.
' Most fills are followed by closing that adapter's connection, and several TextChanged handlers
' refill dependent grids, so editing one field cascades through the others.
Partial Public Class frmFKD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the shown slip after confirmation, removing its lines and resetting bill statuses
    ''' before the header itself goes.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Dim res
        ' The slip key comes from FKDIDTextBox; without it there is no value to pass to
        ' DeleteQuery.
        If FKDIDTextBox.Text = "" Then
            Dim ex As String = "内容为空！删除无法进行。"
            MsgBox(ex, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Trim lets a padded status such as "审核 " still count, so an audited slip is never deleted
        ' here.
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，删除无法进行。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If

        ' vbDefaultButton2 makes No the default button, so pressing Enter cancels the delete.
        res = MsgBox("您是否确定要删除该项记录", vbCritical + vbYesNo + vbDefaultButton2, "提示")

        If res = vbYes Then
            ' Each bill of the payment goes back to "审核" and its line is deleted, as 放弃 does,
            ' so it can be paid again. Both grids are refilled so they drop the removed payment.
            For Each row As DataGridViewRow In FKDNRDataGridView.Rows
                YFDTableAdapter.ZTZH("审核", row.Cells(1).Value.ToString)
                FKDNRTableAdapter.DeleteQuery(row.Cells(1).Value.ToString)
            Next
            ' The header is removed after its lines, and the FKD grid is then reloaded in full,
            ' not by any filter chosen in the toolbar.
            FKDTableAdapter.DeleteQuery(FKDIDTextBox.Text)
            FKDTableAdapter.Fill(Me.DrabeDexDataSet4.FKD)
            FKDTableAdapter.Connection.Close()
            FKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet4.FKDNR, BHTextBox.Text)
            FKDNRTableAdapter.Connection.Close()

        Else
            Exit Sub

        End If


    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "付款单明细表"
        ' PrintType selects the 付款单 layout of VBprinter.DGVprint; the FKDDataGridView is printed
        ' as it is currently filled.
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.付款单
        DgVprint1.Print(FKDDataGridView, False)

    End Sub

    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Loads bills by the slip number through FillByFKD, then the slip's lines, closing each
        ' adapter's connection after its fill.
        Me.YFDTableAdapter.FillByFKD(Me.DrabeDexDataSet3.YFD, BHTextBox.Text)
        YFDTableAdapter.Connection.Close()
        Me.FKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet4.FKDNR, BHTextBox.Text)
        FKDNRTableAdapter.Connection.Close()

    End Sub

    Private Sub ZHComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ZHComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZHComboBox.TextChanged
        ' Reloads ZHXX for the account text; picking from the list also raises
        ' ZHComboBox_SelectedIndexChanged_1, so the same fill can run twice for one change.
        Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, ZHComboBox.Text)
        ZHXXTableAdapter.Connection.Close()
    End Sub

    Private Sub FKDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FKDNRDataGridView.CellContentClick

    End Sub

    Private Sub FKDNRDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles FKDNRDataGridView.CellFormatting
        ' Rows are striped by index: rows 0, 2 and 4 get AntiqueWhite and rows 1, 3 and 5
        ' PowderBlue; the YFD and FKD grids below use the same rule.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub YFDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles YFDDataGridView.CellContentClick

    End Sub

    Private Sub YFDDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles YFDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub FKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FKDDataGridView.CellContentClick

    End Sub

    Private Sub FKDDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles FKDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub BHTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        ' Runs on each keystroke, so the FKDNR grid follows the slip number as typed.
        Me.FKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet4.FKDNR, BHTextBox.Text)

    End Sub


    ''' <summary>
    ''' When Button2 is visible, every bill in the FKDNR grid is unlinked before the form closes.
    ''' With no lines, the buttons are hidden and the form stays open.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Dim bh As String
        If Button2.Visible = True Then
            If FKDNRDataGridView.RowCount = 0 Then
                Button1.Visible = False
                Button2.Visible = False
                Button5.Visible = False
                Exit Sub
            End If
            For Each row As DataGridViewRow In FKDNRDataGridView.Rows
                ' Column 1 of each FKDNR row is the value passed to both ZTZH and DeleteQuery.
                bh = row.Cells(1).Value.ToString

                YFDTableAdapter.ZTZH("审核", bh)    '删除原有应付单的状态
                FKDNRTableAdapter.DeleteQuery(bh)
            Next

            ' The same revert-and-reload steps as Button2_Click_1, except that the buttons are not
            ' hidden because the form closes next.
            YFDTableAdapter.FillBySH(DrabeDexDataSet3.YFD)
            YFDTableAdapter.Connection.Close()
            FKDTableAdapter.Fill(DrabeDexDataSet4.FKD)
            FKDTableAdapter.Connection.Close()

            FKDNRTableAdapter.FillByBH(DrabeDexDataSet4.FKDNR, BHTextBox.Text)
            FKDNRTableAdapter.Connection.Close()

        End If

        Me.Close()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checks run in screen order; the first failure shows its message and aborts, so nothing
        ' is written until every required field passes.
        If BHTextBox.Text = "" Then
            MsgBox("付款单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If GLDDTextBox.Text = "" Then
        End If

        If JSJETextBox.Text = "" Then

            MsgBox("结算金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        ' IsNumeric guards the CDec calls in the insert; text like "12a" stops here with the type
        ' message.
        If Not IsNumeric(JSJETextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If SFJETextBox.Text = "" Then
            MsgBox("实付金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(SFJETextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If ZHComboBox.Text = "" Then
            MsgBox("账户不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' A slip needs at least one attached bill; lines are inserted by 确定ToolStripMenuItem
        ' before the header is saved here.
        If FKDNRDataGridView.RowCount = 0 Then

            MsgBox("请选择应付单。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try
            ' JMJETextBox is converted without an earlier check, so an empty or non-numeric value
            ' raises in CDec and is reported by the general Catch.
            FKDTableAdapter.InsertQuery(BHTextBox.Text, GLDDTextBox.Text, DateOnDateTimePicker.Value, _
    GYSComboBox.Text, LXRTextBox.Text, PhoneTextBox.Text, FKFSComboBox.Text, CDec(JSJETextBox.Text), CDec(SFJETextBox.Text), _
    CDec(JMJETextBox.Text), ZHComboBox.Text, MCTextBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text)
            FKDTableAdapter.Fill(DrabeDexDataSet4.FKD)
            FKDTableAdapter.Connection.Close()
            MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")

        Catch updateEx As DBConcurrencyException
            MsgBox(updateEx.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        ' These run after the Try whether the insert succeeded or failed, so a failed save also
        ' leaves add mode.
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False


    End Sub

    ''' <summary>
    ''' Unlinks every bill in the FKDNR grid. Its status goes back to "审核" and its FKDNR line is
    ''' deleted. With no lines, the form only leaves the mode.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If FKDNRDataGridView.RowCount = 0 Then
            Button1.Visible = False
            Button2.Visible = False
            Button5.Visible = False

            Exit Sub
        End If

        ' No FKD header is deleted here; only the bill statuses and their FKDNR lines are
        ' reverted.
        For Each row As DataGridViewRow In FKDNRDataGridView.Rows
            Dim bh As String = row.Cells(1).Value.ToString

            YFDTableAdapter.ZTZH("审核", bh)    '删除原有应付单的状态
            FKDNRTableAdapter.DeleteQuery(bh)
        Next


        ' YFD is reloaded with FillBySH, which takes no slip or supplier argument, then FKD and
        ' the slip's now empty lines.
        YFDTableAdapter.FillBySH(DrabeDexDataSet3.YFD)
        YFDTableAdapter.Connection.Close()
        FKDTableAdapter.Fill(DrabeDexDataSet4.FKD)
        FKDTableAdapter.Connection.Close()

        FKDNRTableAdapter.FillByBH(DrabeDexDataSet4.FKDNR, BHTextBox.Text)
        FKDNRTableAdapter.Connection.Close()

        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Each block compares the ToolStripComboBox1 choice to a field label and runs the matching
        ' FKD query; for text searches an empty ToolStripTextBox1 leaves the grid as it was.
        If ToolStripComboBox1.Text = "显示全部" Then
            FKDTableAdapter.Fill(DrabeDexDataSet4.FKD)
            FKDTableAdapter.Connection.Close()

        End If

        If ToolStripComboBox1.Text = "付款单号" Then
            If ToolStripTextBox1.Text <> "" Then
                FKDTableAdapter.FillByBH(DrabeDexDataSet4.FKD, ToolStripTextBox1.Text)
                FKDTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "采购单号" Then
            If ToolStripTextBox1.Text <> "" Then
                FKDTableAdapter.FillByDD(DrabeDexDataSet4.FKD, ToolStripTextBox1.Text)
                FKDTableAdapter.Connection.Close()
            End If
        End If


        If ToolStripComboBox1.Text = "付款方式" Then
            If ToolStripTextBox1.Text <> "" Then
                FKDTableAdapter.FillByFKFS(DrabeDexDataSet4.FKD, ToolStripTextBox1.Text)
                FKDTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "供应商" Then
            If ToolStripTextBox1.Text <> "" Then
                FKDTableAdapter.FillByGYS(DrabeDexDataSet4.FKD, ToolStripTextBox1.Text)
                FKDTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "状态" Then
            If ToolStripTextBox1.Text <> "" Then
                FKDTableAdapter.FillBySTATUS(DrabeDexDataSet4.FKD, ToolStripTextBox1.Text)
                FKDTableAdapter.Connection.Close()
            End If

        End If

        If ToolStripComboBox1.Text = "经办人" Then
            If ToolStripTextBox1.Text <> "" Then
                FKDTableAdapter.FillByJBR(DrabeDexDataSet4.FKD, ToolStripTextBox1.Text)
                FKDTableAdapter.Connection.Close()
            End If

        End If

        If ToolStripComboBox1.Text = "部门" Then
            If ToolStripTextBox1.Text <> "" Then
                FKDTableAdapter.FillByBM(DrabeDexDataSet4.FKD, ToolStripTextBox1.Text)
                FKDTableAdapter.Connection.Close()
            End If

        End If

        ' For 时间 the text must parse as a date before anything else, so an empty box shows the
        ' format message rather than being ignored.
        If ToolStripComboBox1.Text = "时间" Then
            Dim myDateTime As DateTime
            If DateTime.TryParse(ToolStripTextBox1.Text, myDateTime) Then
            Else
                MessageBox.Show("时间格式错误 ")
                ToolStripTextBox1.Focus()
                Exit Sub
            End If
            If ToolStripTextBox1.Text <> "" Then
                ' ToolStripComboBox2 picks the comparison: "=" runs FillBySJ, ">" FillBySJD, "<"
                ' FillBySJX, "<=" FillBySJXD and ">=" FillBySJDD; any other operator runs no
                ' query.
                If ToolStripComboBox2.Text = "=" Then

                    FKDTableAdapter.FillBySJ(DrabeDexDataSet4.FKD, CDate(ToolStripTextBox1.Text))
                    FKDTableAdapter.Connection.Close()

                End If

                If ToolStripComboBox2.Text = ">" Then

                    FKDTableAdapter.FillBySJD(DrabeDexDataSet4.FKD, CDate(ToolStripTextBox1.Text))
                    FKDTableAdapter.Connection.Close()
                End If

                If ToolStripComboBox2.Text = "<" Then

                    FKDTableAdapter.FillBySJX(DrabeDexDataSet4.FKD, CDate(ToolStripTextBox1.Text))
                    FKDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = "<=" Then

                    FKDTableAdapter.FillBySJXD(DrabeDexDataSet4.FKD, CDate(ToolStripTextBox1.Text))
                    FKDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = ">=" Then

                    FKDTableAdapter.FillBySJDD(DrabeDexDataSet4.FKD, CDate(ToolStripTextBox1.Text))
                    FKDTableAdapter.Connection.Close()
                End If
            End If
        End If

    End Sub

    Private Sub ZHComboBox_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZHComboBox.SelectedIndexChanged
        Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, ZHComboBox.Text)

        ZHXXTableAdapter.Connection.Close()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click


        ' The same checks as Button1_Click_1 except the 经办人 and 部门 fields.
        If BHTextBox.Text = "" Then
            MsgBox("付款单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If GLDDTextBox.Text = "" Then
        End If

        If JSJETextBox.Text = "" Then

            MsgBox("结算金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Not IsNumeric(JSJETextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If SFJETextBox.Text = "" Then
            MsgBox("实付金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(SFJETextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If ZHComboBox.Text = "" Then
            MsgBox("账户不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If FKDNRDataGridView.RowCount = 0 Then

            MsgBox("请选择应付单。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try
            ' Updates the header keyed by FKDIDTextBox, which is converted with CDec and passed as
            ' the last two arguments.
            FKDTableAdapter.UpdateQuery(BHTextBox.Text, GLDDTextBox.Text, DateOnDateTimePicker.Value, _
    GYSComboBox.Text, LXRTextBox.Text, PhoneTextBox.Text, FKFSComboBox.Text, CDec(JSJETextBox.Text), CDec(SFJETextBox.Text), _
    CDec(JMJETextBox.Text), ZHComboBox.Text, MCTextBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, CDec(FKDIDTextBox.Text), CDec(FKDIDTextBox.Text))
            FKDTableAdapter.Fill(DrabeDexDataSet4.FKD)
            FKDTableAdapter.Connection.Close()
            MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")

        Catch updateEx As DBConcurrencyException
            ' Unlike Button1_Click_1, a failure exits before hiding Button3, Button4 and Button5,
            ' so the form stays in edit mode for another try.
            MsgBox(updateEx.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Leaves edit mode without writing anything; the FKD grid is reloaded from the database.
        FKDTableAdapter.Fill(DrabeDexDataSet4.FKD)
        FKDTableAdapter.Connection.Close()
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub


    Private Sub GYSComboBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GYSComboBox.LostFocus
        ' With no YFD rows CurrentRow would be Nothing, so the refill is skipped.
        If YFDDataGridView.RowCount = 0 Then
            Exit Sub
        End If

        ' DataTable2 and DataTable1 are filled from the supplier text and the current bill's
        ' column 1; 确定ToolStripMenuItem repeats these steps before its paid check.
        DataTable2TableAdapter.Fill(DrabeDexDataSet4.DataTable2, GYSComboBox.Text, YFDDataGridView.CurrentRow.Cells(1).Value.ToString)
        DataTable2TableAdapter.Connection.Close()

        DataTable1TableAdapter.Fill(DrabeDexDataSet4.DataTable1, GYSComboBox.Text, YFDDataGridView.CurrentRow.Cells(1).Value.ToString)
        DataTable1TableAdapter.Connection.Close()

        If Expr1TextBox.Text = "" Then
            Expr1TextBox.Text = 0
        End If

        If Expr1TextBox1.Text = "" Then
            Expr1TextBox1.Text = 0
        End If
    End Sub

    Private Sub 确定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 确定ToolStripMenuItem.Click
        If YFDDataGridView.RowCount = 0 Then
            Exit Sub
        End If
        ' Bills cannot be attached to an audited slip.
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，修改无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        DataTable2TableAdapter.Fill(DrabeDexDataSet4.DataTable2, GYSComboBox.Text, YFDDataGridView.CurrentRow.Cells(1).Value.ToString)
        DataTable2TableAdapter.Connection.Close()

        DataTable1TableAdapter.Fill(DrabeDexDataSet4.DataTable1, GYSComboBox.Text, YFDDataGridView.CurrentRow.Cells(1).Value.ToString)
        DataTable1TableAdapter.Connection.Close()

        ' Blank totals become 0 so the CDec sum below can read them.
        If Expr1TextBox.Text = "" Then
            Expr1TextBox.Text = 0
        End If

        If Expr1TextBox1.Text = "" Then
            Expr1TextBox1.Text = 0
        End If

        ' The bill counts as paid once the two Expr1 totals reach its amount in column 4: with 600
        ' and 400 against 1000, 1000 >= 1000 and it is refused; with 600 and 300 it goes on.
        If CDec(Expr1TextBox.Text) + CDec(Expr1TextBox1.Text) >= CDec(YFDDataGridView.CurrentRow.Cells(4).Value.ToString) Then
            MsgBox("该单已经付清，请确认。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' Bills are attached only while a new slip (Button1) or an edit (Button4) is open;
        ' otherwise the checks above run without effect.
        If Button1.Visible Or Button4.Visible Then
            Dim fkdbh As String
            Dim je As String
            Dim gysmc As String
            Dim yfdbh As String = YFDDataGridView.CurrentRow.Cells(0).Value.ToString
            fkdbh = BHTextBox.Text
            gysmc = YFDDataGridView.CurrentRow.Cells(5).Value.ToString
            ' je is column 4 passed through Decimal and back to text, so the line records the
            ' bill's full amount, not a remaining balance.
            je = CStr(CDec(YFDDataGridView.CurrentRow.Cells(4).Value.ToString))
            ' Setting GLDDTextBox raises GLDDTextBox_TextChanged, which refills YUFD for this
            ' bill; that grid's CellFormatting then recomputes Label4 and SFJETextBox.
            GLDDTextBox.Text = YFDDataGridView.CurrentRow.Cells(1).Value.ToString
            GYSComboBox.Text = Trim(YFDDataGridView.CurrentRow.Cells(5).Value.ToString)

            Try
                ' The status change and the line insert come before the total is updated, so if a
                ' later step raises, the line stays while JSJETextBox keeps its old value.
                YFDTableAdapter.ZTZH("待付", yfdbh)
                FKDNRTableAdapter.InsertQuery(fkdbh, yfdbh, CDec(je))
                ' YFD is reloaded by supplier name and FKDNR by slip number, so both grids include
                ' the new line.
                YFDTableAdapter.FillByFKD(DrabeDexDataSet3.YFD, GYSComboBox.Text)
                YFDTableAdapter.Connection.Close()
                FKDNRTableAdapter.FillByBH(DrabeDexDataSet4.FKDNR, BHTextBox.Text)
                FKDNRTableAdapter.Connection.Close()
                ' JSJETextBox accumulates: 500 plus a 1200 bill gives 1700; a blank box makes CDec
                ' raise here, after the insert above.
                JSJETextBox.Text = CStr(CDec(JSJETextBox.Text) + CDec(je))
                MsgBox("该应付单已经成功添加", MsgBoxStyle.Exclamation, "提示 ")

            Catch updateEx As DBConcurrencyException
                MsgBox(updateEx.Message, MsgBoxStyle.Exclamation, "提示")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            End Try
        End If

    End Sub

    Private Sub GYSComboBox_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GYSComboBox.SelectedIndexChanged

    End Sub

    Private Sub GYSComboBox_TextChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GYSComboBox.TextChanged

    End Sub


    Private Sub SFJETextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SFJETextBox.TextChanged
        ' Any non-numeric text, including empty, becomes 0; that assignment raises this handler
        ' again, which then sees "0" and stops.
        If Not IsNumeric(SFJETextBox.Text) Then
            SFJETextBox.Text = 0
            Exit Sub
        End If

    End Sub

    Private Sub GLDDTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GLDDTextBox.TextChanged

        ' Reloads YUFD for the bill number now in GLDDTextBox; the grid's CellFormatting handler
        ' derives Label4 and SFJETextBox from the result.
        Me.YUFDTableAdapter.FillByDUIZHANG(Me.DrabeDexDataSet41.YUFD, GLDDTextBox.Text)
        YUFDTableAdapter.Connection.Close()

    End Sub

    Private Sub YUFDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles YUFDDataGridView.CellContentClick

    End Sub

    Private Sub YUFDDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles YUFDDataGridView.CellFormatting
        ' With no YUFD rows the deduction shown is 0 and SFJETextBox is left as it was.
        If YUFDDataGridView.RowCount = 0 Then
            Label4.Text = 0
            Exit Sub
        End If
        Dim i As Int32 = 0
        Dim yue As Decimal = 0
        ' Sums column 1 over every row; this runs on each cell format, so the total is recomputed
        ' often but always from the whole grid.
        While i < YUFDDataGridView.RowCount
            yue = yue + YUFDDataGridView.Rows(i).Cells(1).Value
            i = i + 1
        End While
        Label4.Text = yue

        ' SFJETextBox = JSJETextBox minus the sum: 1000 with rows of 300 and 200 gives Label4 500
        ' and SFJETextBox 500; a non-numeric JSJETextBox leaves SFJETextBox unchanged.
        If IsNumeric(JSJETextBox.Text) Then SFJETextBox.Text = CDec(JSJETextBox.Text) - CDec(Label4.Text)

    End Sub
End Class
