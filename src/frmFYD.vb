''' <summary>
''' A Windows form for entering, editing, approving, un-approving, deleting, searching and printing
''' rows of the FYD table in DrabeDexDataSet5. Approving a row also adjusts the matching ZHXX
''' account row and writes a ZHMX detail row. Load fills all three tables, fills the lookup combo
''' boxes and disables toolbar buttons by permission number. ToolStripButton1 and ToolStripButton2
''' show the save/cancel pair for insert (Button1/Button2) or for update (Button4/Button3); every
''' save, cancel or delete then reloads FYD. The approval state comes from the trimmed StatusTextBox
''' text, and each status guard compares it with a literal status string.
''' </summary>
Public Class frmFYD
    ''' <summary>
    ''' Turns one permission number from Load's 79–84 loop into disabled toolbar buttons. 81 matches
    ''' no case and changes nothing. 82 disables both ToolStripButton6 (approve) and
    ''' ToolStripButton7 (un-approve).
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            '新增、审核设置
            Case 79
                ToolStripButton1.Enabled = False
            Case 80
                ToolStripButton2.Enabled = False
            Case 82

                ToolStripButton6.Enabled = False
                ToolStripButton7.Enabled = False
            Case 83
                ToolStripButton3.Enabled = False
            Case 84
                ToolStripButton8.Enabled = False
        End Select

    End Sub
    '===========================================================================
    '窗口加载，数据源重定向，变量设置，查询
    '===========================================================================

    Private Sub frmFYD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each table is filled and its adapter connection closed at once, the pattern kept after
        ' most fills in this form.
        Me.ZHMXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHMX)
        Me.ZHMXTableAdapter.Connection.Close()
        Me.ZHXXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHXX)
        Me.ZHXXTableAdapter.Connection.Close()
        Me.FYDTableAdapter.Fill(Me.DrabeDexDataSet5.FYD)
        Me.FYDTableAdapter.Connection.Close()

        ' The lookup lists are loaded before ZHXX is filtered by the account combo text on the
        ' next lines.
        Call Me.Em()
        Call Me.BM()
        Call Me.ZH()
        Call Me.FKFS()
        Call Me.GYS()
        ' Narrows ZHXX to the account named in ZHComboBox. The approval handler checks the row
        ' count of ZHXXBindingSource to decide whether that account exists.
        Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, Me.ZHComboBox.Text)
        Me.ZHXXTableAdapter.Connection.Close()

        Call GetPo(frmMain.ToolStripStatusLabel5.Text)

        Dim i As Integer
        ' Permissions 79 through 84 inclusive are tested. Each number for which TestPower returns
        ' False goes to DisableMenu.
        For i = 79 To 84
            If TestPower(i) = False Then
                Call DisableMenu(i)
            End If
        Next
    End Sub
    '============================================================================
    '清空
    '============================================================================
    Private Sub QK()

        ' Clears the entry fields before a new record. FYDIDTextBox, YETextBox and the date picker
        ' are left as they are; ToolStripButton1 sets the date itself.
        Me.BHTextBox.Text = ""
        ' If the text actually changes, ZHComboBox_TextChanged runs and refilters ZHXX by the
        ' empty name.
        Me.ZHComboBox.Text = ""
        Me.LXComboBox.Text = ""
        Me.FKFSComboBox.Text = ""
        Me.GYSComboBox.Text = ""
        Me.KHComboBox.Text = ""
        Me.PriceTextBox.Text = ""
        Me.StatusTextBox.Text = ""
        Me.JBRComboBox.Text = ""
        Me.BMComboBox.Text = ""

        Me.DescriTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' Rebuilds JBRComboBox from eCommDBCall.ShowEmployee, adding each EmployeeName in collection
    ''' order. Duplicate names are added as they are, and an empty collection leaves the list empty.
    ''' </summary>
    Sub Em()
        Me.JBRComboBox.Items.Clear()
        Dim tmpDbCall As New eCommDBCall

        Dim pColEmp As Collection
        Dim anEmployee As Employee

        pColEmp = tmpDbCall.ShowEmployee
        For Each anEmployee In pColEmp
            Me.JBRComboBox.Items.Add(anEmployee.EmployeeName)
        Next
    End Sub

    ''' <summary>
    ''' Same pattern as Em: clears GYSComboBox, then adds the MC of each item that ShowGYS returns.
    ''' </summary>
    Sub GYS()
        Me.GYSComboBox.Items.Clear()
        Dim tmpDbCall As New eCommDBCall

        Dim pColGYS As Collection
        Dim anGYS As GYS

        pColGYS = tmpDbCall.ShowGYS

        For Each anGYS In pColGYS
            Me.GYSComboBox.Items.Add(anGYS.MC)
        Next
    End Sub

    ''' <summary>
    ''' Same pattern as Em for BMComboBox, filled from the MC of each item that ShowBM returns.
    ''' </summary>
    Sub BM()
        Me.BMComboBox.Items.Clear()
        Dim tmpDbCall As New eCommDBCall

        Dim pColBM As Collection
        Dim anBM As BM

        pColBM = tmpDbCall.ShowBM

        For Each anBM In pColBM
            Me.BMComboBox.Items.Add(anBM.MC)
        Next
    End Sub

    ''' <summary>
    ''' Fills ZHComboBox with the MC of each ZHXX item from ShowZHXX. The variable names come from
    ''' GYS, but the data is account information.
    ''' </summary>
    Sub ZH()
        Me.ZHComboBox.Items.Clear()
        Dim tmpDbCall As New eCommDBCall

        Dim pColGYS As Collection
        Dim anGYS As ZHXX

        pColGYS = tmpDbCall.ShowZHXX

        For Each anGYS In pColGYS
            Me.ZHComboBox.Items.Add(anGYS.MC)
        Next
    End Sub


    ''' <summary>
    ''' Fills FKFSComboBox with the MC of each ZFFS item from ShowZFFS.
    ''' </summary>
    Sub FKFS()
        Me.FKFSComboBox.Items.Clear()
        Dim tmpDbCall As New eCommDBCall

        Dim pColGYS As Collection
        Dim anGYS As ZFFS

        pColGYS = tmpDbCall.ShowZFFS

        For Each anGYS In pColGYS
            Me.FKFSComboBox.Items.Add(anGYS.MC)
        Next
    End Sub
    '===========================================================================
    '新增
    '===========================================================================

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Starts insert mode. Fields are cleared first; then only the insert save/cancel pair is
        ' shown, so the update pair cannot be used for the new record.
        Call QK()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
        ' Date parts are zero-padded. For example, 2011-1-5 03:04:09 gives FYD20110105030409, so
        ' 1 Nov and 11 Jan yield different digits.
        Me.BHTextBox.Text = "FYD" & DateTime.Now.ToString("yyyyMMddHHmmss")
        ' Today gives the date with no time part, while the number above carries the current time
        ' to the second.
        Me.DateOnDateTimePicker.Value = Today


    End Sub

    ''' <summary>
    ''' Inserts a new record. The checks run in this order: number, account, amount, numeric amount.
    ''' Only the first failing check is reported. The other fields may be empty and are passed as
    ''' empty strings.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.BHTextBox.Text = "" Then
            MsgBox("费用单不能为空", MsgBoxStyle.Exclamation, "提示 ")
        Else
            If Me.ZHComboBox.Text = "" Then
                MsgBox("账户不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Else
                If Me.PriceTextBox.Text = "" Then
                    MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
                Else
                    ' IsNumeric screens the text before it is converted to Decimal. Any conversion
                    ' or database failure after this point is caught below and shown as a message.
                    If Not IsNumeric(Me.PriceTextBox.Text) Then
                        MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                    Else
                        Try

                            ' The arguments follow the order of InsertQuery's parameters: number,
                            ' date, KH, GYS, LX, FKFS, amount, account, JBR, BM, description. The
                            ' grid and bound fields show the new row only after the Fill on the
                            ' next line.
                            Me.FYDTableAdapter.InsertQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.KHComboBox.Text, Me.GYSComboBox.Text, Me.LXComboBox.Text, Me.FKFSComboBox.Text, CType(Me.PriceTextBox.Text, Decimal), Me.ZHComboBox.Text, Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text)
                            Me.FYDTableAdapter.Fill(Me.DrabeDexDataSet5.FYD)
                            Me.FYDTableAdapter.Connection.Close()
                            MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
                            ' The pair is hidden only after success, so after an error message it
                            ' stays visible for another try.
                            Button1.Visible = False
                            Button2.Visible = False

                        Catch ex As System.Data.DBConcurrencyException
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                        Catch ex As System.Exception
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                        End Try
                    End If

                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Saves edits with the same checks as Button1. The row is picked by FYDIDTextBox, converted to
    ''' Decimal and passed as both trailing key arguments. An empty or non-numeric ID fails the
    ''' conversion, and the general Catch below reports it.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.BHTextBox.Text = "" Then
            MsgBox("费用单不能为空", MsgBoxStyle.Exclamation, "提示 ")
        Else
            If Me.ZHComboBox.Text = "" Then
                MsgBox("账户不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Else
                If Me.PriceTextBox.Text = "" Then
                    MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
                Else
                    If Not IsNumeric(Me.PriceTextBox.Text) Then
                        MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                    Else
                        Try

                            Me.FYDTableAdapter.UpdateQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.KHComboBox.Text, Me.GYSComboBox.Text, Me.LXComboBox.Text, Me.FKFSComboBox.Text, CType(Me.PriceTextBox.Text, Decimal), Me.ZHComboBox.Text, Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, CType(Me.FYDIDTextBox.Text, Decimal), CType(Me.FYDIDTextBox.Text, Decimal))
                            Me.FYDTableAdapter.Fill(Me.DrabeDexDataSet5.FYD)
                            Me.FYDTableAdapter.Connection.Close()
                            MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
                            Button3.Visible = False
                            Button4.Visible = False

                        Catch ex As System.Data.DBConcurrencyException
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                        Catch ex As System.Exception
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                        End Try
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancels an insert by reloading FYD from the database, so the bound fields show stored values
    ''' again, then hides the insert pair.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.FYDTableAdapter.Fill(Me.DrabeDexDataSet5.FYD)
        Me.FYDTableAdapter.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Cancels an edit the same way: FYD is reloaded and the update pair hidden.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.FYDTableAdapter.Fill(Me.DrabeDexDataSet5.FYD)
        Me.FYDTableAdapter.Connection.Close()
        Button3.Visible = False
        Button4.Visible = False
    End Sub

    '===========================================================================
    '修改
    '===========================================================================


    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Editing is refused while the trimmed status equals 审核. Any other status, empty included,
        ' opens the update pair. Trim lets padded values such as " 审核 " match.
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")

        Else

            Button3.Visible = True
            Button4.Visible = True
            Button1.Visible = False
            Button2.Visible = False
        End If

    End Sub


    '===========================================================================
    '审核
    '===========================================================================


    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' An empty ID means no record is bound. Approval stops here, before any conversion of the
        ' ID text to Decimal.
        If Me.FYDIDTextBox.Text = "" Then
            Dim strTmp As String = "内容为空！审核无法进行。"
            MsgBox(strTmp, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核。", MsgBoxStyle.Exclamation, "提示 ")

        Else

            Dim response As Object

            ' DefaultButton2 makes No the default, so pressing Enter declines.
            response = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, "提示")
            If response = MsgBoxResult.Yes Then

                ' ZHXX is filtered by the account text on load and on every text change, so zero
                ' rows means no account has that name. This check comes before any write, so
                ' nothing is changed in that case.
                If Me.ZHXXBindingSource.Count = 0 Then
                    MsgBox("账户不存在！审核无法进行。", MsgBoxStyle.Exclamation, "提示 ")
                    Exit Sub
                End If
                ' The status is written first. FillBy then reloads FYD with only this ID, so
                ' StatusTextBox and the other bound fields show the stored record.
                Me.FYDTableAdapter.SH("审核", CType(Me.FYDIDTextBox.Text, Decimal), CType(Me.FYDIDTextBox.Text, Decimal))
                Me.FYDTableAdapter.FillBy(Me.DrabeDexDataSet5.FYD, CType(Me.FYDIDTextBox.Text, Decimal))
                Me.FYDTableAdapter.Connection.Close()

                ' The amount is negated and passed to ZJRZ with the account name. For example,
                ' 150.5 goes through Double and comes back as the Decimal -150.5.
                Me.ZHXXTableAdapter.ZJRZ(CType(-CType(PriceTextBox.Text, Double), Decimal), Me.ZHComboBox.Text)
                ' ZHXX is refilled between the ZJRZ call and the detail insert, which reads
                ' YETextBox on the next line.
                Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, Me.ZHComboBox.Text)
                Me.ZHXXTableAdapter.Connection.Close()

                ' The detail row takes the amount in the fourth argument, a literal 0 in the
                ' fifth, YETextBox in the sixth and the FYD ID last. Its first argument, the FYD
                ' number, is the key that un-approval uses to delete it.
                Me.ZHMXTableAdapter.InsertQuery(Me.BHTextBox.Text, DateOnDateTimePicker.Value, Me.ZHComboBox.Text, CType(Me.PriceTextBox.Text, Decimal), CType(0, Decimal), CType(Me.YETextBox.Text, Decimal), Me.LXComboBox.Text, Me.JBRComboBox.Text, Me.BMComboBox.Text, DescriTextBox.Text, CType(Me.FYDIDTextBox.Text, Decimal))

            Else

            End If
        End If
    End Sub
    '================================================================================
    '撤销审核
    '================================================================================
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Reverses an approval. As with approval, an empty ID stops before any conversion.
        If Me.FYDIDTextBox.Text = "" Then
            Dim strTmp As String = "内容为空！撤销审核无法进行。"
            MsgBox(strTmp, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' Only the exact trimmed text 未审核 blocks reversal. An empty status or any other text
        ' proceeds to the confirmation.
        If Trim(Me.StatusTextBox.Text) = "未审核" Then
            MsgBox("该单未审核。", MsgBoxStyle.Exclamation, "提示 ")

        Else

            Dim response As Object

            response = MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, "提示")
            If response = MsgBoxResult.Yes Then

                ' Resets the status and reloads just this record so the bound status text updates.
                FYDTableAdapter.SH("未审核", CType(Me.FYDIDTextBox.Text, Decimal), CType(Me.FYDIDTextBox.Text, Decimal))
                FYDTableAdapter.FillBy(DrabeDexDataSet5.FYD, CType(Me.FYDIDTextBox.Text, Decimal))
                Me.FYDTableAdapter.Connection.Close()

                ' Passes the positive amount to ZJRZ, the opposite sign of the approval call. For
                ' example, 150.5 here against -150.5 there.
                Me.ZHXXTableAdapter.ZJRZ(CType(PriceTextBox.Text, Decimal), Me.ZHComboBox.Text)
                ' Removes detail rows by the FYD number in BHTextBox, the same value approval
                ' wrote as the first argument of the ZHMX insert.
                Me.ZHMXTableAdapter.DeleteQueryBH(BHTextBox.Text)
            Else

            End If
        End If
    End Sub

    '================================================================================
    '删除
    '================================================================================
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        ' Deletes the bound record. As in the other handlers, an empty ID stops first.
        If Me.FYDIDTextBox.Text = "" Then
            Dim strTmp As String = "内容为空！删除无法进行。"
            MsgBox(strTmp, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' An approved record must be un-approved before deletion, so the ZJRZ and ZHMX reversal
        ' takes place before the row can be deleted.
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需删除请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")

        Else
            Dim response As Object
            response = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, "提示")
            If response = MsgBoxResult.Yes Then

                ' Deletes by ID only. The full refill then shows the table without the row.
                Me.FYDTableAdapter.DeleteQuery(CType(Me.FYDIDTextBox.Text, Decimal))
                Me.FYDTableAdapter.Fill(Me.DrabeDexDataSet5.FYD)
                Me.FYDTableAdapter.Connection.Close()
            Else

            End If
        End If

    End Sub

    '============================================================================
    '打印
    '============================================================================
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Prints FYDDataGridView as it currently stands, so after a search only the rows found are
        ' printed.
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "费用单明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.PrintCSVFile
        DgVprint1.Print(FYDDataGridView, False)
    End Sub
    '============================================================================
    '关闭
    '============================================================================
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
    Private Sub ZHComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZHComboBox.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Runs on typing, on selection and on changes from code such as QK. ZHXX therefore follows the
    ''' account text as it changes, and the approval guard reads that filtered result.
    ''' </summary>
    Private Sub ZHComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZHComboBox.TextChanged
        ZHXXTableAdapter.FillBy(DrabeDexDataSet4.ZHXX, ZHComboBox.Text)
        ZHXXTableAdapter.Connection.Close()
    End Sub

    Private Sub FYDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FYDDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Stripes rows by index parity: rows 0, 2, 4 get AntiqueWhite and rows 1, 3, 5 get PowderBlue.
    ''' The colour follows the displayed row index, so the stripes keep alternating after sorting.
    ''' </summary>
    Private Sub FYDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles FYDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    '=================================================================================
    '查询
    '=================================================================================
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Each search criterion is a separate If on a fixed ToolStripComboBox1 text, and at most
        ' one matches. For the text criteria, an empty search box changes nothing, and the grid
        ' keeps its current rows.
        If Me.ToolStripComboBox1.Text = "显示全部" Then
            Me.FYDTableAdapter.Fill(Me.DrabeDexDataSet5.FYD)
            Me.FYDTableAdapter.Connection.Close()

        End If
        If Me.ToolStripComboBox1.Text = "费用单号" Then

            If Me.ToolStripTextBox1.Text = "" Then


            Else
                ' Each text criterion passes the raw search text to its own FillBy query, and the
                ' result replaces the FYD rows shown.
                Me.FYDTableAdapter.FillByBH(Me.DrabeDexDataSet5.FYD, Me.ToolStripTextBox1.Text)
                Me.FYDTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "费用类型" Then

            If Me.ToolStripTextBox1.Text = "" Then


            Else
                Me.FYDTableAdapter.FillByLX(Me.DrabeDexDataSet5.FYD, Me.ToolStripTextBox1.Text)
                Me.FYDTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "客户" Then

            If Me.ToolStripTextBox1.Text = "" Then


            Else
                Me.FYDTableAdapter.FillByKH(Me.DrabeDexDataSet5.FYD, Me.ToolStripTextBox1.Text)
                Me.FYDTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "供应商" Then

            If Me.ToolStripTextBox1.Text = "" Then


            Else
                Me.FYDTableAdapter.FillByGYS(Me.DrabeDexDataSet5.FYD, Me.ToolStripTextBox1.Text)
                Me.FYDTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "支付方式" Then

            If Me.ToolStripTextBox1.Text = "" Then


            Else
                Me.FYDTableAdapter.FillByFKFS(Me.DrabeDexDataSet5.FYD, Me.ToolStripTextBox1.Text)
                Me.FYDTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "状态" Then

            If Me.ToolStripTextBox1.Text = "" Then


            Else
                Me.FYDTableAdapter.FillBySTATUS(Me.DrabeDexDataSet5.FYD, Me.ToolStripTextBox1.Text)
                Me.FYDTableAdapter.Connection.Close()
            End If
        End If

        If Me.ToolStripComboBox1.Text = "经办人" Then

            If Me.ToolStripTextBox1.Text = "" Then


            Else
                Me.FYDTableAdapter.FillByJBR(Me.DrabeDexDataSet5.FYD, Me.ToolStripTextBox1.Text)
                Me.FYDTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "部门" Then

            If Me.ToolStripTextBox1.Text = "" Then


            Else
                Me.FYDTableAdapter.FillByBM(Me.DrabeDexDataSet5.FYD, Me.ToolStripTextBox1.Text)
                Me.FYDTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "时间" Then

            Dim dtTime As DateTime
            ' The date text must parse before anything else. An empty box fails TryParse, so it
            ' gets the format message and focus returns to the box.
            If DateTime.TryParse(Me.ToolStripTextBox1.Text, dtTime) Then
            Else
                MessageBox.Show("时间格式错误 ")
                Me.ToolStripTextBox1.Focus()

                Exit Sub
            End If


            If Me.ToolStripTextBox1.Text = "" Then


            Else
                ' Operator texts map to queries: = FillBySJ, > FillBySJD, < FillBySJX, <=
                ' FillBySJXD, >= FillBySJDD. Any other operator text leaves the grid unchanged.
                ' CDate parses the same text again under the current culture.
                If Me.ToolStripComboBox2.Text = "=" Then
                    Me.FYDTableAdapter.FillBySJ(Me.DrabeDexDataSet5.FYD, CDate(Me.ToolStripTextBox1.Text))
                    Me.FYDTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = ">" Then
                    Me.FYDTableAdapter.FillBySJD(Me.DrabeDexDataSet5.FYD, CDate(Me.ToolStripTextBox1.Text))
                    Me.FYDTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = "<" Then
                    Me.FYDTableAdapter.FillBySJX(Me.DrabeDexDataSet5.FYD, CDate(Me.ToolStripTextBox1.Text))
                    Me.FYDTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = "<=" Then
                    Me.FYDTableAdapter.FillBySJXD(Me.DrabeDexDataSet5.FYD, CDate(Me.ToolStripTextBox1.Text))
                    Me.FYDTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = ">=" Then
                    Me.FYDTableAdapter.FillBySJDD(Me.DrabeDexDataSet5.FYD, CDate(Me.ToolStripTextBox1.Text))
                    Me.FYDTableAdapter.Connection.Close()
                End If


            End If
        End If
    End Sub

End Class
