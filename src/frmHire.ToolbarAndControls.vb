' Handles the toolbar and button events of the hire contract form: listing and searching
' contracts, saving edits, deleting a contract with its related rows, auditing and undoing an
' audit, and removing single contract lines. TextBox10 holds the loaded record's key and BHTextBox
' the contract number. The contract number ties the header to its lines in RKDNRDataGridView and
' to the stock rows written on audit. StatusTextBox gates the actions: save, delete and line
' removal are refused once it reads 审核, and undo requires it. Audit and undo walk the grid rows,
' writing one KCZ header and then a DQKC and a KCZNR row per line, before setting the status
' through SHENHE and refilling the Hire table. ToolStripButton2 shows Button3 and Button4, and a
' successful save hides them again.
Partial Public Class frmHire
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Read into jianjie and saved by Button3's UpdateQuery; the undo handler also passes it as the
    ''' last argument of the KCZ header insert.
    ''' </summary>
    Friend WithEvents DescriTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CKComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents JBRComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DateOnDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents BHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    ''' <summary>
    ''' Contract lines grid. The handlers read fixed column positions: 0 is the line key deleted by
    ''' ToolStripButton14, 1 goods code, 3 name, 4 spec, 5 unit, 6 quantity, 7 price, and 8 the
    ''' value summed into TextBox8.
    ''' </summary>
    Friend WithEvents RKDNRDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DrabeDexDataSet2 As drabeDex.drabeDexDataSet2
    ''' <summary>
    ''' Loads and writes the contract headers in DrabeDexDataSet2.Hire; every handler that refills
    ''' it closes its connection afterwards.
    ''' </summary>
    Friend WithEvents HireTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.HireTableAdapter
    ''' <summary>
    ''' Works on the contract lines; its connection carries the transaction used by the contract
    ''' delete.
    ''' </summary>
    Friend WithEvents HireNRTableAdapter As drabeDex.drabeDexDataSet2TableAdapters.HireNRTableAdapter
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the line total computed in CellFormatting; Button3 checks it with IsNumeric and saves
    ''' it as the rent.
    ''' </summary>
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Return date; Button3 refuses a save when the lease date in DateOnDateTimePicker is later
    ''' than this, but equal dates pass.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker

    Private Sub RKDNRDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles RKDNRDataGridView.CellFormatting
        ' Even rows get one colour and odd rows the other, so row 0 is AntiqueWhite, row 1
        ' PowderBlue, row 2 AntiqueWhite again.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
        Try
            Dim rowIndex As Integer = 0               '计数器行数清零
            ' Restarted at zero on every event so the sum is rebuilt from the grid rather than
            ' added to a previous value.
            Dim total As Decimal = 0
            Do While rowIndex < RKDNRDataGridView.RowCount
                ' Column 8 of every line is summed into TextBox8, which Button3 then saves as the
                ' contract's rent. This runs on every cell formatting event, so the total follows
                ' any change to the lines. A value that cannot convert to Decimal is left out of
                ' the total.
                If IsNumeric(RKDNRDataGridView.Rows(rowIndex).Cells(8).Value) Then
                    ' Example: column 8 values 100, empty and 50.5 give 150.5, because the empty
                    ' cell fails IsNumeric and is skipped.
                    total = total + CDec(RKDNRDataGridView.Rows(rowIndex).Cells(8).Value)
                End If
                rowIndex = rowIndex + 1
            Loop
            ' The Decimal is turned into text implicitly; a grid with no rows leaves the loop at
            ' once and shows 0.
            TextBox8.Text = total
        Catch ex As Exception
            ' Any failure while summing is shown to the user and leaves TextBox8 with its previous
            ' text.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Reloads every contract header into the Hire table and then closes the connection, the
        ' same pattern as the other handlers.
        HireTableAdapter.Fill(DrabeDexDataSet2.Hire)
        HireTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Audit: requires a loaded record, a status that is not yet 审核 and a chosen warehouse in
    ''' ComboBox2, checked in that order so the first failing check is the one reported.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If TextBox10.Text = "" Then
            Dim strMessage As String = "内容为空！审核无法进行。"
            ' Show the MsgBox.
            MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")

        Else
            If StatusTextBox.Text = "审核" Then
                MsgBox("该单已经审核。", MsgBoxStyle.Exclamation, "提示 ")
            Else
                If ComboBox2.Text = "" Then
                    MsgBox("仓库不能为空。", MsgBoxStyle.Exclamation, "提示 ")
                Else
                    Dim response As Object
                    ' DefaultButton2 makes No the default button, so pressing Enter does not
                    ' confirm the audit.
                    response = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
                    If response = MsgBoxResult.Yes Then   ' User chose Yes.
                        ' The header row is written first under the contract number that each
                        ' following line insert also uses, with "租赁出库" as its kind and the
                        ' ComboBox2 warehouse.
                        KCZTableAdapter.InsertQuery(BHTextBox.Text, Me.DateOnDateTimePicker.Value, "租赁出库", Me.ComboBox2.Text, "", Me.JBRComboBox.Text, "", "")
                        '-------------
                        Dim goodsCode As String
                        Dim goodsName As String
                        Dim quantity As String
                        Dim price As String
                        Dim spec As String
                        Dim unit As String
                        Dim remark As String
                        Dim rowIndex As Integer = 0
                        Do While rowIndex < RKDNRDataGridView.RowCount
                            goodsCode = RKDNRDataGridView.Rows(rowIndex).Cells(1).Value
                            goodsName = RKDNRDataGridView.Rows(rowIndex).Cells(3).Value
                            ' The quantity is negated so the lines are recorded as leaving stock;
                            ' for example, a quantity of 5 is stored as "-5". The undo handler
                            ' writes the same lines with a positive sign.
                            quantity = -CSng(RKDNRDataGridView.Rows(rowIndex).Cells(6).Value)
                            price = RKDNRDataGridView.Rows(rowIndex).Cells(7).Value
                            spec = RKDNRDataGridView.Rows(rowIndex).Cells(4).Value
                            unit = RKDNRDataGridView.Rows(rowIndex).Cells(5).Value
                            remark = ""
                            ' The amount is price times the signed quantity: a price of 12.5 and a
                            ' quantity of -4 give -50. The row is dated Today, not with the
                            ' contract date.
                            DQKCTableAdapter.InsertQuery(BHTextBox.Text, goodsCode, price, quantity, CDbl(price) * CDbl(quantity), Today, Me.ComboBox2.Text)
                            KCZNRTableAdapter.InsertQuery(BHTextBox.Text, goodsCode, goodsName, quantity, price, spec, unit, remark)
                            rowIndex = rowIndex + 1
                        Loop
                        '------------
                        HireTableAdapter.SHENHE("审核", TextBox10.Text)
                        ' Refilling shows the new status in the bound controls.
                        HireTableAdapter.Fill(DrabeDexDataSet2.Hire)
                        HireTableAdapter.Connection.Close()
                    Else
                        ' User chose No.
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Captured before validation and passed to UpdateQuery as the description.
        Dim jianjie As String = DescriTextBox.Text
        ' Each check stops at the first empty or invalid field and names it in a message. No
        ' database call happens until every check has passed.
        If TextBox1.Text = "" Then
            Dim strMessage As String = "客户编号不能为空！"
            ' Show the MsgBox.
            MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
        Else
            If TextBox2.Text = "" Then
                Dim strMessage As String = "客户名称不能为空！"
                ' Show the MsgBox.
                MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
            Else
                If BHTextBox.Text = "" Then
                    Dim strMessage As String = "合同编号不能为空！"
                    ' Show the MsgBox.
                    MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
                Else
                    If TextBox4.Text = "" Then
                        Dim strMessage As String = "联系人不能为空！"
                        ' Show the MsgBox.
                        MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
                    Else
                        If TextBox6.Text = "" Then
                            Dim strMessage As String = "联系人电话不能为空！"
                            ' Show the MsgBox.
                            MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
                        Else
                            If CKComboBox.Text = "" Then
                                Dim strMessage As String = "计费方式不能为空！"
                                ' Show the MsgBox.
                                MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
                            Else
                                If ComboBox1.Text = "" Then
                                    Dim strMessage As String = "付款方式不能为空！"
                                    ' Show the MsgBox.
                                    MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
                                Else
                                    ' The IsNumeric checks here and for TextBox8 allow the CType
                                    ' to Decimal conversions in UpdateQuery. TextBox9 is checked
                                    ' as well, but it is not among the UpdateQuery arguments.
                                    If Not IsNumeric(TextBox7.Text) Then
                                        Dim strMessage As String = "押金应为数字！"
                                        ' Show the MsgBox.
                                        MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
                                    Else
                                        If Not IsNumeric(TextBox8.Text) Then
                                            Dim strMessage As String = "租金应为数字！"
                                            ' Show the MsgBox.
                                            MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
                                        Else
                                            If Not IsNumeric(TextBox9.Text) Then
                                                Dim strMessage As String = "本次付款应为数字！"
                                                ' Show the MsgBox.
                                                MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
                                            Else
                                                If DateOnDateTimePicker.Value > DateTimePicker1.Value Then
                                                    Dim strMessage As String = "租赁时间不能晚于归还时间！"
                                                    ' Show the MsgBox.
                                                    MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
                                                Else
                                                    ' An empty key means no record has been loaded, so
                                                    ' there is nothing to update.
                                                    If TextBox10.Text = "" Then
                                                        Dim strMessage As String = "内容为空！修改无法进行。"
                                                        ' Show the MsgBox.
                                                        MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
                                                    Else
                                                        ' Audited contracts are locked against edits;
                                                        ' undoing the audit with ToolStripButton7 sets the
                                                        ' status back to 未审核.
                                                        If StatusTextBox.Text = "审核" Then
                                                            MsgBox("该单已经审核，无法修改。", MsgBoxStyle.Exclamation, "提示 ")
                                                        Else
                                                            Dim response As Object
                                                            response = MsgBox("您是否确定要提交该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
                                                            If response = MsgBoxResult.Yes Then   ' User chose Yes.
                                                                Try
                                                                    ' Writes every header field by the key in TextBox10.
                                                                    ' The status is always set to "在租", and the fixed
                                                                    ' "2069-1-1" literal is passed in its date position.
                                                                    HireTableAdapter.UpdateQuery(BHTextBox.Text, TextBox1.Text, TextBox2.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, TextBox3.Text, DateOnDateTimePicker.Value, DateTimePicker1.Value, "2069-1-1", Me.CKComboBox.Text, jianjie, "在租", CType(TextBox7.Text, Decimal), Me.ComboBox1.Text, CType(TextBox8.Text, Decimal), CType(TextBox10.Text, Decimal))
                                                                Catch oEx As DBConcurrencyException
                                                                    MsgBox(oEx.Message, MsgBoxStyle.Exclamation, "提示")
                                                                    Exit Sub
                                                                Catch ex As Exception
                                                                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                                                                    Exit Sub
                                                                End Try
                                                                Dim strMessage As String = "信息修改成功！"
                                                                ' Show the MsgBox.
                                                                MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
                                                                HireTableAdapter.Fill(DrabeDexDataSet2.Hire)
                                                                HireTableAdapter.Connection.Close()
                                                                ' Hiding both buttons ends edit mode until
                                                                ' ToolStripButton2 shows them again.
                                                                Button3.Visible = False
                                                                Button4.Visible = False
                                                            Else
                                                                ' User chose No.
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                End If
            End If
        End If

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Enters edit mode by making the save buttons available; it does not check status or
        ' whether a record is loaded, since Button3 checks those itself.
        Button3.Visible = True
        Button4.Visible = True

    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        ' Delete: refused when no record is loaded or when the contract is already audited.
        If TextBox10.Text = "" Then
            Dim strMessage As String = "内容为空！删除无法进行。"
            ' Show the MsgBox.
            MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
        Else
            If StatusTextBox.Text = "审核" Then
                MsgBox("该单已经审核，无法删除。", MsgBoxStyle.Exclamation, "提示 ")
            Else
                Dim response As Object
                response = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
                If response = MsgBoxResult.Yes Then   ' User chose Yes.
                    ' The four deletes share the contract lines' connection and one transaction,
                    ' so the contract goes whole or not at all. The contract list gets its own
                    ' connection back afterwards, since filling it refills the lines.
                    Dim tr As SqlClient.SqlTransaction = Nothing
                    ' Kept so the Hire adapter can be given its own connection back in Finally,
                    ' whatever path the Try takes.
                    Dim hireConnection As SqlClient.SqlConnection = HireTableAdapter.Connection
                    Try
                        ' All four adapters must use the same connection object for one
                        ' SqlTransaction to cover their commands.
                        HireTableAdapter.Connection = HireNRTableAdapter.Connection
                        YsTableAdapter1.Connection = HireNRTableAdapter.Connection
                        JSDTableAdapter.Connection = HireNRTableAdapter.Connection
                        HireNRTableAdapter.Connection.Open()
                        tr = HireNRTableAdapter.Connection.BeginTransaction()
                        ' Each adapter's commands must be enlisted in the transaction explicitly;
                        ' a command on the connection without it would fail while the transaction
                        ' is open.
                        HireTableAdapter.Transaction = tr
                        HireNRTableAdapter.Transaction = tr
                        YsTableAdapter1.Transaction = tr
                        JSDTableAdapter.Transaction = tr
                        ' The header is deleted by its key in TextBox10, and the three following
                        ' deletes remove the related rows by the contract number in BHTextBox.
                        HireTableAdapter.DeleteQuery(CType(TextBox10.Text, Decimal))
                        HireNRTableAdapter.DeleteQueryBH(BHTextBox.Text)
                        YsTableAdapter1.DeleteQueryBH(BHTextBox.Text)
                        JSDTableAdapter.DeleteQueryHTBH(BHTextBox.Text)
                        ' Only reached when all four deletes have succeeded.
                        tr.Commit()
                    Catch oEx As DBConcurrencyException
                        ' tr is Nothing if the failure came before BeginTransaction, and a
                        ' SqlTransaction's Connection is Nothing once it has been committed or
                        ' rolled back. The guard keeps Rollback from throwing in those cases.
                        If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                        MsgBox(oEx.Message, MsgBoxStyle.Exclamation, "提示")
                        Exit Sub
                    Catch ex As Exception
                        If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                        Exit Sub
                    Finally
                        ' Finally also runs after the Exit Sub in the catch blocks, so the
                        ' adapters are always detached from the finished transaction before they
                        ' are used again.
                        HireTableAdapter.Transaction = Nothing
                        HireNRTableAdapter.Transaction = Nothing
                        YsTableAdapter1.Transaction = Nothing
                        JSDTableAdapter.Transaction = Nothing
                        HireNRTableAdapter.Connection.Close()
                        HireTableAdapter.Connection = hireConnection
                    End Try
                    ' Reached only after a commit, because both catch blocks exit the handler.
                    Dim strMessage As String = "信息删除成功！"
                    ' Show the MsgBox.
                    MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")
                    ' Refills through the restored Hire connection so the deleted contract
                    ' disappears from the list.
                    HireTableAdapter.Fill(DrabeDexDataSet2.Hire)
                    HireTableAdapter.Connection.Close()
                Else
                    ' User chose No.
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Undo audit: the reverse of ToolStripButton6, allowed only when the status is 审核 and a
    ''' warehouse is chosen.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If TextBox10.Text = "" Then
            Dim strMessage As String = "内容为空！撤销无法进行。"
            ' Show the MsgBox.
            MsgBox(strMessage, MsgBoxStyle.Exclamation, "提示 ")

        Else
            If StatusTextBox.Text <> "审核" Then
                MsgBox("该单未审核，无法撤销。", MsgBoxStyle.Exclamation, "提示 ")
            Else
                If ComboBox2.Text = "" Then
                    MsgBox("仓库不能为空。", MsgBoxStyle.Exclamation, "提示 ")
                Else
                    Dim response As Object
                    response = MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
                    If response = MsgBoxResult.Yes Then   ' User chose Yes.
                        ' Header kind "租赁撤销入库"; unlike the audit header, this one carries the
                        ' description text.
                        KCZTableAdapter.InsertQuery(BHTextBox.Text, Me.DateOnDateTimePicker.Value, "租赁撤销入库", Me.ComboBox2.Text, "", Me.JBRComboBox.Text, "", Me.DescriTextBox.Text)
                        '-------------
                        Dim goodsCode As String
                        Dim goodsName As String
                        Dim quantity As String
                        Dim price As String
                        Dim spec As String
                        Dim unit As String
                        Dim remark As String
                        Dim rowIndex As Integer = 0
                        Do While rowIndex < RKDNRDataGridView.RowCount
                            goodsCode = RKDNRDataGridView.Rows(rowIndex).Cells(1).Value
                            goodsName = RKDNRDataGridView.Rows(rowIndex).Cells(3).Value
                            ' Positive quantity, so the lines are written as returning to stock; a
                            ' line audited as -5 comes back as 5.
                            quantity = CSng(RKDNRDataGridView.Rows(rowIndex).Cells(6).Value)
                            price = RKDNRDataGridView.Rows(rowIndex).Cells(7).Value
                            spec = RKDNRDataGridView.Rows(rowIndex).Cells(4).Value
                            unit = RKDNRDataGridView.Rows(rowIndex).Cells(5).Value
                            remark = ""
                            DQKCTableAdapter.InsertQuery(BHTextBox.Text, goodsCode, price, quantity, CDbl(price) * CDbl(quantity), Today, Me.ComboBox2.Text)
                            KCZNRTableAdapter.InsertQuery(BHTextBox.Text, goodsCode, goodsName, quantity, price, spec, unit, remark)
                            rowIndex = rowIndex + 1
                        Loop
                        '------------
                        HireTableAdapter.SHENHE("未审核", TextBox10.Text)
                        HireTableAdapter.Fill(DrabeDexDataSet2.Hire)
                        HireTableAdapter.Connection.Close()
                    Else
                        ' User chose No.
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Search: ToolStripComboBox1 picks the field and ToolStripTextBox1 the value. Only "显示全部"
    ''' ignores the text box.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "显示全部" Then
            HireTableAdapter.Fill(DrabeDexDataSet2.Hire)
            HireTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "合同单编号" Then
            ' With an empty search value nothing is refilled, so the list keeps its current rows.
            If ToolStripTextBox1.Text <> "" Then
                HireTableAdapter.FillByBH(DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                HireTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "客户编号" Then
            If ToolStripTextBox1.Text <> "" Then
                HireTableAdapter.FillByKHBH(DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                HireTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "客户名称" Then
            If ToolStripTextBox1.Text <> "" Then
                HireTableAdapter.FillByMC(DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                HireTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "状态" Then
            If ToolStripTextBox1.Text <> "" Then
                HireTableAdapter.FillByZT(DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                HireTableAdapter.Connection.Close()
            End If

        End If
        If ToolStripComboBox1.Text = "联系人" Then
            If ToolStripTextBox1.Text <> "" Then
                HireTableAdapter.FillByLXR(DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                HireTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "联系电话" Then
            If ToolStripTextBox1.Text <> "" Then
                HireTableAdapter.FillByPHONE(DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                HireTableAdapter.Connection.Close()
            End If
        End If
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        ' Opens the frmHireGHNR default instance modally, so this form waits until that dialog is
        ' closed.
        frmHireGHNR.ShowDialog()
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        ' Removes the selected contract line; audited contracts are refused, with a message
        ' pointing the user to the return action instead.
        If StatusTextBox.Text = "审核" Then
            MsgBox("该合同已经审核，不能直接删除，请点击归还！", MsgBoxStyle.Exclamation, "提示 ")
        Else
            If RKDNRDataGridView.Rows.Count = 0 Then
                MsgBox("内容不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Else
                ' Column 0 of the current row is converted to Decimal and used as the line key.
                HireNRTableAdapter.DeleteQuery(CType(RKDNRDataGridView.CurrentRow.Cells(0).Value, Decimal))
                ' Refills only the lines of the current contract number; the grid then formats
                ' again and CellFormatting recomputes TextBox8.
                HireNRTableAdapter.FillBYBH(DrabeDexDataSet2.HireNR, Me.BHTextBox.Text)
                HireNRTableAdapter.Connection.Close()
            End If

        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

    End Sub
End Class
