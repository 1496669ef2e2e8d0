' Manages arrival-note records (the DHD table) on this form: a toolbar switches the form between
' browse, new-entry and edit modes by showing or hiding Button1 to Button5, and the buttons then
' write through DHDTableAdapter. Every write or cancel refills DrabeDexDataSet3.DHD, so the grid
' and bound controls show the database state again. StatusTextBox is the shared state that decides
' which actions are allowed: "审核" and "入库" block edits and deletes. Approving and revoking
' approval also update the linked purchase-order row through CGDDTableAdapter, keyed by
' DDBHTextBox.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Partial Public Class frmDHD
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Call QK()
        ' New-entry mode: Button1 and Button2 appear as the save and cancel pair, Button5 appears,
        ' and the edit pair Button3/Button4 is hidden so only one mode is offered at a time.
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = True
        ' Each date part after the year is written with zero padding, so month 3, day 5 at 9:07:02
        ' adds "0305090702" after the year.
        BHTextBox.Text = "DHD" + Date.Now.ToString("yyyyMMddHHmmss", System.Globalization.CultureInfo.InvariantCulture)
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order, and the first failure shows its message and exits before
    ''' anything is written. So a blank BH with a bad freight value only reports the blank BH.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If YunFeiTextBox.Text = "" Then
            MsgBox("运费金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(YunFeiTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If PriceTextBox.Text = "" Then
            MsgBox("合同金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            ' The argument order must match the parameter order of InsertQuery. The last argument
            ' is the literal "未审核", so a record saved here always starts in the status that edit,
            ' delete and approve accept.
            Me.DHDTableAdapter.InsertQuery(BHTextBox.Text, DDBHTextBox.Text, Me.DaetOnDateTimePicker.Value, Me.CGLXComboBox.Text, CKComboBox.Text, Me.GYSComboBox.Text, Me.JHFSComboBox.Text, Me.JHSJDateTimePicker.Value, Me.JHRTextBox.Text, Me.JHAddressTextBox.Text, Me.PhoneTextBox.Text, Me.FKYDTextBox.Text, Me.SFKPComboBox.Text, Me.FPLXComboBox.Text, Me.JKFSComboBox.Text, Me.ZFFSComboBox.Text, YFJSComboBox.Text, CDec(YunFeiTextBox.Text), Me.WLGSComboBox.Text, Me.WLLXRTextBox.Text, Me.WLPhoneTextBox.Text, CDec(PriceTextBox.Text), Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, "未审核")
            ' Refilling after the insert makes the bound table, and the controls bound to it, show
            ' the row as stored, in place of the typed values.
            Me.DHDTableAdapter.Fill(Me.DrabeDexDataSet3.DHD)
            Me.DHDTableAdapter.Connection.Close()
            MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Catch DBConcurrencyException As DBConcurrencyException
            MsgBox(DBConcurrencyException.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        ' The save and cancel buttons are hidden whether or not the insert succeeded, so another
        ' attempt needs ToolStripButton1 again.
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Cancel for new entry: reloading the table drops whatever was typed into the bound controls
    ''' and restores the current database values.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DHDTableAdapter.Fill(Me.DrabeDexDataSet3.DHD)
        Me.DHDTableAdapter.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Call Me.Close()
    End Sub

    Private Sub ZFFSComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZFFSComboBox.SelectedIndexChanged

    End Sub

    Private Sub JKFSComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JKFSComboBox.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Edit is refused only when the trimmed status is exactly "审核" or "入库". Any other text,
    ''' including "未审核" or an empty box, lets edit mode start.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，修改无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(StatusTextBox.Text) = "入库" Then
            MsgBox("该单已经入库，操作无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Button3.Visible = True
        Button4.Visible = True
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = True

    End Sub

    ''' <summary>
    ''' Works like Button1_Click but calls UpdateQuery, passing the record ID twice as the last two
    ''' arguments. Because CInt runs inside the Try, an empty or non-numeric DHDIDTextBox raises an
    ''' error that ends up as a message box.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If YunFeiTextBox.Text = "" Then
            MsgBox("运费金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(YunFeiTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If PriceTextBox.Text = "" Then
            MsgBox("合同金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try
            Me.DHDTableAdapter.UpdateQuery(BHTextBox.Text, DDBHTextBox.Text, Me.DaetOnDateTimePicker.Value, Me.CGLXComboBox.Text, CKComboBox.Text, Me.GYSComboBox.Text, Me.JHFSComboBox.Text, Me.JHSJDateTimePicker.Value, Me.JHRTextBox.Text, Me.JHAddressTextBox.Text, Me.PhoneTextBox.Text, Me.FKYDTextBox.Text, Me.SFKPComboBox.Text, Me.FPLXComboBox.Text, Me.JKFSComboBox.Text, Me.ZFFSComboBox.Text, YFJSComboBox.Text, CDec(YunFeiTextBox.Text), Me.WLGSComboBox.Text, Me.WLLXRTextBox.Text, Me.WLPhoneTextBox.Text, CDec(PriceTextBox.Text), Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, CInt(DHDIDTextBox.Text), CInt(DHDIDTextBox.Text))
            Me.DHDTableAdapter.Fill(Me.DrabeDexDataSet3.DHD)
            Me.DHDTableAdapter.Connection.Close()
            MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Catch DBConcurrencyException As DBConcurrencyException
            MsgBox(DBConcurrencyException.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        Button3.Visible = False
        Button4.Visible = False
        ' Leaving edit mode hides all three edit-mode buttons whatever the outcome of the update.
        Button5.Visible = False

    End Sub

    ''' <summary>
    ''' Delete checks the ID first, so an empty form reports empty content rather than a status
    ''' problem. Approved or stocked-in records cannot be deleted.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If DHDIDTextBox.Text = "" Then
            Dim MsgStr As String = "内容为空！删除无法进行。"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(StatusTextBox.Text) = "入库" Then
            MsgBox("该单已经入库，操作无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' The MsgBoxStyle flags are added together and cast back to MsgBoxStyle. DefaultButton2
        ' makes "No" the default, so pressing Enter does not delete.
        Dim YN = MsgBox("您是否确定要删除该项记录", CType(MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical, MsgBoxStyle), "提示")
        If YN = MsgBoxResult.Yes Then
            ' The deletion is keyed by the ID in DHDIDTextBox. The refill then removes the row
            ' from the grid.
            Me.DHDTableAdapter.DeleteQuery(CInt(DHDIDTextBox.Text))
            Me.DHDTableAdapter.Fill(Me.DrabeDexDataSet3.DHD)
            Me.DHDTableAdapter.Connection.Close()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Opens frmCGDDXZ through its default form instance. The same call appears in Button5_Click_1.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmCGDDXZ.Show()
    End Sub

    ''' <summary>
    ''' Each change of BH text reloads the detail rows (DHDNR) for that BH. Typing a ten-character
    ''' number one key at a time therefore runs FillByBH ten times, and a partial BH usually matches
    ''' nothing.
    ''' </summary>
    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DHDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.DHDNR, BHTextBox.Text)
        Me.DHDTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Shows a print preview of DHDDataGridView under a centred main title. The grid is printed as
    ''' currently loaded.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "到货单明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.PreviewDiaLog
        DgVprint1.Print(DHDDataGridView, False)
    End Sub

    ''' <summary>
    ''' Cancel for edit mode: the refill discards unsaved edits, then the edit-mode buttons are
    ''' hidden.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DHDTableAdapter.Fill(Me.DrabeDexDataSet3.DHD)
        Me.DHDTableAdapter.Connection.Close()
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False

    End Sub

    ''' <summary>
    ''' Approving needs a loaded record whose status is neither "审核" nor "入库".
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If DHDIDTextBox.Text = "" Then
            Dim MsgStr As String = "内容为空！审核无法进行。"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(StatusTextBox.Text) = "入库" Then
            MsgBox("该单已经入库，操作无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim YN = MsgBox("您是否确定要审核该项记录", CType(MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical, MsgBoxStyle), "提示")
        If YN = MsgBoxResult.Yes Then
            ' The purchase order named in DDBHTextBox is marked "到货" first, then this record's
            ' status is set to "审核". Both calls pass the ID twice, as UpdateQuery does.
            Me.CGDDTableAdapter.DH("到货", DDBHTextBox.Text)
            Me.DHDTableAdapter.SH("审核", CInt(DHDIDTextBox.Text), CInt(DHDIDTextBox.Text))
            Me.DHDTableAdapter.Fill(Me.DrabeDexDataSet3.DHD)
            Me.DHDTableAdapter.Connection.Close()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Revoking approval reverses ToolStripButton6. It is refused for "未审核" and "入库", so any other
    ''' status text, not only "审核", passes the checks.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If DHDIDTextBox.Text = "" Then
            Dim MsgStr As String = "内容为空！撤销审核无法进行。"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(StatusTextBox.Text) = "未审核" Then
            MsgBox("该单未审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(StatusTextBox.Text) = "入库" Then
            MsgBox("该单已经入库，操作无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim YN = MsgBox("您是否确定要撤销审核该项记录", CType(MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Critical, MsgBoxStyle), "提示")
        If YN = MsgBoxResult.Yes Then
            ' The order is put back to "审核" and this record back to "未审核", the statuses that
            ' applied before approval.
            Me.CGDDTableAdapter.DH("审核", DDBHTextBox.Text)
            Me.DHDTableAdapter.SH("未审核", CInt(DHDIDTextBox.Text), CInt(DHDIDTextBox.Text))
            Me.DHDTableAdapter.Fill(Me.DrabeDexDataSet3.DHD)
            Me.DHDTableAdapter.Connection.Close()
        Else

        End If
    End Sub

    Private Sub DHDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Rows are striped by index parity. Row 0 and row 2 give 0 Mod 2 = 0 and get AntiqueWhite,
    ''' while row 3 gives 1 and gets PowderBlue. A header cell has RowIndex -1, and -1 Mod 2 is -1
    ''' in VB, so headers take the PowderBlue branch.
    ''' </summary>
    Private Sub DHDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite

        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DHDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmCGDDXZ.Show()
    End Sub

    ''' <summary>
    ''' Same checks and insert as Button1_Click, except that the status value is taken from
    ''' StatusTextBox instead of the literal "未审核". It also hides Button5 afterwards.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If YunFeiTextBox.Text = "" Then
            MsgBox("运费金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(YunFeiTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If PriceTextBox.Text = "" Then
            MsgBox("合同金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            ' With this variant, whatever StatusTextBox holds at save time, possibly empty or left
            ' over from the previously shown record, becomes the new record's status.
            Me.DHDTableAdapter.InsertQuery(BHTextBox.Text, DDBHTextBox.Text, Me.DaetOnDateTimePicker.Value, Me.CGLXComboBox.Text, CKComboBox.Text, Me.GYSComboBox.Text, Me.JHFSComboBox.Text, Me.JHSJDateTimePicker.Value, Me.JHRTextBox.Text, Me.JHAddressTextBox.Text, Me.PhoneTextBox.Text, Me.FKYDTextBox.Text, Me.SFKPComboBox.Text, Me.FPLXComboBox.Text, Me.JKFSComboBox.Text, Me.ZFFSComboBox.Text, YFJSComboBox.Text, CDec(YunFeiTextBox.Text), Me.WLGSComboBox.Text, Me.WLLXRTextBox.Text, Me.WLPhoneTextBox.Text, CDec(PriceTextBox.Text), Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, Me.StatusTextBox.Text)
            Me.DHDTableAdapter.Fill(Me.DrabeDexDataSet3.DHD)
            Me.DHDTableAdapter.Connection.Close()
            MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Catch DBConcurrencyException As DBConcurrencyException
            MsgBox(DBConcurrencyException.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False
    End Sub

    ''' <summary>
    ''' Same validation and UpdateQuery call as Button4_Click, including the ID passed twice.
    ''' Whatever the outcome, the three edit-mode buttons are hidden at the end.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If YunFeiTextBox.Text = "" Then
            MsgBox("运费金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(YunFeiTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If PriceTextBox.Text = "" Then
            MsgBox("合同金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            Me.DHDTableAdapter.UpdateQuery(BHTextBox.Text, DDBHTextBox.Text, Me.DaetOnDateTimePicker.Value, Me.CGLXComboBox.Text, CKComboBox.Text, Me.GYSComboBox.Text, Me.JHFSComboBox.Text, Me.JHSJDateTimePicker.Value, Me.JHRTextBox.Text, Me.JHAddressTextBox.Text, Me.PhoneTextBox.Text, Me.FKYDTextBox.Text, Me.SFKPComboBox.Text, Me.FPLXComboBox.Text, Me.JKFSComboBox.Text, Me.ZFFSComboBox.Text, YFJSComboBox.Text, CDec(YunFeiTextBox.Text), Me.WLGSComboBox.Text, Me.WLLXRTextBox.Text, Me.WLPhoneTextBox.Text, CDec(PriceTextBox.Text), Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, CInt(DHDIDTextBox.Text), CInt(DHDIDTextBox.Text))
            Me.DHDTableAdapter.Fill(Me.DrabeDexDataSet3.DHD)
            Me.DHDTableAdapter.Connection.Close()
            MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Catch DBConcurrencyException As DBConcurrencyException
            MsgBox(DBConcurrencyException.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False

    End Sub

    ''' <summary>
    ''' Same effect as Button3_Click, but the buttons are hidden before the refill. They are
    ''' therefore already hidden if Fill raises an error.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Me.DHDTableAdapter.Fill(Me.DrabeDexDataSet3.DHD)
        Me.DHDTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Same as Button2_Click: it reloads the table to discard typed values, then leaves new-entry
    ''' mode.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DHDTableAdapter.Fill(Me.DrabeDexDataSet3.DHD)
        Me.DHDTableAdapter.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False
    End Sub
End Class
