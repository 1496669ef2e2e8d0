''' <summary>
''' A Windows form for income vouchers: it fills typed datasets through table adapters, and lets the
''' user create, edit, delete, approve, unapprove, search and print vouchers. Load and every
''' unguarded Activated event refill the SKJL, ZHMX and SRD tables and the pick lists from
''' eCommDBCall, filter ZHXX by the account text, then disable toolbar buttons for permission ids 85
''' to 90 that TestPower refuses. Creating and editing take two steps: a toolbar button shows a
''' save/cancel pair (Button1/Button2 for new, Button3/Button4 for edit), and while either pair is
''' visible Activated skips its reload. Approval and unapproval run four writes on the SRD adapter's
''' connection inside one SqlTransaction. Outside those transactions, each fill is followed by
''' closing that adapter's connection.
''' </summary>
Public Class frmSRD
    ''' <summary>
    ''' True only while a Yes/No confirmation is on screen. Dismissing the modal box reactivates the
    ''' form before MsgBox returns, so Activated checks this flag to avoid refilling the tables
    ''' while the handler still reads the current voucher's fields.
    ''' </summary>
    Private bConfirmOpen As Boolean = False
    ''' <summary>
    ''' Disable the menu if no permission
    ''' </summary>
    ''' <param name="i"></param>
    ''' <remarks></remarks>
    Private Sub DisableMenu(ByVal i As Integer)
        ' Maps permission ids to toolbar buttons. Id 88 disables both ToolStripButton6 and
        ' ToolStripButton7, and an id with no case, such as 87, changes nothing. Nothing in this
        ' form sets a button back to enabled.
        Select Case i
            Case 85
                Me.ToolStripButton1.Enabled = False
            Case 86
                Me.ToolStripButton2.Enabled = False
            Case 88
                Me.ToolStripButton6.Enabled = False
                Me.ToolStripButton7.Enabled = False
            Case 89
                Me.ToolStripButton3.Enabled = False
            Case 90
                Me.ToolStripButton8.Enabled = False
        End Select
    End Sub
    Private Sub frmSRD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The three full tables are filled first, then the pick lists, and only then is ZHXX
        ' filtered by whatever ZHComboBox holds at that point.
        Me.SKJLTableAdapter.Fill(Me.DrabeDexDataSet6.SKJL)
        Me.SKJLTableAdapter.Connection.Close()

        Me.ZHMXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHMX)
        Me.ZHMXTableAdapter.Connection.Close()

        Me.SRDTableAdapter.Fill(Me.DrabeDexDataSet5.SRD)
        Me.SRDTableAdapter.Connection.Close()
        ' Cus is not called here; KHComboBox gets its items only when ToolStripButton1 starts a
        ' new voucher.
        Em()
        GYS()
        ZH()
        BM()
        FKFS()
        ' Approval refuses to run when ZHXXBindingSource is empty, so this filter decides whether
        ' the shown account counts as existing.
        Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, ZHComboBox.Text)
        Me.ZHXXTableAdapter.Connection.Close()
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        Dim i As Integer
        ' Six ids, 85 through 90 inclusive, are tested one at a time.
        For i = 85 To 90
            If Not TestPower(i) Then
                DisableMenu(i)
            End If
        Next
    End Sub

    ''' <summary>
    ''' 清空
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub QK()

        ' Clears the entry fields before a new voucher. SRDIDTextBox and YETextBox are not touched
        ' here.
        BHTextBox.Text = ""

        ' Setting the account text to empty fires ZHComboBox_TextChanged, which refilters ZHXX on
        ' the empty text.
        ZHComboBox.Text = ""
        FKFSComboBox.Text = ""
        GYSComboBox.Text = ""
        KHComboBox.Text = ""
        ' The integer 0 converts implicitly to the text "0". That text is numeric, so
        ' PriceComboBox_TextChanged fills TextBox6 rather than clearing it.
        PriceComboBox.Text = 0
        StatusTextBox.Text = ""
        JBRComboBox.Text = ""
        BMComboBox.Text = ""
        LXComboBox.Text = ""
        DescriTextBox.Text = ""

    End Sub
    ''' <summary>
    ''' Every pick-list loader follows the same pattern: clear the items, then add one name per
    ''' object in the returned Collection. The typed For Each variable converts each item, so an
    ''' item of another type would throw InvalidCastException.
    ''' </summary>
    Sub Cus()
        Me.KHComboBox.Items.Clear()
        Dim db As New eCommDBCall
        Dim cols As Collection = db.ShowCus
        Dim a As Cus
        For Each a In cols
            Me.KHComboBox.Items.Add(a.CustomerName)
        Next
    End Sub

    Sub Em()
        Me.JBRComboBox.Items.Clear()
        Dim db As New eCommDBCall
        Dim cols As Collection = db.ShowEmployee
        Dim a As Employee

        For Each a In cols
            Me.JBRComboBox.Items.Add(a.EmployeeName)
        Next
    End Sub
    ''' <summary>
    ''' Fills GYSComboBox from the MC property of each object that ShowGYS returns.
    ''' </summary>
    Sub GYS()
        Me.GYSComboBox.Items.Clear()
        Dim db As New eCommDBCall
        Dim cols As Collection = db.ShowGYS
        Dim MC As GYS
        For Each MC In cols
            Me.GYSComboBox.Items.Add(MC.MC)
        Next
    End Sub
    Sub BM()
        Me.BMComboBox.Items.Clear()
        Dim db As New eCommDBCall
        Dim cols As Collection = db.ShowBM
        Dim MC As BM
        For Each MC In cols
            Me.BMComboBox.Items.Add(MC.MC)
        Next
    End Sub
    ''' <summary>
    ''' ZHComboBox items come from ShowZHXX. Clearing the items can change the combo's text and so
    ''' trigger the ZHXX refilter.
    ''' </summary>
    Sub ZH()
        Me.ZHComboBox.Items.Clear()
        Dim db As New eCommDBCall
        Dim cols As Collection = db.ShowZHXX
        Dim MC As ZHXX
        For Each MC In cols
            Me.ZHComboBox.Items.Add(MC.MC)
        Next
    End Sub
    Sub FKFS()
        Me.FKFSComboBox.Items.Clear()
        Dim db As New eCommDBCall
        Dim cols As Collection = db.ShowZFFS
        Dim MC As ZFFS
        For Each MC In cols
            Me.FKFSComboBox.Items.Add(MC.MC)
        Next
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' New voucher: clear the fields, reload all six pick lists, including customers, then show
        ' the save/cancel pair and hide the edit pair. With Button1 visible, Activated stops
        ' reloading until save or cancel hides it.
        QK()
        Cus()
        Em()
        GYS()
        ZH()
        BM()
        FKFS()
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False
        ' Date parts are zero padded. For example, month 1, day 5 at 10:03:07 adds
        ' "0105100307" after the year.
        BHTextBox.Text = "SRD" & Date.Now.ToString("yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)

        ' Today carries a zero time part, so the stored date is midnight of the current day.
        DateOnDateTimePicker.Value = Today

    End Sub

    ''' <summary>
    ''' Checks run in order: number, account, empty price, numeric price. The first failure shows
    ''' its message and stops before any database call.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If BHTextBox.Text = "" Then
            MsgBox("费用单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        If ZHComboBox.Text = "" Then
            MsgBox("账户不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If PriceComboBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        If IsNumeric(PriceComboBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            ' The arguments are positional and must follow the query's parameter order. The price
            ' goes in as text and is converted implicitly.
            Me.SRDTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, KHComboBox.Text, GYSComboBox.Text, LXComboBox.Text, FKFSComboBox.Text, PriceComboBox.Text, ZHComboBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text)
            ' Refilling all of SRD lets the grid show the new row.
            Me.SRDTableAdapter.Fill(Me.DrabeDexDataSet5.SRD)
            Me.SRDTableAdapter.Connection.Close()

            MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
            ' The pair is hidden only after a successful insert, so after a failure it stays
            ' visible for another try.
            Me.Button1.Visible = False
            Me.Button2.Visible = False
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Cancel for a new voucher: SRD is reloaded from the database, and hiding the pair lets
    ''' Activated refresh again.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.SRDTableAdapter.Fill(Me.DrabeDexDataSet5.SRD)
        Me.SRDTableAdapter.Connection.Close()
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Cancel for an edit, with the same reload for Button3/Button4.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.SRDTableAdapter.Fill(Me.DrabeDexDataSet5.SRD)
        Me.SRDTableAdapter.Connection.Close()
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Runs the same four checks as Button1_Click, in the same order.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If BHTextBox.Text = "" Then
            MsgBox("费用单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        If ZHComboBox.Text = "" Then
            MsgBox("账户不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If PriceComboBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        If IsNumeric(PriceComboBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            ' SRDIDTextBox.Text is the last argument and selects the row to update; the other
            ' values overwrite its columns.
            Me.SRDTableAdapter.UpdateQuery(BHTextBox.Text, DateOnDateTimePicker.Value, KHComboBox.Text, GYSComboBox.Text, LXComboBox.Text, FKFSComboBox.Text, PriceComboBox.Text, ZHComboBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, SRDIDTextBox.Text)
            Me.SRDTableAdapter.Fill(Me.DrabeDexDataSet5.SRD)
            Me.SRDTableAdapter.Connection.Close()

            MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")

            Me.Button3.Visible = False
            Me.Button4.Visible = False
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Trim makes an approved status padded with spaces still count as 审核.
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Only one pair is visible at a time; showing the edit pair hides the new-voucher pair.
        Me.Button3.Visible = True
        Me.Button4.Visible = True
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click

        ' A delete needs a current voucher id and is refused for an approved voucher.
        If SRDIDTextBox.Text = "" Then
            Dim strError As String = "内容为空！删除无法进行。"
            MsgBox(strError, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需删除请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Dim mg
        bConfirmOpen = True
        ' The style sums to 4 + 16 + 256 = 276: Yes/No buttons, critical icon, and No as the
        ' default. Pressing Enter therefore cancels.
        mg = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + vbDefaultButton2, "提示")
        bConfirmOpen = False
        If mg = MsgBoxResult.Yes Then
            ' Deletes by id, then refills all of SRD so the removed row leaves the grid.
            Me.SRDTableAdapter.DeleteQuery(SRDIDTextBox.Text)
            Me.SRDTableAdapter.Fill(Me.DrabeDexDataSet5.SRD)
            Me.SRDTableAdapter.Connection.Close()
        Else
        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If SRDIDTextBox.Text = "" Then
            Dim strError As String = "内容为空！审核无法进行。"
            MsgBox(strError, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        Dim mg
        bConfirmOpen = True
        mg = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + vbDefaultButton2, "提示")
        bConfirmOpen = False
        ' Approval sets the status, credits the account, adds a ledger row and adds a payment row.
        ' These four writes share the voucher's connection and one transaction, so they are kept
        ' together or not at all.
        If mg = MsgBoxResult.Yes Then

            ' The account check happens after the user has confirmed, and uses the ZHXX filter
            ' last applied from ZHComboBox.
            If Me.ZHXXBindingSource.Count = 0 Then
                MsgBox("账户不存在！审核无法进行。", MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            Dim tr As SqlClient.SqlTransaction = Nothing
            Try
                ' A SqlTransaction belongs to one connection, so the other three adapters are
                ' pointed at the SRD adapter's connection object. These assignments persist, and
                ' later fills of those adapters also use that connection.
                Me.ZHXXTableAdapter.Connection = Me.SRDTableAdapter.Connection
                Me.ZHMXTableAdapter.Connection = Me.SRDTableAdapter.Connection
                Me.SKJLTableAdapter.Connection = Me.SRDTableAdapter.Connection
                ' BeginTransaction needs an open connection. If Open throws, tr is still Nothing
                ' and the rollback is skipped.
                Me.SRDTableAdapter.Connection.Open()
                tr = Me.SRDTableAdapter.Connection.BeginTransaction()
                ' SqlClient throws InvalidOperationException when a command runs on a connection
                ' with a pending local transaction but is not enlisted, so each adapter gets tr.
                Me.SRDTableAdapter.Transaction = tr
                Me.ZHXXTableAdapter.Transaction = tr
                Me.ZHMXTableAdapter.Transaction = tr
                Me.SKJLTableAdapter.Transaction = tr
                'SRD状态更改为审核
                Me.SRDTableAdapter.SH("审核", SRDIDTextBox.Text)
                'ZHXX增加入账

                Me.ZHXXTableAdapter.ZJRZ(PriceComboBox.Text, ZHComboBox.Text)
                ' ZHXX is refilled inside the transaction, after the credit and before the ledger
                ' row is written with YETextBox.Text. On an already open connection, Fill leaves
                ' the connection open.
                Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, ZHComboBox.Text)
                'ZHMX增加入账明细
                Me.ZHMXTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, ZHComboBox.Text, 0, PriceComboBox.Text, YETextBox.Text, LXComboBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, SRDIDTextBox.Text)
                '收支记录查询增加记录
                Me.SKJLTableAdapter.InsertQuery(JBRComboBox.Text, DateOnDateTimePicker.Value, PriceComboBox.Text, 0, FKFSComboBox.Text, "000", GYSComboBox.Text, BHTextBox.Text, 0, TextBox6.Text)
                ' Commit runs only after all four writes succeed; an exception at any earlier step
                ' sends control to the rollback.
                tr.Commit()
            Catch ex As System.Exception
                ' After a commit or a failed commit, tr.Connection can be Nothing, and Rollback
                ' would then throw; the guard skips it.
                If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                ' Exit Sub skips the refresh below, but the Finally block still runs.
                Exit Sub
            Finally
                ' Clearing the Transaction properties stops later adapter calls from using a
                ' finished transaction. The shared connection is closed on success, on failure and
                ' on early exit.
                Me.SRDTableAdapter.Transaction = Nothing
                Me.ZHXXTableAdapter.Transaction = Nothing
                Me.ZHMXTableAdapter.Transaction = Nothing
                Me.SKJLTableAdapter.Transaction = Nothing
                Me.SRDTableAdapter.Connection.Close()
            End Try
            ' The filtered FillBy leaves SRD holding only this voucher's row, so the grid shows
            ' just the approved voucher.
            Me.SRDTableAdapter.FillBy(Me.DrabeDexDataSet5.SRD, SRDIDTextBox.Text)
            Me.SRDTableAdapter.Connection.Close()
        Else
        End If
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If SRDIDTextBox.Text = "" Then
            Dim strError As String = "内容为空！撤销审核无法进行。"
            MsgBox(strError, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Only an approved voucher has been posted, so any other status, including the empty one
        ' that 新建 leaves, is refused.
        If Trim(StatusTextBox.Text) <> "审核" Then
            MsgBox("该单未审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        Dim mg
        bConfirmOpen = True
        mg = MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + vbDefaultButton2, "提示")
        bConfirmOpen = False
        If mg = MsgBoxResult.Yes Then

            ' The four writes share the voucher's connection and one transaction, as approval's do.
            Dim tr As SqlClient.SqlTransaction = Nothing
            Try
                Me.ZHXXTableAdapter.Connection = Me.SRDTableAdapter.Connection
                Me.ZHMXTableAdapter.Connection = Me.SRDTableAdapter.Connection
                Me.SKJLTableAdapter.Connection = Me.SRDTableAdapter.Connection
                Me.SRDTableAdapter.Connection.Open()
                tr = Me.SRDTableAdapter.Connection.BeginTransaction()
                Me.SRDTableAdapter.Transaction = tr
                Me.ZHXXTableAdapter.Transaction = tr
                Me.ZHMXTableAdapter.Transaction = tr
                ' The writes run in the same order as in approval: status first, then the account.
                Me.SKJLTableAdapter.Transaction = tr
                'SRD状态更改为未审核
                Me.SRDTableAdapter.SH("未审核", SRDIDTextBox.Text)
                ' Reverses approval in order: set the status, then subtract the price from the
                ' account, then delete the ledger and payment rows that share this BH. The unary minus
                ' turns the price text into a negative number.
                'ZHXX回冲
                Me.ZHXXTableAdapter.ZJRZ(-PriceComboBox.Text, ZHComboBox.Text)
                'ZHMX删除入账明细
                Me.ZHMXTableAdapter.DeleteQueryBH(BHTextBox.Text)
                '收支记录查询删除
                Me.SKJLTableAdapter.DeleteQuery(BHTextBox.Text)
                ' For example, approving with price text "150" passes 150 to ZJRZ, and unapproving
                ' passes -150. The account nets to zero only if the price text is the same at both
                ' steps.
                tr.Commit()
            Catch ex As System.Exception
                ' Same guard as in approval: skip Rollback when the transaction no longer has a
                ' connection.
                If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            Finally
                Me.SRDTableAdapter.Transaction = Nothing
                Me.ZHXXTableAdapter.Transaction = Nothing
                Me.ZHMXTableAdapter.Transaction = Nothing
                Me.SKJLTableAdapter.Transaction = Nothing
                Me.SRDTableAdapter.Connection.Close()
            End Try
            ' As after approval, the grid is left showing only this voucher.
            Me.SRDTableAdapter.FillBy(Me.DrabeDexDataSet5.SRD, SRDIDTextBox.Text)
            Me.SRDTableAdapter.Connection.Close()
        Else
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "收入单明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.以下页数_宽 + VBprinter.DGVprint.mytype.向右逐页
        ' Prints SRDDataGridView as it is currently filled, so a search run first narrows what is
        ' printed.
        DgVprint1.Print(Me.SRDDataGridView, False)
    End Sub

    Private Sub ZHComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZHComboBox.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Runs on every keystroke and on every programmatic text change, one ZHXX query each time, so
    ''' the filter always matches the account text that approval checks.
    ''' </summary>
    Private Sub ZHComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZHComboBox.TextChanged
        Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, ZHComboBox.Text)
        Me.ZHXXTableAdapter.Connection.Close()
    End Sub

    Private Sub SRDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SRDDataGridView.CellContentClick

    End Sub

    Private Sub SRDDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles SRDDataGridView.CellFormatting
        ' Even row indexes 0, 2, 4 get AntiqueWhite and odd ones get PowderBlue; the handler runs
        ' for each cell as it is painted.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click


        ' Each field is tested with its own If against the exact text. A field name matching no
        ' branch leaves the grid unchanged, and only 显示全部 ignores the search text.
        If ToolStripComboBox1.Text = "显示全部" Then

            Me.SRDTableAdapter.Fill(Me.DrabeDexDataSet5.SRD)
            Me.SRDTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "收入单号" Then
            ' An empty search text does nothing for the text-based fields.
            If Not ToolStripTextBox1.Text = "" Then
                Me.SRDTableAdapter.FillBy(Me.DrabeDexDataSet5.SRD, ToolStripTextBox1.Text)
                Me.SRDTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "收入类型" Then
            If Not ToolStripTextBox1.Text = "" Then
                Me.SRDTableAdapter.FillByLX(Me.DrabeDexDataSet5.SRD, ToolStripTextBox1.Text)
                Me.SRDTableAdapter.Connection.Close()
            End If

        End If

        If ToolStripComboBox1.Text = "付款方式" Then
            If Not ToolStripTextBox1.Text = "" Then
                Me.SRDTableAdapter.FillByFKFS(Me.DrabeDexDataSet5.SRD, ToolStripTextBox1.Text)
                Me.SRDTableAdapter.Connection.Close()
            End If

        End If

        If ToolStripComboBox1.Text = "账户" Then
            If Not ToolStripTextBox1.Text = "" Then
                Me.SRDTableAdapter.FillByZH(Me.DrabeDexDataSet5.SRD, ToolStripTextBox1.Text)
                Me.SRDTableAdapter.Connection.Close()
            End If

        End If

        If ToolStripComboBox1.Text = "状态" Then
            If Not ToolStripTextBox1.Text = "" Then
                Me.SRDTableAdapter.FillBySTATUS(Me.DrabeDexDataSet5.SRD, ToolStripTextBox1.Text)
                Me.SRDTableAdapter.Connection.Close()
            End If

        End If

        If ToolStripComboBox1.Text = "经办人" Then
            If Not ToolStripTextBox1.Text = "" Then
                Me.SRDTableAdapter.FillByJBR(Me.DrabeDexDataSet5.SRD, ToolStripTextBox1.Text)
                Me.SRDTableAdapter.Connection.Close()
            End If

        End If

        If ToolStripComboBox1.Text = "部门" Then
            If Not ToolStripTextBox1.Text = "" Then
                Me.SRDTableAdapter.FillByBM(Me.DrabeDexDataSet5.SRD, ToolStripTextBox1.Text)
                Me.SRDTableAdapter.Connection.Close()
            End If

        End If

        If ToolStripComboBox1.Text = "时间" Then
            Dim myDateTime As DateTime
            ' TryParse runs before the empty check, so empty text fails here with the format
            ' message and the empty check below never sees it. TryParse and CDate both use the
            ' current culture, so they read the text the same way.
            If Not DateTime.TryParse(ToolStripTextBox1.Text, myDateTime) Then
                MessageBox.Show("时间格式错误 ")
                ToolStripTextBox1.Focus()
                Exit Sub
            End If
            If Not ToolStripTextBox1.Text = "" Then
                ' The operator in ToolStripComboBox2 picks one of five queries. Any other value,
                ' such as "<>", leaves the grid as it was.
                If ToolStripComboBox2.Text = "=" Then
                    Me.SRDTableAdapter.FillBySJ(Me.DrabeDexDataSet5.SRD, CDate(ToolStripTextBox1.Text))
                    Me.SRDTableAdapter.Connection.Close()
                End If

                If ToolStripComboBox2.Text = ">" Then
                    Me.SRDTableAdapter.FillBySJD(Me.DrabeDexDataSet5.SRD, CDate(ToolStripTextBox1.Text))
                    Me.SRDTableAdapter.Connection.Close()
                End If

                If ToolStripComboBox2.Text = "<" Then
                    Me.SRDTableAdapter.FillBySJX(Me.DrabeDexDataSet5.SRD, CDate(ToolStripTextBox1.Text))
                    Me.SRDTableAdapter.Connection.Close()
                End If

                If ToolStripComboBox2.Text = "<=" Then
                    Me.SRDTableAdapter.FillBySJXD(Me.DrabeDexDataSet5.SRD, CDate(ToolStripTextBox1.Text))
                    Me.SRDTableAdapter.Connection.Close()
                End If

                If ToolStripComboBox2.Text = ">=" Then
                    Me.SRDTableAdapter.FillBySJDD(Me.DrabeDexDataSet5.SRD, CDate(ToolStripTextBox1.Text))
                    Me.SRDTableAdapter.Connection.Close()
                End If

            End If
        End If

    End Sub

    Private Sub PriceComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriceComboBox.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Text that is not numeric, such as empty or partly typed text, clears TextBox6. Otherwise
    ''' TextBox6 is filled. On approval, TextBox6 is saved with the payment
    ''' record.
    ''' </summary>
    Private Sub PriceComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriceComboBox.TextChanged
        If Not IsNumeric(PriceComboBox.Text) Then

            Me.TextBox6.Text = ""

        Else
            Me.TextBox6.Text = Currency.Converter.ConvertToCapsString(PriceComboBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' Runs each time the form becomes active. Unless a voucher is being entered or edited, or a
    ''' confirmation is open, it reloads all tables, the pick lists and the
    ''' permission state, so changes made in other forms show up here.
    ''' </summary>
    Private Sub frmSRD_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' Either visible Save button means unsaved input that a reload could overwrite.
        If bConfirmOpen OrElse Me.Button1.Visible OrElse Me.Button3.Visible Then
            Exit Sub
        End If
        Me.SKJLTableAdapter.Fill(Me.DrabeDexDataSet6.SKJL)
        Me.SKJLTableAdapter.Connection.Close()

        Me.ZHMXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHMX)
        Me.ZHMXTableAdapter.Connection.Close()

        Me.SRDTableAdapter.Fill(Me.DrabeDexDataSet5.SRD)
        Me.SRDTableAdapter.Connection.Close()
        ' As in Load, Cus is not called, so KHComboBox keeps whatever items it last received.
        Em()
        GYS()
        ZH()
        BM()
        FKFS()
        Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, ZHComboBox.Text)
        Me.ZHXXTableAdapter.Connection.Close()
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        Dim i As Integer
        ' DisableMenu only disables, so a permission granted after a button was disabled does not
        ' bring that button back on a later activation.
        For i = 85 To 90
            If Not TestPower(i) Then
                DisableMenu(i)
            End If
        Next


    End Sub
End Class
