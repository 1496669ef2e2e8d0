' Drives a supplier payment voucher screen: on load it fills the account, account detail, bill,
' voucher and voucher-line tables through their table adapters, loads the pick lists, and disables
' toolbar buttons the user's permissions don't allow. New and edit toolbar clicks show the
' matching buttons among Button1 to Button5, and the save handlers check the boxes before
' inserting or updating the voucher row and reloading the voucher table. Removing a line,
' approving and reversing approval each point adapters at the bill adapter's connection, run their
' writes in one SqlTransaction, then refill the grids. The status box text decides whether edit,
' line removal, approval or reversal may go ahead.
Imports System.Data
Imports System.Data.SqlClient
Imports RKSoft.vPrint.Library
Partial Public Class frmFKD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a permission code to the toolbar buttons it governs: 106 turns off both
    ''' ToolStripButton6 and ToolStripButton7, the approve and reverse handlers, while a code with
    ''' no case here, such as 105, changes nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 103 '供应商应付单
                ToolStripButton1.Enabled = False
            Case 104 '供应商付款申请单
                ToolStripButton2.Enabled = False
            Case 106 '供应商付款单
                ToolStripButton6.Enabled = False
                ToolStripButton7.Enabled = False
            Case 107 '客户收款单
                ToolStripButton3.Enabled = False
            Case 108 '客户对账单
                ToolStripButton8.Enabled = False
        End Select

    End Sub
    ''' <summary>
    ''' Order matters at the end: the pick lists are loaded before ZHXX is narrowed to the name in
    ''' ZHComboBox, and the permission loop runs last, only ever switching buttons off.
    ''' </summary>
    Private Sub frmFKD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.ZHMXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHMX)
        Me.ZHMXTableAdapter.Connection.Close()
        Me.ZHXXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHXX)
        Me.ZHXXTableAdapter.Connection.Close()

        ' FillBySH gives the bill list that the line-removal handler reloads the same way after
        ' putting a bill back.
        Me.YFDTableAdapter.FillBySH(Me.DrabeDexDataSet3.YFD)
        Me.YFDTableAdapter.Connection.Close()

        Me.FKDTableAdapter.Fill(Me.DrabeDexDataSet4.FKD)
        Me.FKDTableAdapter.Connection.Close()

        ' Lines are loaded for whatever voucher number BHTextBox holds at this moment; approval
        ' and reversal reload them by the same call.
        Me.FKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet4.FKDNR, Me.BHTextBox.Text)
        Me.FKDNRTableAdapter.Connection.Close()

        ' A blank total box gets the integer 0, which VB turns into the text "0", so these boxes
        ' start with a number rather than blank.
        If Me.Expr1TextBox.Text = "" Then
            Me.Expr1TextBox.Text = 0
        End If
        If Me.Expr1TextBox1.Text = "" Then
            Me.Expr1TextBox1.Text = 0
        End If

        Em()
        BM()
        GYS()
        FKFS()
        ZH()


        ' Narrows ZHXX to the account named in ZHComboBox; the approval handler repeats this
        ' FillBy inside its transaction.
        Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, Me.ZHComboBox.Text)
        Me.ZHXXTableAdapter.Connection.Close()
        GetPo(frmMain.ToolStripStatusLabel5.Text)

        ' Codes 103 to 108 are checked one by one; a False from TestPower sends the code to
        ' DisableMenu, where 105, having no case, has no effect even when denied.
        For i = 103 To 108
            Dim intTest As Boolean = TestPower(i)
            If intTest = False Then
                DisableMenu(i)
            End If
        Next


    End Sub
    ''' <summary>
    ''' Resets the entry boxes for a new voucher, putting "0.00" in the amount boxes so the
    ''' settlement and paid amounts pass the save handlers' numeric checks; FKFSComboBox,
    ''' FKDIDTextBox and the date are left as they are, and the new-voucher handler sets the date
    ''' itself.
    ''' </summary>
    Private Sub QK()

        Me.BHTextBox.Text = ""
        Me.GLDDTextBox.Text = ""
        Me.ZHComboBox.Text = ""
        Me.LXRTextBox.Text = ""
        Me.GYSComboBox.Text = ""


        Me.JSJETextBox.Text = "0.00"
        Me.PhoneTextBox.Text = ""
        Me.SFJETextBox.Text = "0.00"
        Me.JMJETextBox.Text = "0.00"

        Me.PhoneTextBox.Text = ""
        Me.MCTextBox.Text = ""
        Me.StatusTextBox.Text = ""
        Me.JBRComboBox.Text = ""
        Me.BMComboBox.Text = ""
        Me.DescriTextBox.Text = ""

    End Sub

    ''' <summary>
    ''' Rebuilds JBRComboBox's items from eCommDBCall.ShowEmployee, adding each Employee's name; the
    ''' typed For Each casts every collection item, so an item of another type raises
    ''' InvalidCastException.
    ''' </summary>
    Sub Em()
        JBRComboBox.Items.Clear()
        Dim aCom As New eCommDBCall
        Dim cOrders As Collection

        cOrders = aCom.ShowEmployee

        Dim aOrder As Employee

        For Each aOrder In cOrders
            JBRComboBox.Items.Add(aOrder.EmployeeName)


        Next
    End Sub
    ''' <summary>
    ''' Same pattern as Em for GYSComboBox: clear the items, then add MC of each GYS object returned
    ''' by ShowGYS.
    ''' </summary>
    Sub GYS()
        Me.GYSComboBox.Items.Clear()
        Dim aCom As New eCommDBCall
        Dim cOrders As Collection
        cOrders = aCom.ShowGYS

        Dim aOrder As GYS
        For Each aOrder In cOrders
            Me.GYSComboBox.Items.Add(aOrder.MC)
        Next

    End Sub
    ''' <summary>
    ''' Lists account names from ShowZHXX; clearing the items first keeps repeated calls from
    ''' duplicating entries.
    ''' </summary>
    Sub ZH()
        Me.ZHComboBox.Items.Clear()
        Dim aCom As New eCommDBCall
        Dim cOrders As Collection
        cOrders = aCom.ShowZHXX

        Dim aOrder As ZHXX
        For Each aOrder In cOrders
            Me.ZHComboBox.Items.Add(aOrder.MC)
        Next

    End Sub
    ''' <summary>
    ''' Lists MC of each BM object from ShowBM into BMComboBox, after clearing it.
    ''' </summary>
    Sub BM()
        Me.BMComboBox.Items.Clear()
        Dim aCom As New eCommDBCall
        Dim cOrders As Collection
        cOrders = aCom.ShowBM

        Dim aOrder As BM
        For Each aOrder In cOrders
            Me.BMComboBox.Items.Add(aOrder.MC)
        Next
    End Sub

    ''' <summary>
    ''' Fills FKFSComboBox with MC of each ZFFS object from ShowZFFS, after clearing it.
    ''' </summary>
    Sub FKFS()
        Me.FKFSComboBox.Items.Clear()
        Dim aCom As New eCommDBCall
        Dim cOrders As Collection
        cOrders = aCom.ShowZFFS

        Dim aOrder As ZFFS
        For Each aOrder In cOrders
            Me.FKFSComboBox.Items.Add(aOrder.MC)
        Next

    End Sub
    Private Sub ToolStripComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.Click

    End Sub
    ''' <summary>
    ''' Saves a new voucher. Checks run in order and stop at the first failure with its message:
    ''' voucher number, linked order number, settlement amount present and numeric, paid amount
    ''' present and numeric, then account; JMJETextBox is not checked.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim bh As String = Me.BHTextBox.Text
        If bh = "" Then
            Dim str As String
            str = "付款单不能为空"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Dim glddno As String = Me.GLDDTextBox.Text
        If glddno = "" Then
            Dim str As String
            str = "对应采购单号不能为空"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If

        Dim jsje As String = Me.JSJETextBox.Text
        If jsje = "" Then
            Dim str As String
            str = "结算金额不能为空"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        ' IsNumeric only tests that the text converts to a number; the value still goes to
        ' InsertQuery as the box's text.
        If IsNumeric(jsje) = False Then
            Dim str As String
            str = "类型错误"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If

        Dim sfje As String = Me.SFJETextBox.Text
        If sfje = "" Then
            Dim str As String
            str = "实付金额不能为空"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If IsNumeric(sfje) = False Then
            Dim str As String
            str = "类型错误"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Dim ZH As String = Me.ZHComboBox.Text
        If ZH = "" Then
            Dim str As String
            str = "账户不能为空"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If

        Try
            ' All fifteen values go in as the boxes' text except the date, which is a DateTime;
            ' the reload of FKD follows so the voucher table includes the new row.
            Me.FKDTableAdapter.InsertQuery(Me.BHTextBox.Text, Me.GLDDTextBox.Text, Me.DateOnDateTimePicker.Value, Me.GYSComboBox.Text, Me.LXRTextBox.Text, Me.PhoneTextBox.Text, Me.FKFSComboBox.Text, Me.JSJETextBox.Text, Me.SFJETextBox.Text, Me.JMJETextBox.Text, Me.ZHComboBox.Text, Me.MCTextBox.Text, Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text)
            Me.FKDTableAdapter.Fill(Me.DrabeDexDataSet4.FKD)
            Me.FKDTableAdapter.Connection.Close()


        Catch ex As DBConcurrencyException
            ' Both catch branches show the exception text and leave, so the success message and
            ' button hiding below run only when the insert and reload both succeed.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End Try
        Dim str2 As String
        str2 = "记录已经成功添加"

        MsgBox(str2, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
        ' Hiding Button1, Button2 and Button5 ends new-entry mode; ToolStripButton1 shows Button1
        ' and Button2 again.
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Writes nothing: the voucher table is reloaded from the database and the same buttons as
        ' a successful save are hidden.
        Me.FKDTableAdapter.Fill(Me.DrabeDexDataSet4.FKD)
        Me.FKDTableAdapter.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click '新建
        Call QK()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False

        ' Voucher numbers are "FKD" plus a 14-digit year-to-second timestamp, so two new vouchers
        ' started within the same second get the same number.
        Me.BHTextBox.Text = "FKD" & Date.Now.ToString("yyyyMMddHHmmss")
        DateOnDateTimePicker.Value = Today
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Saves changes to an existing voucher after the same checks, in the same order, as the
        ' new-voucher save.
        Dim bh As String = Me.BHTextBox.Text
        If bh = "" Then
            Dim str As String
            str = "付款单不能为空"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Dim glddno As String = Me.GLDDTextBox.Text
        If glddno = "" Then
            Dim str As String
            str = "对应采购单号不能为空"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If

        Dim jsje As String = Me.JSJETextBox.Text
        If jsje = "" Then
            Dim str As String
            str = "结算金额不能为空"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If IsNumeric(jsje) = False Then
            Dim str As String
            str = "类型错误"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If

        Dim sfje As String = Me.SFJETextBox.Text
        If sfje = "" Then
            Dim str As String
            str = "实付金额不能为空"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If IsNumeric(sfje) = False Then
            Dim str As String
            str = "类型错误"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Dim ZH As String = Me.ZHComboBox.Text
        If ZH = "" Then
            Dim str As String
            str = "账户不能为空"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If

        Try
            ' Same fifteen values as the insert, followed by FKDIDTextBox's text in both final
            ' parameters to pick the row.
            Me.FKDTableAdapter.UpdateQuery(Me.BHTextBox.Text, Me.GLDDTextBox.Text, Me.DateOnDateTimePicker.Value, Me.GYSComboBox.Text, Me.LXRTextBox.Text, Me.PhoneTextBox.Text, Me.FKFSComboBox.Text, Me.JSJETextBox.Text, Me.SFJETextBox.Text, Me.JMJETextBox.Text, Me.ZHComboBox.Text, Me.MCTextBox.Text, Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, Me.FKDIDTextBox.Text, Me.FKDIDTextBox.Text)
            Me.FKDTableAdapter.Fill(Me.DrabeDexDataSet4.FKD)
            Me.FKDTableAdapter.Connection.Close()

        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End Try
        Dim str2 As String
        str2 = "记录已经成功修改"

        MsgBox(str2, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
        ' Hides the edit buttons that ToolStripButton2 showed, along with Button5.
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click '修改
        ' Trim lets a status stored with padding, such as "审核 ", still count as approved, so an
        ' approved voucher is not reopened for editing.
        Dim zt As String = Trim(Me.StatusTextBox.Text)
        If zt = "审核" Then
            Dim str As String
            str = "该单已经审核，修改无法进行。"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        ' Edit mode shows Button3 and Button4 and hides the new-entry pair, so only one save path
        ' is offered at a time.
        Button3.Visible = True
        Button4.Visible = True
        Button1.Visible = False
        Button2.Visible = False

    End Sub

    Private Sub GYSComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GYSComboBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Replaces the bill list with FillByFKD's rows for the supplier text; the FillBySH result
        ' from load stays overwritten until FillBySH runs again.
        Me.YFDTableAdapter.FillByFKD(Me.DrabeDexDataSet3.YFD, Me.GYSComboBox.Text)
        Me.YFDTableAdapter.Connection.Close()
    End Sub

    Private Sub 取消ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 取消ToolStripMenuItem.Click
        ' Takes the selected line off an unapproved voucher: bill number from cell 1, amount from
        ' cell 2, then the bill reset and line delete in one transaction before the total is
        ' reduced.
        Dim zt As String = Trim(Me.StatusTextBox.Text)
        If zt = "审核" Then
            Dim str As String
            str = "该单已经审核，修改无法进行。"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If

        ' An empty line grid ends the handler silently, so CurrentRow is only read when there is
        ' at least one row.
        If FKDNRDataGridView.RowCount = 0 Then
            Exit Sub
        End If
        Dim yfdh As String
        Dim bh As String
        Dim jsje As Decimal
        yfdh = Me.FKDNRDataGridView.CurrentRow.Cells(1).Value.ToString()
        bh = Me.BHTextBox.Text
        ' Cell 2 is converted with CDec before the transaction starts, so an amount that can't
        ' convert stops the handler before any write.
        jsje = CDec(Me.FKDNRDataGridView.CurrentRow.Cells(2).Value.ToString())
        ' The status reset and the line delete share the bill list's connection and one
        ' transaction, so they are kept together or not at all.
        Dim tr As SqlTransaction = Nothing
        Try
            ' FKDNRTableAdapter keeps the bill adapter's connection after this handler, so its
            ' later fills, here and elsewhere, open and close that shared connection.
            Me.FKDNRTableAdapter.Connection = Me.YFDTableAdapter.Connection
            Me.YFDTableAdapter.Connection.Open()
            tr = Me.YFDTableAdapter.Connection.BeginTransaction()
            Me.YFDTableAdapter.Transaction = tr
            Me.FKDNRTableAdapter.Transaction = tr
            ' The bill's status returns to "审核" and its line is deleted, so FillBySH below
            ' lists it again as available.
            Me.YFDTableAdapter.ZTZH("审核", yfdh)

            ' The line is picked out by the bill number read from cell 1.
            Me.FKDNRTableAdapter.DeleteQuery(yfdh)
            tr.Commit()
            ' The removed line's amount comes off the settlement total once the removal is
            ' committed. For example, 500 minus a 120 line leaves 380. This relies on
            ' JSJETextBox holding a number.
            JSJETextBox.Text = CDec(JSJETextBox.Text) - jsje

            ' The refills run after Commit, so a failure in them or in the subtraction above finds
            ' the transaction finished and leaves the committed removal in place.
            Me.YFDTableAdapter.FillBySH(Me.DrabeDexDataSet3.YFD)
            Me.YFDTableAdapter.Connection.Close()

            Me.FKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet4.FKDNR, Me.BHTextBox.Text)
            Me.FKDNRTableAdapter.Connection.Close()

        Catch ex As DBConcurrencyException
            ' SqlTransaction.Connection becomes Nothing once the transaction commits or rolls
            ' back, so this guard skips Rollback for failures after Commit instead of throwing
            ' from inside the Catch.
            If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        Catch ex As Exception
            If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        Finally
            ' Clearing the Transaction properties keeps later commands on these adapters from
            ' carrying a finished transaction; the Close is harmless when the refills already
            ' closed the connection.
            Me.YFDTableAdapter.Transaction = Nothing
            Me.FKDNRTableAdapter.Transaction = Nothing
            Me.YFDTableAdapter.Connection.Close()
        End Try
        Dim str2 As String
        str2 = "该应付单已经成功取消"

        MsgBox(str2, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Approves the voucher after four checks: an id is loaded, the status isn't already "审核",
        ' the line grid has rows, and the user confirms; DefaultButton2 makes No the default
        ' answer.
        If FKDIDTextBox.Text = "" Then
            Dim mark As String = "内容为空！审核无法进行。"
            MsgBox(mark, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Dim zt As String = Trim(Me.StatusTextBox.Text)
        If zt = "审核" Then
            Dim str As String
            str = "该单已经审核。"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If

        If FKDNRDataGridView.RowCount = 0 Then
            Dim str As String
            str = "请选择应付单。"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If

        Dim msg As Object
        msg = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
        If msg = MsgBoxResult.Yes Then
            ' With no account row loaded, approval stops before any connection is opened or
            ' transaction begun.
            If Me.ZHXXBindingSource.Count = 0 Then
                MsgBox("账户不存在！审核无法进行。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
                Exit Sub
            End If
            ' The writes below share the bill list's connection and one transaction, so they are kept
            ' together or not at all. The voucher list gets its own connection back for the refill
            ' below, whose bound boxes refill the lines and the account on the shared one.
            Dim tr As SqlTransaction = Nothing
            ' Only the voucher adapter's own connection is saved; the Finally puts it back.
            Dim fkdConnection As SqlConnection = Me.FKDTableAdapter.Connection
            Try
                Me.FKDTableAdapter.Connection = Me.YFDTableAdapter.Connection
                Me.FKDNRTableAdapter.Connection = Me.YFDTableAdapter.Connection
                Me.ZHXXTableAdapter.Connection = Me.YFDTableAdapter.Connection
                Me.ZHMXTableAdapter.Connection = Me.YFDTableAdapter.Connection
                Me.YFDTableAdapter.Connection.Open()
                tr = Me.YFDTableAdapter.Connection.BeginTransaction()
                Me.FKDTableAdapter.Transaction = tr
                Me.FKDNRTableAdapter.Transaction = tr
                Me.YFDTableAdapter.Transaction = tr
                Me.ZHXXTableAdapter.Transaction = tr
                Me.ZHMXTableAdapter.Transaction = tr
                Me.FKDTableAdapter.SH("审核", Me.FKDIDTextBox.Text, Me.FKDIDTextBox.Text)

                Me.FKDNRTableAdapter.ZTGB("完成", Me.BHTextBox.Text)

                ' Every bill in the line grid is marked done, as ZTGB above marks every line of this
                ' voucher by number.
                For Each row As DataGridViewRow In FKDNRDataGridView.Rows
                    ' Cell 1 of each grid row holds the bill number, the same column the
                    ' line-removal handler reads.
                    Me.YFDTableAdapter.ZTZH("完成", row.Cells(1).Value)
                Next
                ' The paid amount goes to ZJRZ negated, so 300 paid passes -300; reversal passes
                ' the same text unnegated, making the two calls opposite.
                Me.ZHXXTableAdapter.ZJRZ(-CDbl(SFJETextBox.Text), Me.ZHComboBox.Text)
                ' This refill runs inside the transaction after ZJRZ, and the insert below reads
                ' YETextBox only afterwards.
                Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, Me.ZHComboBox.Text)
                ' The detail row takes the paid amount and a literal 0 in the next amount slot;
                ' reversal deletes it again by voucher number.
                Me.ZHMXTableAdapter.InsertQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.ZHComboBox.Text, Me.SFJETextBox.Text, 0, Me.YETextBox.Text, Me.MCTextBox.Text, Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, Me.FKDIDTextBox.Text)
                tr.Commit()
            Catch ex As Exception
                ' tr is still Nothing when opening the connection or starting the transaction
                ' fails, and the guard then skips Rollback.
                If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                Exit Sub
            Finally
                Me.FKDTableAdapter.Transaction = Nothing
                Me.FKDNRTableAdapter.Transaction = Nothing
                Me.YFDTableAdapter.Transaction = Nothing
                Me.ZHXXTableAdapter.Transaction = Nothing
                Me.ZHMXTableAdapter.Transaction = Nothing
                ' Closing the shared connection also closes it for the FKDNR, ZHXX and ZHMX
                ' adapters, which stay pointed at it; the voucher adapter alone returns to its
                ' saved connection.
                Me.YFDTableAdapter.Connection.Close()
                Me.FKDTableAdapter.Connection = fkdConnection
            End Try
            ' The refills run only after a successful commit, since the Catch exits first; Finally
            ' has already restored the voucher adapter's connection.
            Me.FKDTableAdapter.Fill(Me.DrabeDexDataSet4.FKD)
            Me.FKDTableAdapter.Connection.Close()
            Me.FKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet4.FKDNR, Me.BHTextBox.Text)
            Me.FKDNRTableAdapter.Connection.Close()
        Else

            ' Answering No leaves everything untouched.
            Exit Sub

        End If


    End Sub

    ''' <summary>
    ''' Reversal goes ahead only when the status is "审核": only an approved voucher has moved the
    ''' account, so any other text, including the empty status 新建 leaves, stops it.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If FKDIDTextBox.Text = "" Then
            Dim mark As String = "内容为空！撤销审核无法进行。"
            MsgBox(mark, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Dim zt As String = Trim(Me.StatusTextBox.Text)
        If zt <> "审核" Then
            Dim str As String
            str = "该单未审核。"
            MsgBox(str, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If

        Dim msg As Object
        msg = MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
        ' Unlike approval, reversal checks neither the line count nor the account rows; it writes
        ' for whatever lines the grid holds.
        If msg = MsgBoxResult.Yes Then
            ' As in approval, the writes below share the bill list's connection and one transaction,
            ' and the voucher list gets its own connection back afterwards.
            Dim tr As SqlTransaction = Nothing
            Dim fkdConnection As SqlConnection = Me.FKDTableAdapter.Connection
            Try
                Me.FKDTableAdapter.Connection = Me.YFDTableAdapter.Connection
                Me.FKDNRTableAdapter.Connection = Me.YFDTableAdapter.Connection
                Me.ZHXXTableAdapter.Connection = Me.YFDTableAdapter.Connection
                Me.ZHMXTableAdapter.Connection = Me.YFDTableAdapter.Connection
                Me.YFDTableAdapter.Connection.Open()
                tr = Me.YFDTableAdapter.Connection.BeginTransaction()
                Me.FKDTableAdapter.Transaction = tr
                Me.FKDNRTableAdapter.Transaction = tr
                Me.YFDTableAdapter.Transaction = tr
                Me.ZHXXTableAdapter.Transaction = tr
                Me.ZHMXTableAdapter.Transaction = tr
                Me.FKDTableAdapter.SH("未审核", Me.FKDIDTextBox.Text, Me.FKDIDTextBox.Text)
                ' Lines and bills get "待付" where approval wrote "完成", matched by the same voucher
                ' number and grid cell 1.
                Me.FKDNRTableAdapter.ZTGB("待付", Me.BHTextBox.Text)
                For Each row As DataGridViewRow In FKDNRDataGridView.Rows
                    Me.YFDTableAdapter.ZTZH("待付", row.Cells(1).Value)
                Next
                ' SFJETextBox's text is passed without CDbl or negation and converts implicitly,
                ' the mirror of approval's -CDbl call.
                Me.ZHXXTableAdapter.ZJRZ(SFJETextBox.Text, Me.ZHComboBox.Text)
                ' Removes the detail rows inserted at approval, matched by voucher number.
                Me.ZHMXTableAdapter.DeleteQueryBH(Me.BHTextBox.Text)
                tr.Commit()
            Catch ex As Exception
                If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                Exit Sub
            Finally
                Me.FKDTableAdapter.Transaction = Nothing
                Me.FKDNRTableAdapter.Transaction = Nothing
                Me.YFDTableAdapter.Transaction = Nothing
                Me.ZHXXTableAdapter.Transaction = Nothing
                Me.ZHMXTableAdapter.Transaction = Nothing
                Me.YFDTableAdapter.Connection.Close()
                Me.FKDTableAdapter.Connection = fkdConnection
            End Try
            ' As in approval, the grids reload only after a successful commit, with the voucher
            ' adapter back on its own connection.
            Me.FKDTableAdapter.Fill(Me.DrabeDexDataSet4.FKD)
            Me.FKDTableAdapter.Connection.Close()
            Me.FKDNRTableAdapter.FillByBH(Me.DrabeDexDataSet4.FKDNR, Me.BHTextBox.Text)
            Me.FKDNRTableAdapter.Connection.Close()
        Else

            Exit Sub
        End If

    End Sub


End Class
