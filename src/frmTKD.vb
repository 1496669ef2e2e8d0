''' <summary>
''' Manages refund slips in the TKD table and ties approving a slip to an account's balance and its
''' ledger rows in ZHMX. On load the form fills four dataset tables and the account, handler,
''' supplier and department pick lists, then turns off any toolbar buttons the user is not permitted
''' to use. Add mode and edit mode each show their own pair of save and cancel buttons and hide the
''' other pair. The price box is enabled only while adding. Approving a slip sets its status, passes
''' its amount to ZJRZ for the account and writes a ledger row that carries the slip number.
''' Reversing undoes those three steps, and deleting is refused once a slip is approved.
''' </summary>
Public Class frmTKD

    ''' <summary>
    ''' Maps a permission code to the toolbar buttons it guards. Code 186 turns off both approve and
    ''' reverse, and a code with no Case here, such as 185, turns off nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)

        Select Case i
            Case 183
                ToolStripButton1.Enabled = False
            Case 184
                ToolStripButton2.Enabled = False
            Case 186
                ToolStripButton6.Enabled = False
                ToolStripButton7.Enabled = False
            Case 187
                ToolStripButton3.Enabled = False
            Case 188
                ToolStripButton8.Enabled = False
        End Select
    End Sub

    Private Sub frmTKD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each adapter's connection is closed right after its Fill, and several later fills in
        ' this form follow the same pattern.
        Me.ZJRZTableAdapter.Fill(Me.DrabeDexDataSet4.ZJRZ)
        Me.ZJRZTableAdapter.Connection.Close()

        Me.ZHMXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHMX)
        Me.ZHMXTableAdapter.Connection.Close()

        Me.ZHXXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHXX)
        Me.ZHXXTableAdapter.Connection.Close()

        Me.TKDTableAdapter.Fill(Me.DrabeDexDataSet4.TKD)
        Me.TKDTableAdapter.Connection.Close()

        ZH()

        Em()
        GYS()
        BM()

        GetPo(frmMain.ToolStripStatusLabel5.Text)

        ' Asks TestPower about each code from 183 to 188 and passes every refused code to
        ' DisableMenu; buttons whose code is allowed keep their designer state.
        For i = 183 To 188
            If TestPower(i) = False Then
                DisableMenu(i)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Blanks the entry fields for a new slip. The price is reset to "0.00" instead of empty, so it
    ''' already passes the save checks for empty and IsNumeric. The account combo and the contact
    ''' box are left as they were.
    ''' </summary>
    Private Sub QK()
        Me.BHTextBox.Text = ""
        Me.GLDDTextBox.Text = ""
        Me.GYSComboBox.Text = ""
        Me.PhoneTextBox.Text = ""
        Me.PriceTextBox.Text = "0.00"
        Me.StatusTextBox.Text = ""
        Me.JBRComboBox.Text = ""
        Me.BMComboBox.Text = ""
        Me.DescriTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' Rebuilds the handler list from the employee collection, clearing it first so a repeated call
    ''' does not duplicate names. GYS, BM and ZH below follow the same clear-then-add pattern with
    ''' their own collections.
    ''' </summary>
    Public Sub Em()
        Me.JBRComboBox.Items.Clear()
        Dim ecommAdmin As New eCommDBCall()
        Dim EmployeeColl As Collection
        EmployeeColl = ecommAdmin.ShowEmployee

        Dim Em As Employee
        For Each Em In EmployeeColl
            Me.JBRComboBox.Items.Add(Em.EmployeeName)
        Next

    End Sub
    Public Sub GYS()
        Me.GYSComboBox.Items.Clear()
        Dim ecommAdmin As New eCommDBCall()
        Dim GYSColl As Collection
        GYSColl = ecommAdmin.ShowGYS
        Dim GU As GYS
        For Each GU In GYSColl
            GYSComboBox.Items.Add(GU.MC)
        Next

    End Sub


    Public Sub BM()
        Me.BMComboBox.Items.Clear()
        Dim ecommAdmin As New eCommDBCall()
        Dim BMColl As Collection
        BMColl = ecommAdmin.ShowBM
        Dim BU As BM
        For Each BU In BMColl
            BMComboBox.Items.Add(BU.MC)
        Next

    End Sub
    ''' <summary>
    ''' Fills the account picker with account names. The chosen text is the key that approval,
    ''' reversal and the ZHXX lookup all use.
    ''' </summary>
    Public Sub ZH()
        Me.ZHComboBox.Items.Clear()
        Dim ecommAdmin As New eCommDBCall()
        Dim ZHColl As Collection
        ZHColl = ecommAdmin.ShowZHXX
        Dim ZH As ZHXX
        For Each ZH In ZHColl
            Me.ZHComboBox.Items.Add(ZH.MC)
        Next

    End Sub

    Private Sub ZHComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZHComboBox.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Every text change refills ZHXX with only the rows matching the typed account name, so the
    ''' lookup tracks partial typing as well as picks from the list.
    ''' </summary>
    Private Sub ZHComboBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZHComboBox.TextChanged
        Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, Me.ZHComboBox.Text)
        Me.ZHXXTableAdapter.Connection.Close()

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Approves the current slip. The checks run in this order: a slip is loaded, an account is
    ''' chosen, the status is not already approved, the user confirms, and the account lookup is not
    ''' empty. Only after all of them pass are the database writes made.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If Me.TKDIDTextBox.Text = "" Then
            Dim msg As String = "内容为空！审核无法进行。"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.ZHComboBox.Text = "" Then
            Dim msg As String = "账户不能为空！"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.ZHComboBox.Text = "" Then
            Dim msg As String = "账户不能为空！审核无法进行。"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim msgboxresult
        msgboxresult = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
        If msgboxresult = MsgBoxResult.Yes Then

            ' An empty ZHXXBindingSource is taken to mean no matching account, and approval stops
            ' here before anything is written.
            If Me.ZHXXBindingSource.Count = 0 Then
                MsgBox("账户不存在！审核无法进行。", MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            ' Status, balance and ledger are written by separate calls with no Try around them. If
            ' a later call throws, the earlier writes stay applied.
            Me.TKDTableAdapter.SH("审核", Me.ZHComboBox.Text, Me.TKDIDTextBox.Text)
            Me.ZHXXTableAdapter.ZJRZ(Me.PriceTextBox.Text, Me.ZHComboBox.Text)
            ' Refetches the account after ZJRZ; the ledger row below takes its balance argument
            ' from YETextBox.
            Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, Me.ZHComboBox.Text)
            Me.ZHXXTableAdapter.Connection.Close()

            ' The ledger row puts 0 in the first amount position and the slip price in the second,
            ' uses the type literal "采购退款" and ends with the slip ID. Reversal finds the row again
            ' by the slip number BH.
            Me.ZHMXTableAdapter.InsertQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.ZHComboBox.Text, 0, Me.PriceTextBox.Text, Me.YETextBox.Text, "采购退款", Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, Me.TKDIDTextBox.Text)

            Me.TKDTableAdapter.FillBy(Me.DrabeDexDataSet4.TKD, Me.BHTextBox.Text)
            Me.TKDTableAdapter.Connection.Close()

        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Reverses an approval with the same guards as approving, except that the slip must currently
    ''' be approved and there is no check that the account exists.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If Me.TKDIDTextBox.Text = "" Then
            Dim msg As String = "内容为空！撤销审核无法进行。"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.ZHComboBox.Text = "" Then
            Dim msg As String = "账户不能为空！"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Only an approved slip has moved the balance, so any other status, including empty,
        ' blocks the reversal.
        If Trim(Me.StatusTextBox.Text) <> "审核" Then
            MsgBox("该单未审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.ZHComboBox.Text = "" Then
            Dim msg As String = "账户不能为空！审核无法进行。"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim msgboxresult
        msgboxresult = MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
        If msgboxresult = MsgBoxResult.Yes Then

            Me.TKDTableAdapter.SH("未审核", Me.ZHComboBox.Text, Me.TKDIDTextBox.Text)
            ' Multiplying by -1 converts the price text to a number through late binding, so
            ' "120.50" is passed as -120.5 and cancels the amount approval sent to ZJRZ. A
            ' non-numeric price throws here, after the status has already been reset.
            Me.ZHXXTableAdapter.ZJRZ(-1 * Me.PriceTextBox.Text, Me.ZHComboBox.Text)
            Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, Me.ZHComboBox.Text)
            Me.ZHXXTableAdapter.Connection.Close()

            ' Removes the ledger rows by slip number BH, the same number approval wrote into them.
            Me.ZHMXTableAdapter.DeleteQueryBH(Me.BHTextBox.Text)
            Me.TKDTableAdapter.FillBy(Me.DrabeDexDataSet4.TKD, Me.BHTextBox.Text)
            Me.TKDTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Deletes only unapproved slips, because an approved slip has already moved the balance. The
    ''' slip is deleted by its ID and its ledger rows by its number, then the whole TKD table is
    ''' reloaded.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click

        If Me.TKDIDTextBox.Text = "" Then
            Dim msg As String = "内容为空！删除无法进行。"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim msgboxresult
        msgboxresult = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
        If msgboxresult = MsgBoxResult.Yes Then
            Me.TKDTableAdapter.DeleteQuery(Me.TKDIDTextBox.Text)
            Me.ZHMXTableAdapter.DeleteQueryBH(Me.BHTextBox.Text)
            Me.TKDTableAdapter.Fill(DrabeDexDataSet4.TKD)

        Else
            Exit Sub
        End If
    End Sub

    Private Sub TKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TKDDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Rows 0, 2, 4 and so on are drawn AntiqueWhite and odd rows PowderBlue. The colour follows
    ''' the row's position in the grid, not the record it shows.
    ''' </summary>
    Private Sub TKDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles TKDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Enters edit mode, where Button4 saves and Button3 cancels, and hides the add pair. The price
    ''' stays locked, so an edit cannot change the amount.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Button4.Visible = True
        Me.Button3.Visible = True

        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.PriceTextBox.Enabled = False
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Button4.Visible = False
        Me.Button3.Visible = False

        Me.Button1.Visible = True
        Me.Button2.Visible = True

        QK()
        Me.DateOnDateTimePicker.Value = Today
        ' The slip number is TKD followed by 14 digits of the current time, from year down to
        ' second, so two slips created in the same second get the same number.
        Me.BHTextBox.Text = "TKD" & DateTime.Now.ToString("yyyyMMddHHmmss")
        ' The price box is disabled in the designer and is enabled here only for a new slip, until
        ' it is saved or given up.
        Me.PriceTextBox.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves edits to an unapproved slip. Unlike adding, this asks for confirmation before checking
    ''' the fields, so a failed check exits after the user has already said yes. The price must be
    ''' non-empty and pass IsNumeric: "12.5" passes, "12a" fails.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.TKDIDTextBox.Text = "" Then
            Dim msg As String = "内容为空！修改无法进行。"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，修改无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Dim msgboxresult
        msgboxresult = MsgBox("您是否确定要修改该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
        If msgboxresult = MsgBoxResult.Yes Then
            If Me.ZHComboBox.Text = "" Then
                Dim msg As String = "账户不能为空"
                MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            If Me.PriceTextBox.Text = "" Then
                Dim msg As String = "退款金额不能为空"
                MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            If Not IsNumeric(Me.PriceTextBox.Text) Then
                Dim msg As String = "类型错误"
                MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            If Me.GYSComboBox.Text = "" Then
                Dim msg As String = "供应商不能为空"
                MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            If Me.JBRComboBox.Text = "" Then
                Dim msg As String = "经办人不能为空"
                MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            If Me.BMComboBox.Text = "" Then
                Dim msg As String = "部门不能为空"
                MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            ' Any exception, whether a concurrency error or not, is shown and ends the handler
            ' with the edit buttons still visible, so the user can retry or cancel.
            Try
                ' Updates the row whose ID is the last argument and also writes LXRTextBox, which
                ' the insert leaves out. The grid is then narrowed to this slip by its number.
                Me.TKDTableAdapter.UpdateQuery(Me.BHTextBox.Text, Me.GLDDTextBox.Text, Me.DateOnDateTimePicker.Value, Me.GYSComboBox.Text, Me.LXRTextBox.Text, Me.PhoneTextBox.Text, Me.PriceTextBox.Text, Me.BMComboBox.Text, Me.JBRComboBox.Text, Me.DescriTextBox.Text, Me.TKDIDTextBox.Text)
                Me.TKDTableAdapter.FillBy(Me.DrabeDexDataSet4.TKD, Me.BHTextBox.Text)

            Catch exp1 As DBConcurrencyException
                MsgBox(exp1.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            Catch exp2 As Exception
                MsgBox(exp2.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            End Try
            MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
            Me.Button3.Visible = False
            Me.Button4.Visible = False
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Inserts a new slip after the number check, the confirmation, and the same field checks as
    ''' editing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.BHTextBox.Text = "" Then
            Dim msg As String = "退款单号不能为空。"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim msgboxresult
        msgboxresult = MsgBox("您是否确定要添加该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
        If msgboxresult = MsgBoxResult.Yes Then
            If Me.ZHComboBox.Text = "" Then
                Dim msg As String = "账户不能为空"
                MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            If Me.PriceTextBox.Text = "" Then
                Dim msg As String = "退款金额不能为空"
                MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            If Not IsNumeric(Me.PriceTextBox.Text) Then
                Dim msg As String = "类型错误"
                MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            If Me.GYSComboBox.Text = "" Then
                Dim msg As String = "供应商不能为空"
                MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            If Me.JBRComboBox.Text = "" Then
                Dim msg As String = "经办人不能为空"
                MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            If Me.BMComboBox.Text = "" Then
                Dim msg As String = "部门不能为空"
                MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            Try
                ' No status or contact is passed here, and the whole table is reloaded afterwards
                ' instead of just this slip.
                Me.TKDTableAdapter.InsertQuery(Me.BHTextBox.Text, Me.GLDDTextBox.Text, Me.DateOnDateTimePicker.Value, Me.GYSComboBox.Text, Me.PhoneTextBox.Text, Me.PriceTextBox.Text, Me.BMComboBox.Text, Me.JBRComboBox.Text, Me.DescriTextBox.Text)

                Me.TKDTableAdapter.Fill(Me.DrabeDexDataSet4.TKD)
            Catch exp1 As DBConcurrencyException
                MsgBox(exp1.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            Catch exp2 As Exception
                MsgBox(exp2.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            End Try
            MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
            ' Leaving add mode locks the price box again, the same state that cancelling with
            ' Button2 leaves.
            Me.Button1.Visible = False
            Me.Button2.Visible = False
            Me.PriceTextBox.Enabled = False

        Else
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Drops the on-screen edits by refetching the slip by its number BH. Nothing was written,
    ''' because only Button4 saves.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Button3.Visible = False
        Me.Button4.Visible = False
        Me.TKDTableAdapter.FillBy(Me.DrabeDexDataSet4.TKD, Me.BHTextBox.Text)

    End Sub

    ''' <summary>
    ''' Cancelling an add writes nothing; it locks the price box again and reloads the full table.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.PriceTextBox.Enabled = False
        Me.TKDTableAdapter.Fill(Me.DrabeDexDataSet4.TKD)

    End Sub

    ''' <summary>
    ''' Runs the query chosen in ToolStripComboBox1 with the text in ToolStripTextBox1. Apart from
    ''' 显示全部, an empty search text leaves the grid as it was, and so does a choice that matches none
    ''' of the cases.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "显示全部" Then Me.TKDTableAdapter.Fill(Me.DrabeDexDataSet4.TKD)
        If ToolStripComboBox1.Text = "退款单编号" Then If Not ToolStripTextBox1.Text = "" Then Me.TKDTableAdapter.FillBy(Me.DrabeDexDataSet4.TKD, ToolStripTextBox1.Text)
        If ToolStripComboBox1.Text = "供应商" Then If Not ToolStripTextBox1.Text = "" Then Me.TKDTableAdapter.FillByGYS(Me.DrabeDexDataSet4.TKD, ToolStripTextBox1.Text)
        If ToolStripComboBox1.Text = "状态" Then If Not ToolStripTextBox1.Text = "" Then Me.TKDTableAdapter.FillBySTATUS(Me.DrabeDexDataSet4.TKD, ToolStripTextBox1.Text)
        If ToolStripComboBox1.Text = "经办人" Then If Not ToolStripTextBox1.Text = "" Then Me.TKDTableAdapter.FillByJBR(Me.DrabeDexDataSet4.TKD, ToolStripTextBox1.Text)
        If ToolStripComboBox1.Text = "部门" Then If Not ToolStripTextBox1.Text = "" Then Me.TKDTableAdapter.FillByBM(Me.DrabeDexDataSet4.TKD, ToolStripTextBox1.Text)
        If ToolStripComboBox1.Text = "账户" Then If Not ToolStripTextBox1.Text = "" Then Me.TKDTableAdapter.FillByZH(Me.DrabeDexDataSet4.TKD, ToolStripTextBox1.Text)
        If ToolStripComboBox1.Text = "退款时间" Then
            Dim myDateTime As Date
            ' Empty or unparsable text fails TryParse and returns here with focus on the box, so
            ' the empty check below only sees text that parsed. The queries receive the typed
            ' text, not the parsed Date.
            If DateTime.TryParse(Me.ToolStripTextBox1.Text, myDateTime) Then
            Else
                MessageBox.Show("时间格式错误 ")
                ToolStripTextBox1.Focus()
                Exit Sub
            End If

            If Not ToolStripTextBox1.Text = "" Then
                ' ToolStripComboBox2 picks the comparison; a value matching none of the five
                ' operators runs no query.
                If ToolStripComboBox2.Text = "=" Then Me.TKDTableAdapter.FillBySJ(Me.DrabeDexDataSet4.TKD, ToolStripTextBox1.Text)
                If ToolStripComboBox2.Text = ">" Then Me.TKDTableAdapter.FillBySJD(Me.DrabeDexDataSet4.TKD, ToolStripTextBox1.Text)
                If ToolStripComboBox2.Text = "<" Then Me.TKDTableAdapter.FillBySJX(Me.DrabeDexDataSet4.TKD, ToolStripTextBox1.Text)
                If ToolStripComboBox2.Text = "<=" Then Me.TKDTableAdapter.FillBySJXD(Me.DrabeDexDataSet4.TKD, ToolStripTextBox1.Text)
                If ToolStripComboBox2.Text = ">=" Then Me.TKDTableAdapter.FillBySJDD(Me.DrabeDexDataSet4.TKD, ToolStripTextBox1.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prints the grid as it stands, so the printout holds whatever rows the last search or refresh
    ''' loaded.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Me.DgVprint1.Alignment = StringAlignment.Center
        Me.DgVprint1.MainTitle = "退款单明细表"
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.VB
        Me.DgVprint1.Print(Me.TKDDataGridView, False)
    End Sub
End Class
