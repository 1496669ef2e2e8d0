''' <summary>
''' Keeps CGDD header records in DrabeDexDataSet3, together with their CGDDNR line rows. It also
''' moves a record's status between 未审核 and 审核, and refuses edits and deletes while the status reads
''' 审核 or 到货. Toolbar buttons start an action such as new, edit, approve, revoke, delete, search or
''' print. Two pairs of plain buttons then finish a new entry or an edit, and only the pair for the
''' current action is shown. Header writes go through CGDDTableAdapter queries and then refill the
''' grid. The line grid follows whatever number BHTextBox holds, because it is refetched on every
''' change of that box. Approval, revocation and deletion also write GYSXZ and YFD rows, matched
''' through DYSQDBHTextBox and YFDHTextBox, so those boxes must still hold the values the record was
''' created with.
''' </summary>
Public Class frmCGDD
    ''' <summary>
    ''' Maps a permission number to toolbar buttons: 25 new, 26 edit (修改 and the lines' 新建), 28
    ''' both approve and revoke, 29 report, 30 delete. Any other number, 27 included, disables nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        If i = 25 Then
            ToolStripButton1.Enabled = False
        End If
        If i = 26 Then
            ToolStripButton2.Enabled = False
            ToolStripButton4.Enabled = False
        End If
        If i = 28 Then
            ToolStripButton6.Enabled = False
            ToolStripButton7.Enabled = False
        End If
        If i = 29 Then
            ToolStripButton3.Enabled = False
        End If
        If i = 30 Then
            ToolStripButton8.Enabled = False
        End If

    End Sub

    Private Sub frmCGDD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each table is filled and its connection closed before the next. CGDDNR comes last,
        ' queried with whatever number BHTextBox holds once the other tables are loaded.
        Me.YFDTableAdapter.Fill(Me.DrabeDexDataSet3.YFD)
        Me.YFDTableAdapter.Connection.Close()
        Me.GYSXZTableAdapter.Fill(Me.DrabeDexDataSet3.GYSXZ)
        Me.GYSXZTableAdapter.Connection.Close()
        Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
        Me.CGDDTableAdapter.Connection.Close()
        Me.CGDDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.CGDDNR, Me.BHTextBox.Text)
        Me.CGDDNRTableAdapter.Connection.Close()
        ' The combo lists are filled before the permission checks. Each helper clears its combo
        ' first, so calling one again does not duplicate entries.
        Call CGLX()
        Call Em()
        Call GYS()
        Call BM()
        Call FKFS()
        Call CK()

        ' GetPo receives the text of frmMain's fifth status label and runs before the loop, so
        ' every TestPower check comes after it.
        Call GetPo(frmMain.ToolStripStatusLabel5.Text)
        Dim i As Integer
        ' Numbers 25 to 30 are each checked once, and a False result hands the number to
        ' DisableMenu. Nothing in this form turns a disabled button back on.
        For i = 25 To 30
            If TestPower(i) = False Then
                DisableMenu(i)
            End If
        Next

    End Sub

    Private Sub JHFSLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The For Each casts each item from ShowCK to CK and adds its MC text, so an item of another
    ''' type raises InvalidCastException. Only the drop-down list is set, so the combo's Text can
    ''' still hold a value not in it.
    ''' </summary>
    Sub CK()
        CKComboBox.Items.Clear()
        Dim max1 As New eCommDBCall
        Dim col1 As Collection
        Dim em1 As CK
        col1 = max1.ShowCK
        For Each em1 In col1
            CKComboBox.Items.Add(em1.MC)
        Next

    End Sub

    ''' <summary>
    ''' Same pattern as CK: fills LXComboBox from the MC of each CGLX item returned by ShowCGLX.
    ''' </summary>
    Sub CGLX()
        LXComboBox.Items.Clear()
        Dim max1 As New eCommDBCall
        Dim col1 As Collection
        Dim em1 As CGLX
        col1 = max1.ShowCGLX
        For Each em1 In col1
            LXComboBox.Items.Add(em1.MC)
        Next

    End Sub

    ''' <summary>
    ''' Unlike the other helpers, this one adds EmployeeName rather than MC.
    ''' </summary>
    Sub Em()
        EmployeeComboBox.Items.Clear()
        Dim max1 As New eCommDBCall
        Dim col1 As Collection
        Dim em1 As Employee
        col1 = max1.ShowEmployee
        For Each em1 In col1
            EmployeeComboBox.Items.Add(em1.EmployeeName)
        Next

    End Sub

    ''' <summary>
    ''' GYSComboBox must not be empty when either save handler runs, so this list supplies the
    ''' values those checks expect.
    ''' </summary>
    Sub GYS()
        GYSComboBox.Items.Clear()
        Dim max1 As New eCommDBCall
        Dim col1 As Collection
        Dim em1 As GYS
        col1 = max1.ShowGYS
        For Each em1 In col1
            GYSComboBox.Items.Add(em1.MC)
        Next

    End Sub

    Sub BM()
        BMComboBox.Items.Clear()
        Dim max1 As New eCommDBCall
        Dim col1 As Collection
        Dim em1 As BM
        col1 = max1.ShowBM
        For Each em1 In col1
            BMComboBox.Items.Add(em1.MC)
        Next
    End Sub

    ''' <summary>
    ''' The method name and the combo differ here: FKFS fills ZFFSComboBox from ShowZFFS.
    ''' </summary>
    Sub FKFS()
        ZFFSComboBox.Items.Clear()
        Dim max1 As New eCommDBCall
        Dim col1 As Collection
        Dim em1 As ZFFS
        col1 = max1.ShowZFFS
        For Each em1 In col1
            ZFFSComboBox.Items.Add(em1.MC)
        Next

    End Sub


    ''' <summary>
    ''' Blanks the header fields for a new record. Clearing BHTextBox fires BHTextBox_TextChanged_1,
    ''' which refetches the lines for an empty number. StatusTextBox, YFDHTextBox and both date
    ''' pickers keep their values; ToolStripButton1 sets YFDHTextBox and DateOnDateTimePicker right
    ''' after calling this.
    ''' </summary>
    Private Sub QK()
        HTBHTextBox.Text = ""
        CGDDIDTextBox.Text = ""
        BHTextBox.Text = ""
        CKComboBox.Text = ""
        GYSComboBox.Text = ""
        AddressTextBox.Text = ""
        PhoneTextBox.Text = ""
        JHFSComboBox.Text = ""
        JHAddressTextBox.Text = ""
        FKYDTextBox.Text = ""
        ZFFSComboBox.Text = ""
        JSFSComboBox.Text = ""
        SFKPComboBox.Text = ""
        FPLXComboBox.Text = ""
        ' The Double 0.0 converts to the string "0", so a new record starts with a price that
        ' passes both the empty check and IsNumeric.
        PriceTextBox.Text = 0.0
        EmployeeComboBox.Text = ""
        BMComboBox.Text = ""
        LXComboBox.Text = ""
        DescriTextBox.Text = ""
        DYSQDBHTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' Starts a new record. Button1 and Button2 save and cancel new entries, while Button3 and
    ''' Button4 do the same for edits, so only the new-entry pair is shown.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Call QK()

        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = True
        ' The number is "CGDD" followed by the zero-padded date and time.
        BHTextBox.Text = "CGDD" & Now.ToString("yyyyMMddHHmmss")
        ' Uses the same format with a "YFD" prefix, from a second read of the clock. The save
        ' handler passes this number to InsertQuery, approval inserts a YFD row under it, and
        ' revocation deletes by it.
        YFDHTextBox.Text = "YFD" & Now.ToString("yyyyMMddHHmmss")
        DateOnDateTimePicker.Value = Today

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The checks run in order: order number, empty price, then non-numeric price. The
        ' IsNumeric check is what lets CDec below accept the text.
        If BHTextBox.Text = "" Then
            Dim s As String
            s = "订单编号不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If PriceTextBox.Text = "" Then
            Dim s As String
            s = "合同金额不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If IsNumeric(PriceTextBox.Text) = False Then
            Dim s As String
            s = "类型错误"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try
            ' The insert takes YFDHTextBox.Text but no status and no ID, unlike UpdateQuery.
            CGDDTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CKComboBox.Text, EmployeeComboBox.Text, BMComboBox.Text, GYSComboBox.Text, AddressTextBox.Text, HTBHTextBox.Text, PhoneTextBox.Text, JHFSComboBox.Text, JHSJDateTimePicker.Value, JHAddressTextBox.Text, FKYDTextBox.Text, ZFFSComboBox.Text, SFKPComboBox.Text, FPLXComboBox.Text, JSFSComboBox.Text, CDec(PriceTextBox.Text), DescriTextBox.Text, DYSQDBHTextBox.Text, YFDHTextBox.Text)
            ' FillBy with the new number narrows the grid to that one record.
            Me.CGDDTableAdapter.FillBy(Me.DrabeDexDataSet3.CGDD, BHTextBox.Text)
            CGDDTableAdapter.Connection.Close()
        Catch ex1 As System.Data.DBConcurrencyException
            MsgBox(ex1.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex2 As System.Exception
            MsgBox(ex2.Message, MsgBoxStyle.Exclamation, "提示")
        End Try

        Dim s4 As String
        s4 = "记录已经成功添加"
        MsgBox(s4, MsgBoxStyle.Exclamation, "提示 ")
        Button1.Visible = False
        Button2.Visible = False

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        frmGYSXD.Show()

    End Sub

    Private Sub PriceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriceTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' An empty box also fails IsNumeric and gets the error icon. Setting an empty message clears
    ''' the icon.
    ''' </summary>
    Private Sub PriceTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles PriceTextBox.Validated
        If IsNumeric(PriceTextBox.Text) = False Then
            Me.ErrorProvider1.SetError(PriceTextBox, "请输入数字")
            Exit Sub
        End If
        Me.ErrorProvider1.SetError(PriceTextBox, "")
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        ' Trim lets a padded value such as "审核 " still match. Any other status, blank or 未审核
        ' included, lets editing begin.
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，修改无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Trim(StatusTextBox.Text) = "到货" Then
            MsgBox("该单已经到货，修改无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Shows the edit save and cancel pair and hides the new-entry pair. Button5 stays
        ' available to open frmGYSXD.
        Button3.Visible = True
        Button4.Visible = True
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = True

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If BHTextBox.Text = "" Then
            Dim s As String
            s = "订单编号不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If PriceTextBox.Text = "" Then
            Dim s As String
            s = "合同金额不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If IsNumeric(PriceTextBox.Text) = False Then
            Dim s As String
            s = "类型错误"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try
            ' UpdateQuery takes StatusTextBox.Text, so the status is written back as shown on
            ' screen. Its final argument is the numeric ID from CGDDIDTextBox.
            CGDDTableAdapter.UpdateQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CKComboBox.Text, EmployeeComboBox.Text, BMComboBox.Text, StatusTextBox.Text, GYSComboBox.Text, AddressTextBox.Text, HTBHTextBox.Text, PhoneTextBox.Text, JHFSComboBox.Text, JHSJDateTimePicker.Value, JHAddressTextBox.Text, FKYDTextBox.Text, ZFFSComboBox.Text, SFKPComboBox.Text, FPLXComboBox.Text, JSFSComboBox.Text, CDec(PriceTextBox.Text), DescriTextBox.Text, DYSQDBHTextBox.Text, CInt(CGDDIDTextBox.Text))
            Me.CGDDTableAdapter.FillBy(Me.DrabeDexDataSet3.CGDD, BHTextBox.Text)
            CGDDTableAdapter.Connection.Close()
        Catch ex1 As System.Data.DBConcurrencyException
            MsgBox(ex1.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex2 As System.Exception
            MsgBox(ex2.Message, MsgBoxStyle.Exclamation, "提示")
        End Try

        Dim s4 As String
        s4 = "记录已经成功修改"
        MsgBox(s4, MsgBoxStyle.Exclamation, "提示 ")
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False

    End Sub


    Private Sub CGDDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub


    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click

        Me.Close()

    End Sub


    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.CGDDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.CGDDNR, Me.BHTextBox.Text)
        Me.CGDDNRTableAdapter.Connection.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
        CGDDTableAdapter.Connection.Close()
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        frmGYSXD.Show()

    End Sub

    ''' <summary>
    ''' Opening the selection form also switches to the edit save and cancel buttons, so it is
    ''' refused for the same statuses as 修改.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click

        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，修改无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Trim(StatusTextBox.Text) = "到货" Then
            MsgBox("该单已经到货，修改无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Button3.Visible = True
        Button4.Visible = True
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = True

        ' frmGYSXD is the form's default instance, so repeated clicks show the same window rather
        ' than new ones.
        frmGYSXD.Show()

    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click

        ' Refreshes the line grid by hand for the current number.
        Me.CGDDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.CGDDNR, Me.BHTextBox.Text)
        Me.CGDDNRTableAdapter.Connection.Close()

    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click


    End Sub

    Private Sub Button5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.GotFocus

        ' Reloads the lines whenever Button5 takes focus. A mouse click focuses the button before
        ' its Click handler opens frmGYSXD.
        Me.CGDDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.CGDDNR, Me.BHTextBox.Text)
        Me.CGDDNRTableAdapter.Connection.Close()

    End Sub
    Private Sub BHTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        ' TextChanged fires on every change. Each keystroke in BHTextBox, and each assignment from
        ' QK or ToolStripButton1, refetches the lines for the new value.
        Me.CGDDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.CGDDNR, Me.BHTextBox.Text)
        Me.CGDDNRTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Saves an edit. The checks run top to bottom and stop at the first failure. The combo checks
    ''' also move focus to the empty box; the price checks do not.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        If BHTextBox.Text = "" Then
            Dim s As String
            s = "订单编号不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If LXComboBox.Text = "" Then
            Dim s As String
            s = "采购类型不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            LXComboBox.Focus()
            Exit Sub
        End If

        If GYSComboBox.Text = "" Then
            Dim s As String
            s = "供应商不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            GYSComboBox.Focus()
            Exit Sub
        End If

        If EmployeeComboBox.Text = "" Then
            Dim s As String
            s = "经办人不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            EmployeeComboBox.Focus()
            Exit Sub
        End If

        If BMComboBox.Text = "" Then
            Dim s As String
            s = "部门不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            BMComboBox.Focus()
            Exit Sub
        End If

        If PriceTextBox.Text = "" Then
            Dim s As String
            s = "合同金额不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If IsNumeric(PriceTextBox.Text) = False Then
            Dim s As String
            s = "类型错误"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try
            ' An empty or non-numeric CGDDIDTextBox makes CInt throw here, inside the Try, so the
            ' general handler catches it. Both handlers exit before the success message, which
            ' leaves the edit buttons visible for another try.
            CGDDTableAdapter.UpdateQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CKComboBox.Text, EmployeeComboBox.Text, BMComboBox.Text, StatusTextBox.Text, GYSComboBox.Text, AddressTextBox.Text, HTBHTextBox.Text, PhoneTextBox.Text, JHFSComboBox.Text, JHSJDateTimePicker.Value, JHAddressTextBox.Text, FKYDTextBox.Text, ZFFSComboBox.Text, SFKPComboBox.Text, FPLXComboBox.Text, JSFSComboBox.Text, CDec(PriceTextBox.Text), DescriTextBox.Text, DYSQDBHTextBox.Text, CInt(CGDDIDTextBox.Text))
            Me.CGDDTableAdapter.FillBy(Me.DrabeDexDataSet3.CGDD, BHTextBox.Text)
            CGDDTableAdapter.Connection.Close()
        Catch ex1 As System.Data.DBConcurrencyException
            MsgBox(ex1.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex2 As System.Exception
            MsgBox(ex2.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try

        Dim s4 As String
        s4 = "记录已经成功修改"
        MsgBox(s4, MsgBoxStyle.Exclamation, "提示 ")
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click

        Dim i As Integer
        Dim GYSBH As String

        ' An empty ID means no record is loaded, so there is nothing to delete.
        If CGDDIDTextBox.Text = "" Then
            Dim s As String
            s = "内容为空！删除无法进行。"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Trim(StatusTextBox.Text) = "到货" Then
            MsgBox("该单已经到货，删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Dim result As MsgBoxResult
        ' DefaultButton2 makes No the default, so pressing Enter cancels the delete.
        result = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示")
        If result = MsgBoxResult.Yes Then
            ' Each line's column 8 (the ninth cell) goes to XDFH while the grid still shows the
            ' lines, before they are deleted below.
            For i = 0 To CGDDNRDataGridView.RowCount - 1
                GYSBH = CGDDNRDataGridView.Rows(i).Cells(8).Value
                GYSXZTableAdapter.XDFH(GYSBH)
            Next
            ' Sets the GYSXZ record matched by DYSQDBHTextBox back to 审核, the same value
            ' revocation writes in place of the 已下单 that approval sets.
            GYSXZTableAdapter.UpdateQuery1("审核", Me.DYSQDBHTextBox.Text)

            '删除内容
            Me.CGDDNRTableAdapter.DeleteQueryBH(Me.BHTextBox.Text)
            '删除采购订单
            Me.CGDDTableAdapter.DeleteQuery(CInt(Me.CGDDIDTextBox.Text))
            ' Reloads every record rather than filtering by the number just deleted.
            Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
            CGDDTableAdapter.Connection.Close()
        Else

        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click

        If CGDDIDTextBox.Text = "" Then
            Dim s As String
            s = "内容为空！审核无法进行。"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' Approval goes ahead only when the status is neither 审核 nor 到货, for example 未审核 as
        ' revocation leaves it.
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Trim(StatusTextBox.Text) = "到货" Then
            MsgBox("该单已经到货。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Dim result As MsgBoxResult
        result = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示")
        ' On Yes, three writes follow in order. The GYSXZ record for DYSQDBHTextBox becomes 已下单.
        ' The record becomes 审核 by its ID. A YFD row is inserted under YFDHTextBox's number,
        ' carrying the form's fields, PriceTextBox as a decimal and BHTextBox as the last
        ' argument. ToolStripButton7 reverses each of these.
        If result = MsgBoxResult.Yes Then
            '更新询价记录
            GYSXZTableAdapter.UpdateQuery1("已下单", Me.DYSQDBHTextBox.Text)
            '更新采购订单
            Me.CGDDTableAdapter.SH("审核", CInt(Me.CGDDIDTextBox.Text))
            '新增一笔应付单
            Me.YFDTableAdapter.InsertQuery(YFDHTextBox.Text, LXComboBox.Text, DateOnDateTimePicker.Value, GYSComboBox.Text, LXComboBox.Text, PhoneTextBox.Text, ZFFSComboBox.Text, DateOnDateTimePicker.Value, SFKPComboBox.Text, FPLXComboBox.Text, JSFSComboBox.Text, EmployeeComboBox.Text, BMComboBox.Text, DescriTextBox.Text, CDec(PriceTextBox.Text), BHTextBox.Text)
            Me.CGDDTableAdapter.FillBy(Me.DrabeDexDataSet3.CGDD, BHTextBox.Text)
            CGDDTableAdapter.Connection.Close()
        Else

        End If
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click

        If CGDDIDTextBox.Text = "" Then
            Dim s As String
            s = "内容为空！撤销审核无法进行。"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' Revocation is refused for 未审核 and 到货; any other status, 审核 or blank included, goes
        ' ahead.
        If Trim(StatusTextBox.Text) = "未审核" Then
            MsgBox("该单未审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Trim(StatusTextBox.Text) = "到货" Then
            MsgBox("该单已经到货。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Dim result As MsgBoxResult
        result = MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示")
        ' Undoes approval step by step: GYSXZ back to 审核, the record back to 未审核, then the YFD row
        ' deleted by YFDHTextBox. That box must still hold the number that was inserted on
        ' approval.
        If result = MsgBoxResult.Yes Then
            '更新询价记录
            GYSXZTableAdapter.UpdateQuery1("审核", Me.DYSQDBHTextBox.Text)
            '更新采购订单
            Me.CGDDTableAdapter.SH("未审核", CInt(Me.CGDDIDTextBox.Text))
            Me.CGDDTableAdapter.FillBy(Me.DrabeDexDataSet3.CGDD, BHTextBox.Text)
            '删除应付单
            Me.YFDTableAdapter.DeleteQueryBH(Me.YFDHTextBox.Text)
            CGDDTableAdapter.Connection.Close()
            YFDTableAdapter.Connection.Close()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Saves a new record with the same checks as Button4_Click_1. A failed insert exits before the
    ''' success message, so the save and cancel buttons stay visible.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If BHTextBox.Text = "" Then
            Dim s As String
            s = "订单编号不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If LXComboBox.Text = "" Then
            Dim s As String
            s = "采购类型不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            LXComboBox.Focus()
            Exit Sub
        End If

        If GYSComboBox.Text = "" Then
            Dim s As String
            s = "供应商不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            GYSComboBox.Focus()
            Exit Sub
        End If

        If EmployeeComboBox.Text = "" Then
            Dim s As String
            s = "经办人不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            EmployeeComboBox.Focus()
            Exit Sub
        End If

        If BMComboBox.Text = "" Then
            Dim s As String
            s = "部门不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            BMComboBox.Focus()
            Exit Sub
        End If

        If PriceTextBox.Text = "" Then
            Dim s As String
            s = "合同金额不能为空"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If IsNumeric(PriceTextBox.Text) = False Then
            Dim s As String
            s = "类型错误"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try
            CGDDTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CKComboBox.Text, EmployeeComboBox.Text, BMComboBox.Text, GYSComboBox.Text, AddressTextBox.Text, HTBHTextBox.Text, PhoneTextBox.Text, JHFSComboBox.Text, JHSJDateTimePicker.Value, JHAddressTextBox.Text, FKYDTextBox.Text, ZFFSComboBox.Text, SFKPComboBox.Text, FPLXComboBox.Text, JSFSComboBox.Text, CDec(PriceTextBox.Text), DescriTextBox.Text, DYSQDBHTextBox.Text, YFDHTextBox.Text)
            ' Narrows the grid to the record just written, found by its number.
            Me.CGDDTableAdapter.FillBy(Me.DrabeDexDataSet3.CGDD, BHTextBox.Text)
            CGDDTableAdapter.Connection.Close()
        Catch ex1 As System.Data.DBConcurrencyException
            MsgBox(ex1.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex2 As System.Exception
            MsgBox(ex2.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try

        Dim s4 As String
        s4 = "记录已经成功添加"
        MsgBox(s4, MsgBoxStyle.Exclamation, "提示 ")
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False

    End Sub

    ''' <summary>
    ''' Cancels a new record. Each displayed line's column 8 goes to XDFH, and the lines stored
    ''' under the order number are deleted.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        Dim BH, MC, SL, DJ, GG, JLDW As String
        Dim J As Decimal
        Dim i As Integer

        J = 0
        For i = 0 To CGDDNRDataGridView.RowCount - 1
            BH = CGDDNRDataGridView.Rows(i).Cells(2).Value
            MC = CGDDNRDataGridView.Rows(i).Cells(3).Value
            SL = CGDDNRDataGridView.Rows(i).Cells(4).Value
            DJ = CGDDNRDataGridView.Rows(i).Cells(5).Value
            GG = CGDDNRDataGridView.Rows(i).Cells(6).Value
            JLDW = CGDDNRDataGridView.Rows(i).Cells(7).Value

            ' SL and DJ are strings that VB converts for the multiplication: SL "3" and DJ "2.5"
            ' add 7.5 to J. A blank or non-numeric cell raises InvalidCastException here.
            J = J + SL * DJ
            ' The same number is deleted on every pass. The grid is not refilled inside the loop,
            ' so every displayed row is still visited for XDFH after the first pass has removed
            ' the stored lines.
            CGDDNRTableAdapter.DeleteQueryBH(Me.BHTextBox.Text)
            Me.GYSXZTableAdapter.XDFH(CGDDNRDataGridView.Rows(i).Cells(8).Value)
        Next

        ' Reloads the full record list once the lines are gone.
        CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
        CGDDTableAdapter.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False

    End Sub

    Private Sub CGDDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Even row indexes (0, 2, 4…) get AntiqueWhite and odd ones PowderBlue; the colour is set per
    ''' cell as it is formatted.
    ''' </summary>
    Private Sub CGDDNRDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGDDNRDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else : e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CGDDNRDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGDDNRDataGridView.CellContentClick

    End Sub

    Private Sub CGDDDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGDDDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Same striping as the line grid, applied to the record grid.
    ''' </summary>
    Private Sub CGDDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGDDDataGridView.CellFormatting

        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else : e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        ' At most one branch matches the combo text. Apart from 显示全部, an empty search box leaves
        ' the grid as it was.
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
            CGDDTableAdapter.Connection.Close()
        End If
        ' Each filter passes the typed text to its own FillBy query, so whether the match is exact
        ' or partial depends on that query.
        If ToolStripComboBox1.Text = "采购订单号" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CGDDTableAdapter.FillBy(Me.DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text)
                CGDDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "合同编号" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CGDDTableAdapter.FillByHTBH(Me.DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text)
                CGDDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "关联采购申请单号" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CGDDTableAdapter.FillBySQD(Me.DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text)
                CGDDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "采购类型" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CGDDTableAdapter.FillByLX(Me.DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text)
                CGDDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "供应商" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CGDDTableAdapter.FillByGYS(Me.DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text)
                CGDDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "仓库" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CGDDTableAdapter.FillByCK(Me.DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text)
                CGDDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "状态" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CGDDTableAdapter.FillByStatus(Me.DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text)
                CGDDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "经办人" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CGDDTableAdapter.FillByJBR(Me.DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text)
                CGDDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "部门" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CGDDTableAdapter.FillByBM(Me.DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text)
                CGDDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "订购时间" Then
            Dim dt As DateTime
            If DateTime.TryParse(ToolStripTextBox1.Text, dt) Then

            Else
                MessageBox.Show("时间格式错误 ")
                ToolStripTextBox1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prints the chosen rows of the record grid, not the line grid, under a centred title.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "采购订单明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.选中行打印
        DgVprint1.Print(CGDDDataGridView, False)

    End Sub

    Private Sub LXComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LXComboBox.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Cancels an edit by reloading the full record list from the database instead of saving the
    ''' typed values.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Me.CGDDTableAdapter.Fill(Me.DrabeDexDataSet3.CGDD)
        CGDDTableAdapter.Connection.Close()
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False

    End Sub
End Class
