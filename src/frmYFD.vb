''' <summary>
''' Maintains payable records (the YFD table) shown in YFDDataGridView. Loading fills the YFD and
''' CGDD tables, fills the pick lists through eCommDBCall, and disables toolbar buttons whose
''' permission check fails. Adding and editing take two steps: a toolbar button shows a save/cancel
''' pair plus Button5, and the save button validates, writes through a table-adapter query, reloads
''' the YFD table and hides the buttons again. Insert and delete also call
''' CGDDTableAdapter.FillByBHSH with the order number from CGDHTextBox, passing "待付" and "审核"
''' respectively. The status text in StatusTextBox decides whether editing, deleting, auditing or
''' un-auditing may go ahead.
''' </summary>
Public Class frmYFD
    ''' <summary>
    ''' Maps a permission code to the toolbar buttons it controls. Code 100 turns off both
    ''' ToolStripButton6 and ToolStripButton7, and a code with no case, such as 99, turns off
    ''' nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 97 '新增
                Me.ToolStripButton1.Enabled = False
            Case 98 '修改
                Me.ToolStripButton2.Enabled = False
            Case 100 '审核
                Me.ToolStripButton6.Enabled = False
                Me.ToolStripButton7.Enabled = False
            Case 101 '打印
                Me.ToolStripButton3.Enabled = False
            Case 102 '刪除
                Me.ToolStripButton8.Enabled = False

        End Select
    End Sub
    Private Sub frmYFD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each Fill in this method is followed by an explicit Close of that adapter's connection.
        CGDDTableAdapter.Fill(DrabeDexDataSet3.CGDD)
        Me.CGDDTableAdapter.Connection.Close()


        Me.YFDTableAdapter.Fill(Me.DrabeDexDataSet3.YFD)
        Me.YFDTableAdapter.Connection.Close()
        ' Each of these fillers clears its combo box before adding items, so running one again
        ' does not duplicate entries.
        BM()
        GYS()
        FKFS()
        Em()

        ' GetPo runs with the main form's status-bar text before the loop, so it comes before
        ' every TestPower call below.
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        ' Codes 97 to 102 are checked in turn, and a button is disabled only when TestPower
        ' returns False for its code. For example, TestPower(101) = False turns off
        ' ToolStripButton3, the print button.
        For i = 97 To 102
            If TestPower(i) = False Then DisableMenu(i)
        Next
    End Sub
    ''' <summary>
    ''' Resets the entry fields for a new record. The amount becomes "0.00" rather than empty, so it
    ''' passes both amount checks if left untouched. The date pickers and the SFKP, FPLX and JKFS
    ''' combo boxes are not reset and keep their previous values.
    ''' </summary>
    Private Sub QK()
        CGDHTextBox.Text = ""
        BHTextBox.Text = ""
        GYSComboBox.Text = ""
        Price1TextBox.Text = "0.00"
        LXComboBox.Text = ""
        PhoneTextBox.Text = ""
        FKFSComboBox.Text = ""
        DescriTextBox.Text = ""
        BMComboBox.Text = ""
        JBRComboBox.Text = ""
        LXRComboBox.Text = ""
    End Sub
    ''' <summary>
    ''' Enters add mode by showing the new-record pair (Button1 save, Button2 cancel) and Button5,
    ''' and hiding the edit pair, so only one save path is visible at a time.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        QK()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = True
        ' Parts are zero padded, so month 3 adds "03" and second 9 adds "09"; the length of the
        ' number stays the same.
        BHTextBox.Text = "YFD" & Date.Now.ToString("yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)
        DateOnDateTimePicker.Value = Today

    End Sub

    ''' <summary>
    ''' The checks run in this order, and the first failure shows its message and stops. An empty
    ''' amount is caught before IsNumeric, so it gets its own message instead of the type-error one.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If BHTextBox.Text = "" Then
            MsgBox("应付单编号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If GYSComboBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Price1TextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If IsNumeric(Price1TextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try
            ' The order number is captured before the YFD table is reloaded, so the reload cannot
            ' change the value passed to FillByBHSH.
            Dim DDH As String = CGDHTextBox.Text
            ' The amount goes through CDec only after the IsNumeric check has passed. CGDHTextBox
            ' is passed here, but the edit path does not pass it.
            Me.YFDTableAdapter.InsertQuery(BHTextBox.Text, LXComboBox.Text, DateOnDateTimePicker.Value, GYSComboBox.Text, LXRComboBox.Text, PhoneTextBox.Text, FKFSComboBox.Text, FKQXDateTimePicker.Value, SFKPComboBox.Text, FPLXComboBox.Text, JKFSComboBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, CDec(Price1TextBox.Text), CGDHTextBox.Text)

            Me.YFDTableAdapter.Fill(Me.DrabeDexDataSet3.YFD)
            Me.YFDTableAdapter.Connection.Close()

            ' The order number read above is passed along with the status "待付".
            Call CGDDTableAdapter.FillByBHSH("待付", DDH)

            Me.CGDDTableAdapter.Connection.Close()
        Catch E1 As DBConcurrencyException
            MsgBox(E1.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try

        ' Reached only after the insert, the reload and the CGDD call all succeed. It then hides
        ' the add buttons to return to browsing.
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False
    End Sub

    ''' <summary>
    ''' Each item from ShowGYS is assigned to a variable typed GYS inside the loop, and only its MC
    ''' value goes into the list. BM, Em and FKFS follow the same pattern for their own combo boxes.
    ''' </summary>
    Sub GYS()

        GYSComboBox.Items.Clear()

        Dim o As eCommDBCall = New eCommDBCall()
        Dim lists As Collection = o.ShowGYS()

        Dim list As GYS
        For Each list In lists '增加遍历
            GYSComboBox.Items.Add(list.MC)
        Next
    End Sub
    Sub BM()

        BMComboBox.Items.Clear()

        Dim v As eCommDBCall = New eCommDBCall()

        Dim listd As Collection = v.ShowBM()


        Dim listb As BM
        For Each listb In listd '增加遍历
            BMComboBox.Items.Add(listb.MC)
        Next
    End Sub
    Sub Em()

        JBRComboBox.Items.Clear()

        Dim v As eCommDBCall = New eCommDBCall()

        Dim listd As Collection = v.ShowEmployee()


        Dim Employee As Employee
        For Each Employee In listd '增加遍历
            JBRComboBox.Items.Add(Employee.EmployeeName)
        Next

    End Sub
    Sub FKFS()

        FKFSComboBox.Items.Clear()

        Dim A As eCommDBCall = New eCommDBCall()

        Dim lista As Collection = A.ShowZFFS()


        Dim lists As ZFFS
        For Each lists In lista '增功能遍历
            FKFSComboBox.Items.Add(lists.MC)
        Next
    End Sub
    Sub ZFFS()

        FKFSComboBox.Items.Clear()

        Dim A As eCommDBCall = New eCommDBCall()

        Dim lista As Collection = A.ShowZFFS()


        Dim lists As ZFFS
        For Each lists In lista '增功能遍历
            FKFSComboBox.Items.Add(lists.MC)
        Next
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Cancelling a new record reloads the YFD table instead of clearing the fields.
        Me.YFDTableAdapter.Fill(Me.DrabeDexDataSet3.YFD)
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False
    End Sub

    ''' <summary>
    ''' Editing is blocked only when the trimmed status equals "审核". Trim lets a value padded with
    ''' spaces still match.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim TmpStatus As String
        TmpStatus = StatusTextBox.Text
        If Trim(TmpStatus) = "审核" Then
            MsgBox("该单已经审核，修改无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Button3.Visible = True
        Button4.Visible = True
        Button5.Visible = True
    End Sub

    ''' <summary>
    ''' Applies the same validation, in the same order, as the insert path.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If BHTextBox.Text = "" Then
            MsgBox("应付单编号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If GYSComboBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Price1TextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If IsNumeric(Price1TextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try
            ' The ID text is converted with CInt twice, once for each ID argument. If the ID is
            ' empty or not numeric, CInt throws and the general handler shows the message.
            Me.YFDTableAdapter.UpdateQuery(BHTextBox.Text, LXComboBox.Text, DateOnDateTimePicker.Value, GYSComboBox.Text, LXRComboBox.Text, PhoneTextBox.Text, FKFSComboBox.Text, FKQXDateTimePicker.Value, SFKPComboBox.Text, FPLXComboBox.Text, JKFSComboBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, CDec(Price1TextBox.Text), CInt(YFDIDTextBox.Text), CInt(YFDIDTextBox.Text))
            Me.YFDTableAdapter.Fill(Me.DrabeDexDataSet3.YFD)
            Me.YFDTableAdapter.Connection.Close()
        Catch E5 As DBConcurrencyException
            MsgBox(E5.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try

        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub

    ''' <summary>
    ''' Deleting needs a loaded record, whose ID is not empty, that is not audited, plus an explicit
    ''' Yes in the confirmation box.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Dim C, TmpStatus As String
        Dim W As Object
        If YFDIDTextBox.Text = "" Then
            C = "内容为空！删除无法进行。"
            MsgBox(C, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        TmpStatus = StatusTextBox.Text
        If Trim(TmpStatus) = "审核" Then
            MsgBox("该单已经审核，删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' No is the default button, so pressing Enter answers No.
        W = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示")
        If W = vbYes Then
            ' The order number is read before the delete and the reload.
            Dim DDH As String = CGDHTextBox.Text
            Call YFDTableAdapter.DeleteQuery(CInt(YFDIDTextBox.Text))
            Call YFDTableAdapter.Fill(Me.DrabeDexDataSet3.YFD)
            Me.YFDTableAdapter.Connection.Close()

            ' Counterpart of the "待付" call on insert, using the order number read before the
            ' delete.
            Call CGDDTableAdapter.FillByBHSH("审核", DDH)

            Me.CGDDTableAdapter.Connection.Close()

        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Auditing is refused only when the trimmed status already equals "审核". SH then receives the
    ''' new status and the record ID, twice.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Dim C, TmpStatus As String
        Dim W As Object
        If YFDIDTextBox.Text = "" Then
            C = "内容为空！审核无法进行。"
            MsgBox(C, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        TmpStatus = StatusTextBox.Text
        If Trim(TmpStatus) = "审核" Then
            MsgBox("该单已经审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        W = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示")
        If W = vbYes Then
            Call YFDTableAdapter.SH("审核", CInt(YFDIDTextBox.Text), CInt(YFDIDTextBox.Text))
            Call YFDTableAdapter.Fill(Me.DrabeDexDataSet3.YFD)
            Me.YFDTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Dim C, TmpStatus As String
        Dim W As Object
        If YFDIDTextBox.Text = "" Then
            C = "内容为空！取消审核无法进行。"
            MsgBox(C, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        TmpStatus = StatusTextBox.Text
        ' Only "未审核" is refused here, so any other status, including an empty one, goes on to be
        ' set back to "未审核".
        If Trim(TmpStatus) = "未审核" Then
            MsgBox("该单未审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        W = MsgBox("您是否确定要取消审核该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示")
        If W = vbYes Then
            Call YFDTableAdapter.SH("未审核", CInt(YFDIDTextBox.Text), CInt(YFDIDTextBox.Text))
            Call YFDTableAdapter.Fill(Me.DrabeDexDataSet3.YFD)
            Me.YFDTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub


    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' The grid is printed straight to the printer with a centred title. The False argument
        ' skips the preview.
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "应付单明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.DGV
        DgVprint1.Print(Me.YFDDataGridView, False) '不预览
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The dialog is modal, so this form waits until it closes.
        frmCGDDXZ1.ShowDialog()
    End Sub

    Private Sub YFDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles YFDDataGridView.CellContentClick

    End Sub
    Private Sub YFDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles YFDDataGridView.CellFormatting

        ' Rows are coloured by RowIndex: rows 0, 2, 4 are AntiqueWhite and rows 1, 3, 5 are
        ' PowderBlue.
        If e.RowIndex Mod 2 = 0 Then          '隔行变色 
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Each search type is tested by its own If against the combo box text. "显示全部" reloads
        ' everything and ignores the search box. The other types run only when the search box has
        ' text; otherwise, as with unknown text, the grid stays unchanged.
        If ToolStripComboBox1.Text = "显示全部" Then
            YFDTableAdapter.Fill(DrabeDexDataSet3.YFD)
            YFDTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "采购订单号" Then
            If ToolStripTextBox1.Text <> "" Then
                YFDTableAdapter.FillByDYDD(DrabeDexDataSet3.YFD, ToolStripTextBox1.Text)
                YFDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "应付单编号" Then
            If ToolStripTextBox1.Text <> "" Then
                YFDTableAdapter.FillByBH(DrabeDexDataSet3.YFD, ToolStripTextBox1.Text)
                YFDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "供应商" Then
            If ToolStripTextBox1.Text <> "" Then
                YFDTableAdapter.FillByGYS(DrabeDexDataSet3.YFD, ToolStripTextBox1.Text)
                YFDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "状态" Then
            If ToolStripTextBox1.Text <> "" Then
                YFDTableAdapter.FillBySTATUS(DrabeDexDataSet3.YFD, ToolStripTextBox1.Text)
                YFDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "经办人" Then
            If ToolStripTextBox1.Text <> "" Then
                YFDTableAdapter.FillByJBR(DrabeDexDataSet3.YFD, ToolStripTextBox1.Text)
                YFDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "部门" Then
            If ToolStripTextBox1.Text <> "" Then
                YFDTableAdapter.FillByBM(DrabeDexDataSet3.YFD, ToolStripTextBox1.Text)
                YFDTableAdapter.Connection.Close()
            End If
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Cancelling an edit only hides the edit buttons. Nothing is reloaded, so unsaved changes
        ' stay on screen.
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub
End Class
