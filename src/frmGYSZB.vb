''' <summary>
''' Maintains supplier-selection records: it lists them in a grid from the GYSXZ table of
''' DrabeDexDataSet3 and lets the user add, edit, delete, approve, revoke approval, search and print
''' them through GYSXZTableAdapter. Toolbar buttons start each action. Button1/Button2 confirm or
''' cancel an add, Button4/Button3 confirm or cancel an edit, and Button5 opens frmGYSXZ as a
''' dialog. The trimmed text of StatusTextBox decides which actions are allowed: "审核" blocks edit,
''' delete and approve, "已下单" blocks everything that changes a record, and "未审核" blocks revoking.
''' Approving or revoking also rewrites the CGXJD row found by XJDBHTextBox. Every adapter query
''' here is followed by closing that adapter's connection, and a successful change refills the grid.
''' </summary>
Public Class frmGYSZB

    ''' <summary>
    ''' Maps a numeric code to the toolbar buttons it turns off. For example, 16 disables both
    ''' approve (6) and revoke (7), and 18 disables delete (8). Case 15 matches but disables
    ''' nothing, and any value outside 13–18 leaves every button as it is.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 13
                Me.ToolStripButton1.Enabled = False
            Case 14
                Me.ToolStripButton2.Enabled = False
            Case 15
            Case 16
                Me.ToolStripButton6.Enabled = False
                Me.ToolStripButton7.Enabled = False
            Case 17
                Me.ToolStripButton3.Enabled = False
            Case 18
                Me.ToolStripButton8.Enabled = False
        End Select
    End Sub


    ''' <summary>
    ''' Loads CGXJD, DataTable1 (through its FillBy query) and GYSXZ, closing each adapter's
    ''' connection in turn. It then fills the handler and reviewer drop-downs from the employee
    ''' list.
    ''' </summary>
    Private Sub frmGYSZB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CGXJDTableAdapter.Fill(Me.DrabeDexDataSet3.CGXJD)
        Me.CGXJDTableAdapter.Connection.Close()
        Me.DataTable1TableAdapter.FillBy(Me.DrabeDexDataSet3.DataTable1)
        Me.DataTable1TableAdapter.Connection.Close()

        Me.GYSXZTableAdapter.Fill(Me.DrabeDexDataSet3.GYSXZ)
        Me.GYSXZTableAdapter.Connection.Close()
        '经办人
        Em()
        '审核人
        SHR()
    End Sub

    ''' <summary>
    ''' Starts a new record: it blanks the fields, shows the add confirm/cancel pair and the picker
    ''' button, hides the edit pair, sets today's date and builds a number from the current local
    ''' time.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Call QK()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = True

        DateOnDateTimePicker.Value = Today
        ' The number is "GYSXD" followed by 14 digits (year, month, day, hour, minute, second), so
        ' two records started within the same second get the same number.
        BHTextBox.Text = "GYSXD" & System.DateTime.Now.ToString("yyyyMMddHHmmss")
    End Sub
    ''' <summary>
    ''' Clears the editable fields before an add. PriceTextBox gets the Double 0.0, which VB
    ''' converts to the text "0", so the empty-price check passes unless the user erases it. GuiG,
    ''' JLDW, Status and the ID box are not touched here.
    ''' </summary>
    Private Sub QK()
        BHTextBox.Text = ""
        SQDBHTextBox.Text = ""
        XJDBHTextBox.Text = ""
        GYSTextBox.Text = ""
        BMTextBox.Text = ""
        MCTextBox.Text = ""
        ShuLTextBox.Text = ""
        EmployeeComboBox.Text = ""
        SHRComboBox.Text = ""
        PriceTextBox.Text = 0.0
        DescriTextBox.Text = ""
    End Sub
    ''' <summary>
    ''' Rebuilds the handler list from eCommDBCall.ShowEmployee, adding each employee's name in
    ''' collection order. Clearing first keeps repeated calls from duplicating entries.
    ''' </summary>
    Public Sub Em()
        EmployeeComboBox.Items.Clear()
        Dim eComm As New eCommDBCall
        Dim CSEmployees As Collection = eComm.ShowEmployee()
        Dim Employeeiner As Employee
        For Each Employeeiner In CSEmployees
            EmployeeComboBox.Items.Add(Employeeiner.EmployeeName)
        Next
    End Sub
    ''' <summary>
    ''' Same as Em, but for the reviewer drop-down, with its own call to ShowEmployee.
    ''' </summary>
    Public Sub SHR()
        SHRComboBox.Items.Clear()
        Dim eComm As New eCommDBCall
        Dim CSEmployees As Collection = eComm.ShowEmployee()
        Dim Employeeiner As Employee
        For Each Employeeiner In CSEmployees
            SHRComboBox.Items.Add(Employeeiner.EmployeeName)
        Next
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MCTextBox.Text = "" Then
            MsgBox("物品名称不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If

        If GYSTextBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If


        If BMTextBox.Text = "" Then
            MsgBox("物品编码不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If

        If MCTextBox.Text = "" Then
            MsgBox("物品名称不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If

        If PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If

        If EmployeeComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If


        Try
            Me.GYSXZTableAdapter.InsertQuery(BHTextBox.Text, SQDBHTextBox.Text, XJDBHTextBox.Text, GYSTextBox.Text, BMTextBox.Text, MCTextBox.Text, PriceTextBox.Text, DateOnDateTimePicker.Value, ShuLTextBox.Text, EmployeeComboBox.Text, SHRComboBox.Text, DescriTextBox.Text, GuiGTextBox.Text, JLDWTextBox.Text)
            Me.GYSXZTableAdapter.Fill(Me.DrabeDexDataSet3.GYSXZ)
            Me.GYSXZTableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + vbOKOnly, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + vbOKOnly, "提示")
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmGYSXZ.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.GYSXZTableAdapter.Fill(Me.DrabeDexDataSet3.GYSXZ)
        Me.GYSXZTableAdapter.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False
    End Sub

    ''' <summary>
    ''' Enters edit mode only when the trimmed status is neither "审核" nor "已下单". It then shows the
    ''' edit confirm/cancel pair and the picker, and hides the add pair.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，修改无法进行。", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")

        Else
            If Trim(StatusTextBox.Text) = "已下单" Then
                MsgBox("该单已经下单，修改无法进行。", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Else
                Button3.Visible = True
                Button4.Visible = True
                Button1.Visible = False
                Button2.Visible = False
                Button5.Visible = True
            End If
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If MCTextBox.Text = "" Then
            MsgBox("物品名称不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If

        If GYSTextBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If


        If BMTextBox.Text = "" Then
            MsgBox("物品编码不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If

        If MCTextBox.Text = "" Then
            MsgBox("物品名称不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If
        If PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If
        If EmployeeComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If
        Try
            Me.GYSXZTableAdapter.UpdateQuery(BHTextBox.Text, SQDBHTextBox.Text, XJDBHTextBox.Text, _
            GYSTextBox.Text, BMTextBox.Text, MCTextBox.Text, PriceTextBox.Text, _
            DateOnDateTimePicker.Value, ShuLTextBox.Text, EmployeeComboBox.Text, SHRComboBox.Text, DescriTextBox.Text, StatusTextBox.Text, GYSXZIDTextBox.Text, GYSXZIDTextBox.Text)

        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + vbOKOnly, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + vbOKOnly, "提示")
        End Try
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub

    ''' <summary>
    ''' Deletes the current record after three gates: the status must not be "审核" or "已下单", the ID
    ''' box must not be empty, and the user must answer Yes.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，删除无法进行。", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")

        Else
            If Trim(StatusTextBox.Text) = "已下单" Then
                MsgBox("该单已经下单，删除无法进行。", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Else
                If GYSXZIDTextBox.Text = "" Then
                    Dim strinfo As String
                    strinfo = "内容为空！删除无法进行。"
                    MsgBox(strinfo, MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
                    Exit Sub
                End If

                ' DefaultButton2 makes No the default, so pressing Enter cancels. The Object
                ' result is compared with MsgBoxResult.Yes through late-bound conversion.
                Dim result As Object = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
                If (result = MsgBoxResult.Yes) Then
                    ' Deletes by the ID text, then refills the full table so the grid drops the
                    ' row.
                    Me.GYSXZTableAdapter.DeleteQuery(GYSXZIDTextBox.Text)
                    Me.GYSXZTableAdapter.Fill(Me.DrabeDexDataSet3.GYSXZ)
                    Me.GYSXZTableAdapter.Connection.Close()
                Else

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Approves the current record. It is blocked when the status is "审核" or "已下单", when the ID is
    ''' empty or when no reviewer is chosen, and it then asks for a Yes.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核。", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")

        Else
            If Trim(StatusTextBox.Text) = "已下单" Then
                MsgBox("该单已经下单，审核无法进行。", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Else
                If GYSXZIDTextBox.Text = "" Then
                    Dim strinfo As String
                    strinfo = "内容为空！审核无法进行。"
                    MsgBox(strinfo, MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
                    Exit Sub
                End If
                If SHRComboBox.Text = "" Then
                    Dim strinfo As String
                    strinfo = "审核人不能为空！审核无法进行。"
                    MsgBox(strinfo, MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
                    Exit Sub
                End If

                Dim result As Object = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
                If (result = MsgBoxResult.Yes) Then
                    ' Marks the linked CGXJD row (matched by XJDBH) as "已定" first, then sets this
                    ' record to "审核" with the reviewer name. The record ID is passed twice to SH,
                    ' matching that query's two ID parameters.
                    Me.CGXJDTableAdapter.UpdateQuery("已定", XJDBHTextBox.Text)  '审核
                    Me.GYSXZTableAdapter.SH("审核", SHRComboBox.Text, GYSXZIDTextBox.Text, GYSXZIDTextBox.Text)  '审核
                    Me.GYSXZTableAdapter.Fill(Me.DrabeDexDataSet3.GYSXZ)
                    Me.GYSXZTableAdapter.Connection.Close()
                Else

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Revokes approval. Only "未审核" and "已下单" block it, so any other status, including "审核",
    ''' proceeds. The empty-ID check runs before the "已下单" check, so an empty record reports missing
    ''' content even if its status says ordered.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If Trim(StatusTextBox.Text) = "未审核" Then
            MsgBox("该单未审核。", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")

        Else

            If GYSXZIDTextBox.Text = "" Then
                Dim strinfo As String
                strinfo = "内容为空！撤销审核无法进行。"
                MsgBox(strinfo, MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
                Exit Sub
            End If
            If Trim(StatusTextBox.Text) = "已下单" Then
                MsgBox("该单已经下单，撤销无法进行。", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Else
                If SHRComboBox.Text = "" Then
                    Dim strinfo As String
                    strinfo = "审核人不能为空！撤销审核无法进行。"
                    MsgBox(strinfo, MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
                    Exit Sub
                End If

                Dim result As Object = MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
                If (result = MsgBoxResult.Yes) Then
                    ' Reverses the approve step: the CGXJD row goes back to "审核" and this record
                    ' back to "未审核". A reviewer name is still required and is written with the
                    ' revert.
                    Me.CGXJDTableAdapter.UpdateQuery("审核", XJDBHTextBox.Text)  '撤销
                    Me.GYSXZTableAdapter.SH("未审核", SHRComboBox.Text, GYSXZIDTextBox.Text, GYSXZIDTextBox.Text)  '撤销
                    Me.GYSXZTableAdapter.Fill(Me.DrabeDexDataSet3.GYSXZ)
                    Me.GYSXZTableAdapter.Connection.Close()
                Else

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prints the grid through DgVprint1 with a centred title and the default print type.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "供应商选择明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.DefaultPrint
        DgVprint1.Print(GYSXZDataGridView, False)
    End Sub

    ''' <summary>
    ''' Refills GYSXZ according to the chosen search field, using the toolbar text as the filter
    ''' value. The six checks compare exact literal texts, so at most one runs. "显示全部" ignores the
    ''' text box, and any other combo text leaves the grid unchanged.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        If ToolStripComboBox1.Text = "显示全部" Then
            Me.GYSXZTableAdapter.Fill(Me.DrabeDexDataSet3.GYSXZ)
            Me.GYSXZTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "物品编码" Then
            Me.GYSXZTableAdapter.FillByBM(Me.DrabeDexDataSet3.GYSXZ, ToolStripTextBox1.Text)
            Me.GYSXZTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "供应商" Then
            Me.GYSXZTableAdapter.FillByGYS(Me.DrabeDexDataSet3.GYSXZ, ToolStripTextBox1.Text)
            Me.GYSXZTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "物品名称" Then
            Me.GYSXZTableAdapter.FillByMC(Me.DrabeDexDataSet3.GYSXZ, ToolStripTextBox1.Text)
            Me.GYSXZTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "经办人" Then
            Me.GYSXZTableAdapter.FillByEm(Me.DrabeDexDataSet3.GYSXZ, ToolStripTextBox1.Text)
            Me.GYSXZTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "状态" Then
            Me.GYSXZTableAdapter.FillBySTATUS(Me.DrabeDexDataSet3.GYSXZ, ToolStripTextBox1.Text)
            Me.GYSXZTableAdapter.Connection.Close()
        End If

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub GYSXZDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GYSXZDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Alternates row colours by index: even rows such as 0 and 2 get AntiqueWhite, and odd rows
    ''' such as 1 and 3 get PowderBlue. The colour is set on each formatting event, so it follows
    ''' the row's current position after sorting or filtering.
    ''' </summary>
    Private Sub GYSXZDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles GYSXZDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Shows frmGYSXZ modally through its default instance. This handler returns only after that
    ''' dialog closes.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        frmGYSXZ.ShowDialog()
    End Sub

    ''' <summary>
    ''' Confirms an add. It checks in order: name, supplier, code, price present, quantity numeric,
    ''' price numeric and handler present. The first failure shows a message and stops, and no
    ''' reviewer is required.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MCTextBox.Text = "" Then
            MsgBox("物品名称不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If

        If GYSTextBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If


        If BMTextBox.Text = "" Then
            MsgBox("物品编码不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If

        If MCTextBox.Text = "" Then
            MsgBox("物品名称不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If

        If PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If
        ' Empty or non-numeric quantity fails here. The focus moves to the quantity box so the
        ' user can correct it.
        If Not IsNumeric(ShuLTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            ShuLTextBox.Focus()
            Exit Sub
        End If

        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If

        If EmployeeComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If


        Try
            ' Only the code is trimmed before insert, while the edit path passes it untrimmed. The
            ' remaining text fields go to InsertQuery as typed, in the column order that query
            ' expects.
            Me.GYSXZTableAdapter.InsertQuery(BHTextBox.Text, SQDBHTextBox.Text, XJDBHTextBox.Text, GYSTextBox.Text, Trim(BMTextBox.Text), MCTextBox.Text, PriceTextBox.Text, DateOnDateTimePicker.Value, ShuLTextBox.Text, EmployeeComboBox.Text, SHRComboBox.Text, DescriTextBox.Text, GuiGTextBox.Text, JLDWTextBox.Text)
            Me.GYSXZTableAdapter.Fill(Me.DrabeDexDataSet3.GYSXZ)
            Me.GYSXZTableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + vbOKOnly, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + vbOKOnly, "提示")
            Exit Sub
        End Try
        ' Reached only when the insert and refill both succeeded. The add pair is then hidden,
        ' while Button5 stays visible.
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
        Button1.Visible = False
        Button2.Visible = False

    End Sub

    ''' <summary>
    ''' Cancels an add by reloading GYSXZ from the database, so the grid shows stored rows again. It
    ''' hides the add pair and the picker.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.GYSXZTableAdapter.Fill(Me.DrabeDexDataSet3.GYSXZ)
        Me.GYSXZTableAdapter.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False
    End Sub

    ''' <summary>
    ''' Confirms an edit with the same checks as the add path, except that quantity is not tested
    ''' for being numeric. The status is written back unchanged from StatusTextBox, so editing does
    ''' not alter approval state.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If MCTextBox.Text = "" Then
            MsgBox("物品名称不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If

        If GYSTextBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If


        If BMTextBox.Text = "" Then
            MsgBox("物品编码不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If

        If MCTextBox.Text = "" Then
            MsgBox("物品名称不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If
        If PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If
        If EmployeeComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If
        Try
            ' The ID appears twice, matching UpdateQuery's last two parameters. The refill and
            ' success message sit inside the Try, so after a failure the handler exits with the
            ' edit buttons still visible.
            Me.GYSXZTableAdapter.UpdateQuery(BHTextBox.Text, SQDBHTextBox.Text, XJDBHTextBox.Text, _
            GYSTextBox.Text, BMTextBox.Text, MCTextBox.Text, PriceTextBox.Text, _
            DateOnDateTimePicker.Value, ShuLTextBox.Text, EmployeeComboBox.Text, SHRComboBox.Text, DescriTextBox.Text, StatusTextBox.Text, GYSXZIDTextBox.Text, GYSXZIDTextBox.Text)
            Me.GYSXZTableAdapter.Fill(Me.DrabeDexDataSet3.GYSXZ)
            Me.GYSXZTableAdapter.Connection.Close()
            MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation + vbOKOnly, "提示 ")
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + vbOKOnly, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + vbOKOnly, "提示")
            Exit Sub
        End Try
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub

    ''' <summary>
    ''' Cancels an edit by hiding the edit pair and picker, then reloading GYSXZ so the grid shows
    ''' the stored values again instead of the typed ones.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        Me.GYSXZTableAdapter.Fill(Me.DrabeDexDataSet3.GYSXZ)
        Me.GYSXZTableAdapter.Connection.Close()
    End Sub

    Private Sub FillToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


End Class
