''' <summary>
''' Enters, edits, approves and searches direct posting slips, where each slip records a number,
''' date, account, debit (Jie), credit (Dai), handler and department. On load the form fills the
''' account and slip tables, fills the three pick lists and disables toolbar buttons the user has no
''' rights to. New and edit each show a pair of buttons that save through ZJRZTableAdapter's insert
''' or update query. Approval and revocation put ZJRZTableAdapter, ZHMXTableAdapter and
''' ZHXXTableAdapter on one connection and one SQL transaction, changing the slip status, the ledger
''' rows and the account balance together. Each write then refills the slip table so the grid
''' matches the database, and the balance box follows whatever account name the combo holds.
''' </summary>
Public Class frmZJRZ
    ''' <summary>
    ''' Maps permission codes from the load loop to toolbar buttons. Code 118 covers both approve
    ''' and revoke, and 117 has no case, so a denied 117 disables nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 115
                Me.ToolStripButton1.Enabled = False '新建
            Case 116
                Me.ToolStripButton2.Enabled = False '修改
            Case 118
                Me.ToolStripButton6.Enabled = False '审核
                Me.ToolStripButton7.Enabled = False '撤消
            Case 119
                Me.ToolStripButton3.Enabled = False '打印
            Case 120
                Me.ToolStripButton8.Enabled = False '删除
        End Select
    End Sub
    Private Sub frmZJRZ_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each Fill is followed by an explicit Close so the connection is known to be closed. The
        ' approval handlers later call Open on this same connection, and SqlConnection.Open throws
        ' if the connection is already open.
        Me.ZHXXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHXX)
        Me.ZHXXTableAdapter.Connection.Close()
        Me.ZJRZTableAdapter.Fill(Me.DrabeDexDataSet4.ZJRZ)
        Me.ZJRZTableAdapter.Connection.Close()
        Call ZH()     '账户
        Call Em()     '经办人
        Call BM() '部门


        Dim i As Integer
        ' GetPo gets the text of the main form's fifth status label before the TestPower checks
        ' below.
        Call GetPo(frmMain.ToolStripStatusLabel5.Text)

        '加载权限
        For i = 115 To 120
            ' Codes 115 through 120 are each tested once. This form only ever disables buttons and
            ' never re-enables them, so a denial lasts as long as the form is open.
            If TestPower(i) <> True Then
                Call DisableMenu(i)
            End If
        Next i


    End Sub
    ''' <summary>
    ''' Looks up accounts by name and copies the YE of each match into the balance box, so the last
    ''' match wins. When nothing matches, the box keeps its previous value. This runs on every text
    ''' change of the account combo, including keystrokes and programmatic clears.
    ''' </summary>
    Public Sub YEByMC(sMC As String)
        Dim YH As New eCommDBCall
        Dim col2 As Collection
        col2 = YH.ShowZHXXByMC(sMC)

        Dim dbb As ZHXX
        For Each dbb In col2
            Me.YETextBox.Text = dbb.YE
        Next
    End Sub
    Private Sub QK()
        ' Amounts reset to "0.00" rather than empty, so a slip with only one side filled still
        ' passes the empty and numeric checks on save. The ID box and the date are not touched
        ' here.
        Me.BHTextBox.Text = ""
        Me.ZHComboBox.Text = ""
        Me.ZHComboBox.Text = ""
        Me.JieTextBox.Text = "0.00"
        Me.DaiTextBox.Text = "0.00"
        Me.StatusTextBox.Text = ""
        Me.JBRComboBox.Text = ""
        Me.BMComboBox.Text = ""
        Me.DescriTextBox.Text = ""
    End Sub


    ''账户
    Public Sub ZH()
        ' Clear comes first because ZH is called again after each approval, and without it the
        ' names would be listed twice. Only the account name MC is listed; that name is what slips
        ' store and what YEByMC and approval look the account up by.
        Me.ZHComboBox.Items.Clear()
        Dim YH As New eCommDBCall
        Dim col2 As Collection
        col2 = YH.ShowZHXX()

        Dim dbb As ZHXX
        For Each dbb In col2
            Me.ZHComboBox.Items.Add(dbb.MC)
        Next
    End Sub
    ''经办人
    Public Sub Em()
        ' Clear first so that repeated calls do not duplicate names; only the employee name is
        ' kept.
        Me.JBRComboBox.Items.Clear()
        Dim YH As New eCommDBCall
        Dim col2 As Collection
        col2 = YH.ShowEmployee()
        Dim dbb As Employee
        For Each dbb In col2
            Me.JBRComboBox.Items.Add(dbb.EmployeeName)
        Next
    End Sub
    ''部门
    Public Sub BM()
        ' Same pattern as ZH, listing department names only.
        Me.BMComboBox.Items.Clear()
        Dim YH As New eCommDBCall
        Dim col2 As Collection
        col2 = YH.ShowBM()
        Dim dbb As BM
        For Each dbb In col2
            Me.BMComboBox.Items.Add(dbb.MC)
        Next
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Call QK()
        ' Button1 and Button2 are the save and cancel pair for a new slip, and Button4 and Button3
        ' are the pair for an edit, so the edit pair is hidden here.
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False
        ' The amount boxes are re-enabled because edit mode disables them.
        Me.JieTextBox.Enabled = True
        Me.DaiTextBox.Enabled = True
        ' The number is RZD followed by 14 digits running from year to second. Two new slips
        ' started within the same second therefore get the same number.
        Me.BHTextBox.Text = "RZD" & Date.Now.ToString("yyyyMMddHHmmss")
        Me.DateOnDateTimePicker.Value = Today()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Checks run in this order and stop at the first failure. Number, both amounts (present
        ' and numeric), account, handler and department must all be filled.
        If Me.BHTextBox.Text = "" Then
            MsgBox("入账单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If
        If Me.JieTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If
        If IsNumeric(Me.JieTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If
        If Me.DaiTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If
        If IsNumeric(Me.DaiTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If
        If Me.ZHComboBox.Text = "" Then
            MsgBox("账户不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If
        If Me.JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If
        Try

            ' Amounts and other fields are passed as the text in the boxes, and the adapter
            ' converts them to its parameter types. The new slip's ID is not known here; it
            ' appears only after the refill below.
            Me.ZJRZTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, ZHComboBox.Text, JieTextBox.Text, DaiTextBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text)

            If CSng(JieTextBox.Text) > 0 Then

            End If
            If CSng(DaiTextBox.Text) > 0 Then

            End If
            Me.ZJRZTableAdapter.Fill(Me.DrabeDexDataSet4.ZJRZ)
            Me.ZJRZTableAdapter.Connection.Close()
        Catch concurrencyEx As System.Data.DBConcurrencyException
            MsgBox(concurrencyEx.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub

        End Try

        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        ' Hiding the pair ends new mode; the fields keep the saved values.
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Uses the same validation sequence and messages as saving a new slip.
        If Me.BHTextBox.Text = "" Then
            MsgBox("入账单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If
        If Me.JieTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If
        If IsNumeric(Me.JieTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If
        If Me.DaiTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If
        If IsNumeric(Me.DaiTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If
        If Me.ZHComboBox.Text = "" Then
            MsgBox("账户不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If
        If Me.JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub

        End If
        Try

            ' The slip ID is converted with CDec and passed twice, filling the query's two ID
            ' parameters. An empty or non-numeric ID makes CDec throw inside the Try, so it
            ' surfaces as a message.
            Me.ZJRZTableAdapter.UpdateQuery(BHTextBox.Text, DateOnDateTimePicker.Value, ZHComboBox.Text, JieTextBox.Text, DaiTextBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, CDec(ZJRZIDTextBox.Text), CDec(ZJRZIDTextBox.Text))

            Me.ZJRZTableAdapter.Fill(Me.DrabeDexDataSet4.ZJRZ)
            Me.ZJRZTableAdapter.Connection.Close()
        Catch concurrencyEx As System.Data.DBConcurrencyException
            MsgBox(concurrencyEx.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub

        End Try

        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        ' An approved slip has already been posted to the ledger and the balance, so editing is
        ' refused until approval is revoked.
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Me.Button3.Visible = True
        Me.Button4.Visible = True
        ' The amount boxes are locked in edit mode, so UpdateQuery resends the amounts the slip
        ' was loaded with.
        Me.JieTextBox.Enabled = False
        Me.DaiTextBox.Enabled = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Cancelling only hides the buttons and does not restore any edited field.
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Approval touches three tables: it marks the entry approved, writes one ledger row linked by
    ''' the entry number and ID, then changes the account balance, in one transaction.
    ''' </summary>
    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        Dim lngIndex As Object
        Dim msg As String
        ' An empty ID means no saved slip is loaded, since only rows read back from the table
        ' carry an ID.
        If Me.ZJRZIDTextBox.Text = "" Then
            msg = "内容为空！审核无法进行。"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        ' DefaultButton2 makes No the default, so pressing Enter does not approve.
        lngIndex = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
        If lngIndex = vbYes Then
            ' The account is checked outside the transaction, because the balance update below
            ' would otherwise have no account row to change.
            If New eCommDBCall().ShowZHXXByMC(ZHComboBox.Text).Count = 0 Then
                MsgBox("账户不存在！审核无法进行。", MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            Dim tr As SqlClient.SqlTransaction = Nothing
            Try
                ' A SqlCommand can only use a transaction begun on its own connection. Both other
                ' adapters are therefore pointed at ZJRZTableAdapter's connection before the
                ' transaction starts, and keep that connection afterwards.
                Me.ZHMXTableAdapter.Connection = Me.ZJRZTableAdapter.Connection
                Me.ZHXXTableAdapter.Connection = Me.ZJRZTableAdapter.Connection
                Me.ZJRZTableAdapter.Connection.Open()
                tr = Me.ZJRZTableAdapter.Connection.BeginTransaction()
                Me.ZJRZTableAdapter.Transaction = tr
                Me.ZHMXTableAdapter.Transaction = tr
                Me.ZHXXTableAdapter.Transaction = tr
                ' The status goes to 审核 first; if any later step fails, the rollback undoes this
                ' change too.
                Me.ZJRZTableAdapter.SH("审核", ZJRZIDTextBox.Text, ZJRZIDTextBox.Text)
                ' The ledger's balance column is YETextBox plus the debit less the credit: 500 + 200 -
                ' 50 = 650. YETextBox still holds the balance read when the account was chosen, because
                ' the account update runs after this line.
                Me.ZHMXTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, ZHComboBox.Text, DaiTextBox.Text, JieTextBox.Text, CDec(YETextBox.Text) + CDec(JieTextBox.Text) - CDec(DaiTextBox.Text), "直接入账", JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, Me.ZJRZIDTextBox.Text)

                ' Two calls move the balance, adding the debit and then the negated credit. With
                ' 200 and 50 the net change is +150, so a balance of 500 becomes 650, matching the
                ' ledger row. Negating the text relies on VB converting the string to a number.
                Me.ZHXXTableAdapter.ZJRZ(JieTextBox.Text, ZHComboBox.Text)
                Me.ZHXXTableAdapter.ZJRZ(-DaiTextBox.Text, ZHComboBox.Text)
                tr.Commit()
            Catch ex As System.Exception
                ' tr stays Nothing when the failure happens before BeginTransaction. Its
                ' Connection becomes Nothing once the transaction has completed, so the check
                ' avoids rolling back a transaction that cannot be rolled back.
                If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            Finally
                ' Finally runs even after the Exit Sub in Catch. It detaches the finished
                ' transaction so later Fill calls don't use it, and closes the connection for the
                ' next Open.
                Me.ZJRZTableAdapter.Transaction = Nothing
                Me.ZHMXTableAdapter.Transaction = Nothing
                Me.ZHXXTableAdapter.Transaction = Nothing
                Me.ZJRZTableAdapter.Connection.Close()
            End Try
            Me.ZJRZTableAdapter.Fill(Me.DrabeDexDataSet4.ZJRZ)
            Me.ZJRZTableAdapter.Connection.Close()
            ' Reloads the account names after the balance change; the balance box is refreshed
            ' only when the combo text changes.
            Call ZH()

        Else
            Exit Sub

        End If
    End Sub

    ''' <summary>
    ''' Revoking undoes approval in the reverse direction. It adds back the credit, takes off the
    ''' debit, and deletes the ledger rows by entry number, in one transaction.
    ''' </summary>
    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        Dim lngIndex As Object
        Dim msg As String
        If Me.ZJRZIDTextBox.Text = "" Then
            msg = "内容为空！取消审核无法进行。"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Only an approved entry has been posted, so any other status, including the empty one
        ' that 新建 leaves, is refused.
        If Trim(Me.StatusTextBox.Text) <> "审核" Then
            MsgBox("该单未审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        lngIndex = MsgBox("您是否确定要取消审核该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
        If lngIndex = vbYes Then
            Dim tr As SqlClient.SqlTransaction = Nothing
            Try
                Me.ZHMXTableAdapter.Connection = Me.ZJRZTableAdapter.Connection
                Me.ZHXXTableAdapter.Connection = Me.ZJRZTableAdapter.Connection
                Me.ZJRZTableAdapter.Connection.Open()
                tr = Me.ZJRZTableAdapter.Connection.BeginTransaction()
                Me.ZJRZTableAdapter.Transaction = tr
                Me.ZHMXTableAdapter.Transaction = tr
                Me.ZHXXTableAdapter.Transaction = tr
                Me.ZJRZTableAdapter.SH("未审核", ZJRZIDTextBox.Text, ZJRZIDTextBox.Text)
                ' This mirrors approval with the signs reversed. With a debit of 200 and a credit
                ' of 50 the net change is −150, so 650 returns to 500.
                Me.ZHXXTableAdapter.ZJRZ(-JieTextBox.Text, ZHComboBox.Text)
                Me.ZHXXTableAdapter.ZJRZ(DaiTextBox.Text, ZHComboBox.Text)

                ' Ledger rows are removed by slip number, not ID, so every ledger row carrying
                ' this number is deleted.
                Me.ZHMXTableAdapter.DeleteQueryBH(BHTextBox.Text)
                tr.Commit()
            Catch ex As System.Exception
                If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            Finally
                Me.ZJRZTableAdapter.Transaction = Nothing
                Me.ZHMXTableAdapter.Transaction = Nothing
                Me.ZHXXTableAdapter.Transaction = Nothing
                Me.ZJRZTableAdapter.Connection.Close()
            End Try
            Me.ZJRZTableAdapter.Fill(Me.DrabeDexDataSet4.ZJRZ)
            Me.ZJRZTableAdapter.Connection.Close()
        Else
            Exit Sub

        End If

    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        Dim lngIndex As Object
        Dim msg As String
        If Me.ZJRZIDTextBox.Text = "" Then
            msg = "内容为空！删除无法进行。"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' Only unapproved slips may be deleted, because approved ones have ledger rows and balance
        ' changes that a plain delete would leave in place.
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需删除请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        lngIndex = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
        If lngIndex = vbYes Then
            ' The delete runs without a transaction and outside any Try; the field boxes keep the
            ' deleted slip's values after the refill.
            Me.ZJRZTableAdapter.DeleteQuery(Me.ZJRZIDTextBox.Text)
            Me.ZJRZTableAdapter.Fill(Me.DrabeDexDataSet4.ZJRZ)
            Me.ZJRZTableAdapter.Connection.Close()

        Else
            Exit Sub

        End If
    End Sub

    Private Sub ZJRZDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles ZJRZDataGridView.CellContentClick

    End Sub

    Private Sub ZJRZDataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles ZJRZDataGridView.CellFormatting
        ' Alternates backgrounds by row index: rows 0, 2 and 4 get AntiqueWhite, and rows 1, 3 and
        ' 5 get PowderBlue. The handler runs for every cell each time it is formatted.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click

        ' The filter choice is compared with exact strings, and each branch is independent. 显示全部
        ' ignores the search box, while the other filters do nothing when the box is empty.
        If Me.ToolStripComboBox1.Text = "显示全部" Then
            Me.ZJRZTableAdapter.Fill(Me.DrabeDexDataSet4.ZJRZ)
            Me.ZJRZTableAdapter.Connection.Close()

        End If

        If Me.ToolStripComboBox1.Text = "入账单号" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.ZJRZTableAdapter.FillByBH(Me.DrabeDexDataSet4.ZJRZ, ToolStripTextBox1.Text)
                Me.ZJRZTableAdapter.Connection.Close()

            End If

        End If
        If Me.ToolStripComboBox1.Text = "账户" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.ZJRZTableAdapter.FillByZH(Me.DrabeDexDataSet4.ZJRZ, ToolStripTextBox1.Text)
                Me.ZJRZTableAdapter.Connection.Close()
            End If

        End If
        If Me.ToolStripComboBox1.Text = "状态" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.ZJRZTableAdapter.FillByZT(Me.DrabeDexDataSet4.ZJRZ, ToolStripTextBox1.Text)
                Me.ZJRZTableAdapter.Connection.Close()
            End If

        End If
        If Me.ToolStripComboBox1.Text = "经办人" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.ZJRZTableAdapter.FillByJBR(Me.DrabeDexDataSet4.ZJRZ, ToolStripTextBox1.Text)
                Me.ZJRZTableAdapter.Connection.Close()
            End If

        End If
        If Me.ToolStripComboBox1.Text = "部门" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.ZJRZTableAdapter.FillByBM(Me.DrabeDexDataSet4.ZJRZ, ToolStripTextBox1.Text)
                Me.ZJRZTableAdapter.Connection.Close()
            End If

        End If
        If Me.ToolStripComboBox1.Text = "时间" Then
            Dim temp As Date
            ' temp only serves to validate the text, and the raw text is what goes to the query.
            ' An empty box fails TryParse, so it shows the format message rather than reaching the
            ' empty check below.
            If Date.TryParse(Me.ToolStripTextBox1.Text, temp) = True Then
            Else

                MessageBox.Show("时间格式错误 ")
                Me.ToolStripTextBox1.Focus()
                Exit Sub

            End If
            If Me.ToolStripTextBox1.Text <> "" Then

                ' The operator from the second combo selects one of five queries. Any other
                ' operator, including an empty one, runs no query and leaves the grid as it was.
                If Me.ToolStripComboBox2.Text = "=" Then
                    Me.ZJRZTableAdapter.FillBySJ(Me.DrabeDexDataSet4.ZJRZ, ToolStripTextBox1.Text)
                    Me.ZJRZTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = ">" Then
                    Me.ZJRZTableAdapter.FillBySJD(Me.DrabeDexDataSet4.ZJRZ, ToolStripTextBox1.Text)
                    Me.ZJRZTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = "<" Then
                    Me.ZJRZTableAdapter.FillBySJX(Me.DrabeDexDataSet4.ZJRZ, ToolStripTextBox1.Text)
                    Me.ZJRZTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = "<=" Then
                    Me.ZJRZTableAdapter.FillBySJXD(Me.DrabeDexDataSet4.ZJRZ, ToolStripTextBox1.Text)
                    Me.ZJRZTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = ">=" Then
                    Me.ZJRZTableAdapter.FillBySJDD(Me.DrabeDexDataSet4.ZJRZ, ToolStripTextBox1.Text)
                    Me.ZJRZTableAdapter.Connection.Close()
                End If


            End If

        End If
    End Sub
    '提供打印功能
    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        Me.DgVprint1.Alignment = StringAlignment.Center
        Me.DgVprint1.MainTitle = "直接入账明细表"

        ' AllRecord prints every row held by the grid, using the title set above.
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.AllRecord
        Me.DgVprint1.Print(Me.ZJRZDataGridView, False)

    End Sub

    Private Sub ZHComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ZHComboBox.SelectedIndexChanged

    End Sub

    Private Sub ZHComboBox_TextChanged(sender As Object, e As EventArgs) Handles ZHComboBox.TextChanged
        ' TextChanged is used rather than SelectedIndexChanged, so typed names also refresh the
        ' balance. Approval computes the ledger balance from this box, so it must follow the
        ' current account.
        Call YEByMC(Me.ZHComboBox.Text)
    End Sub
End Class
