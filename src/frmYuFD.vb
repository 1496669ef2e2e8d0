' Maintains YUFD records in the typed DataSet DrabeDexDataSet4: it creates, edits, approves,
' revokes, deletes, searches and prints them. Load fills the YUFD, ZHMX and ZJRZ tables and the
' lookup combo boxes, then turns off toolbar buttons the user lacks rights for. Add and edit are
' modes shown by which of Button1 to Button5 are visible: ToolStripButton1 or ToolStripButton2
' shows them, and a save or cancel hides them again. Approval sets the status to "审核", calls
' ZHXXTableAdapter.ZJRZ with the negated amount and inserts a ZHMX row keyed by the voucher
' number. Revoking passes the positive amount to ZJRZ and deletes the ZHMX rows with that number.
Option Explicit On
Public Class frmYuFD

    ''' <summary>
    ''' Resets the entry fields before a new record is typed. PriceTextBox gets the number 0, which
    ''' shows as "0", so the empty-amount check in Button1_Click does not fire until the user clears
    ''' the box.
    ''' </summary>
    Private Sub QK()
        BHTextBox.Text = ""
        ZHComboBox.Text = ""
        GLDDTextBox.Text = ""
        PriceTextBox.Text = 0
        StatusTextBox.Text = ""
        JBRComboBox.Text = ""
        BMComboBox.Text = ""
        DescriTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' Maps a permission code to the toolbar buttons it controls, e.g. 94 disables both
    ''' ToolStripButton6 and ToolStripButton7. Any code without a Case, such as 93 from the load
    ''' loop, changes nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case Is = 91
                ToolStripButton1.Enabled = False  '新增
            Case Is = 92
                ToolStripButton2.Enabled = False  '编辑
            Case Is = 94
                ToolStripButton6.Enabled = False  '审核
                ToolStripButton7.Enabled = False  '撤销
            Case Is = 95
                ToolStripButton3.Enabled = False  '报表
            Case Is = 96
                ToolStripButton8.Enabled = False  '删除
        End Select
    End Sub

    Private Sub frmYuFD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each table is filled and its adapter's connection is closed before the next fill.
        Me.ZJRZTableAdapter.Fill(Me.DrabeDexDataSet4.ZJRZ)
        ZJRZTableAdapter.Connection.Close()

        Me.ZHMXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHMX)
        ZHMXTableAdapter.Connection.Close()

        Me.YUFDTableAdapter.Fill(Me.DrabeDexDataSet4.YUFD)
        YUFDTableAdapter.Connection.Close()

        ' The combo boxes are filled before the ZHXX fill below, which filters by whatever text
        ' ZHComboBox then holds.
        Me.Em()
        Me.GYS()
        Me.BM()
        FKFS()
        ZH()
        Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, Me.ZHComboBox.Text)
        Me.ZHXXTableAdapter.Connection.Close()

        ' Passes the text of frmMain's status label to GetPo before the permission loop runs.
        Call GetPo(frmMain.ToolStripStatusLabel5.Text)
        ' Every code from 91 to 96 is checked, and each one TestPower rejects goes to DisableMenu.
        For i As Integer = 91 To 96
            '91：新增 92：编辑  94：审核/撤销 95: 报表 96：删除
            If TestPower(i) = False Then
                DisableMenu(i)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Em, GYS, BM, ZH and FKFS share one pattern: clear a combo box, get a Collection from a new
    ''' eCommDBCall, and add one display string per item. For Each casts every item to the declared
    ''' type, so an item of another type throws InvalidCastException.
    ''' </summary>
    Sub Em()
        Me.JBRComboBox.Items.Clear()
        Dim da As New eCommDBCall
        Dim PP As Collection
        PP = da.ShowEmployee()
        Dim p As Employee
        For Each p In PP
            Me.JBRComboBox.Items.Add(p.EmployeeName)
        Next
    End Sub
    Sub GYS()
        Me.GYSComboBox.Items.Clear()
        Dim da As New eCommDBCall
        Dim PP As Collection
        PP = da.ShowGYS()
        Dim p As GYS
        For Each p In PP
            Me.GYSComboBox.Items.Add(p.MC)
        Next
    End Sub
    Sub BM()
        Me.BMComboBox.Items.Clear()
        Dim da As New eCommDBCall
        Dim PP As Collection
        PP = da.ShowBM()
        Dim p As BM
        For Each p In PP
            Me.BMComboBox.Items.Add(p.MC)
        Next
    End Sub
    Sub ZH()
        Me.ZHComboBox.Items.Clear()
        Dim da As New eCommDBCall
        Dim PP As Collection
        PP = da.ShowZHXX()
        Dim p As ZHXX
        For Each p In PP
            Me.ZHComboBox.Items.Add(p.MC)
        Next
    End Sub
    Sub FKFS()
        Me.ZFFSComboBox.Items.Clear()
        Dim da As New eCommDBCall
        Dim PP As Collection
        PP = da.ShowZFFS()
        Dim p As ZFFS
        For Each p In PP
            Me.ZFFSComboBox.Items.Add(p.MC)
        Next
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Call QK()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = True
        ' The timestamp has 14 digits, so the number is 18 characters long, and two clicks within
        ' the same second give the same number.
        BHTextBox.Text = "YUFD" & Date.Now.ToString("yyyyMMddHHmmss")
        DateOn1DateTimePicker.Value = Today
    End Sub

    ''' <summary>
    ''' Saves a new record. The checks run in order (number, GLDD, amount present, amount numeric),
    ''' and the first failure shows its message and stops the save. For example, "12.5" passes
    ''' IsNumeric and becomes 12.5D through CDec, while "12a" stops with the type message.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If BHTextBox.Text = "" Then
            MsgBox("预付单不能为空", MsgBoxStyle.Exclamation, "提示 ")
        Else
            If GLDDTextBox.Text = "" Then
                Dim Msg As String = "内容为空！删除无法进行。"
                MsgBox("关联订单不能为空", MsgBoxStyle.Exclamation, "提示 ")
                PriceTextBox.Focus() '自动将光标定位到文本框
                Exit Sub
            Else
                If PriceTextBox.Text = "" Then
                    MsgBox("合同金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
                Else
                    If IsNumeric(PriceTextBox.Text) = False Then
                        MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                    Else
                        Try
                            ' After the insert, YUFD is refilled from the database so the grid
                            ' shows the new row.
                            YUFDTableAdapter.InsertQuery(BHTextBox.Text, GYSComboBox.Text, GLDDTextBox.Text, ZFFSComboBox.Text, ZHComboBox.Text, CDec(PriceTextBox.Text), JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, DateOn1DateTimePicker.Value)
                            Me.YUFDTableAdapter.Fill(Me.DrabeDexDataSet4.YUFD)
                            YUFDTableAdapter.Connection.Close()
                        Catch ex As Data.DBConcurrencyException
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                            ' Returning here leaves Button1, Button2 and Button5 visible, so the
                            ' user can correct the fields and save again.
                            Exit Sub
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                            Exit Sub
                        End Try
                        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
                        Button1.Visible = False
                        Button2.Visible = False
                        Button5.Visible = False
                    End If
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancels add mode. It refills YUFD from the database and hides the add-mode buttons without
    ''' writing anything.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.YUFDTableAdapter.Fill(Me.DrabeDexDataSet4.YUFD)
        YUFDTableAdapter.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False
    End Sub


    ''' <summary>
    ''' Enters edit mode only when the trimmed status is not "审核", so approved records cannot be
    ''' saved through Button4.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需删除请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
        Else
            Button3.Visible = True
            Button4.Visible = True
            Button1.Visible = False
            Button2.Visible = False
            Button5.Visible = True

        End If


    End Sub

    ''' <summary>
    ''' Saves edits to the current record with the same validation order as Button1_Click.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If BHTextBox.Text = "" Then
            MsgBox("预付单不能为空", MsgBoxStyle.Exclamation, "提示 ")
        Else
            If GLDDTextBox.Text = "" Then
                MsgBox("关联订单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Else
                If PriceTextBox.Text = "" Then
                    MsgBox("合同金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
                Else
                    If IsNumeric(PriceTextBox.Text) = False Then
                        MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                    Else
                        Try

                            ' The record ID is passed twice, as the last two UpdateQuery
                            ' arguments. CInt runs inside the Try, so an empty or non-numeric ID
                            ' box ends in the generic Catch and shows the conversion message.
                            YUFDTableAdapter.UpdateQuery(BHTextBox.Text, GYSComboBox.Text, GLDDTextBox.Text, ZFFSComboBox.Text, ZHComboBox.Text, CDec(PriceTextBox.Text), JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, DateOn1DateTimePicker.Value, CInt(YUFDIDTextBox.Text), CInt(YUFDIDTextBox.Text))
                            Me.YUFDTableAdapter.Fill(Me.DrabeDexDataSet4.YUFD)
                            YUFDTableAdapter.Connection.Close()

                        Catch ex As Data.DBConcurrencyException
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                            Exit Sub
                        Catch ex As Exception
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                            Exit Sub
                        End Try
                        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
                        Button3.Visible = False
                        Button4.Visible = False
                        Button5.Visible = False
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Cancels edit mode: it reloads YUFD and hides the edit-mode buttons.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.YUFDTableAdapter.Fill(Me.DrabeDexDataSet4.YUFD)
        YUFDTableAdapter.Connection.Close()
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub

    ''' <summary>
    ''' Prints the rows currently in YUFDDataGridView under a centred title, so a search made
    ''' beforehand limits what is printed.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "预付单明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.PageBreak
        DgVprint1.Print(YUFDDataGridView, False)
    End Sub

    ''' <summary>
    ''' Approves the current record. It needs a record ID, a status other than "审核", a Yes answer
    ''' and a matching ZHXX row. DefaultButton2 makes No the answer when Enter is pressed.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If YUFDIDTextBox.Text = "" Then
            Dim Msg As String = "内容为空！审核无法进行。"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim Answer
        Answer = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
        If Answer = vbYes Then
            ' ZHXX holds only the rows found for ZHComboBox's text (see Load and
            ' ZHComboBox_TextChanged), so a count of zero means that account name matched nothing.
            If Me.ZHXXBindingSource.Count = 0 Then
                MsgBox("账户不存在！审核无法进行。", MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
            ' These calls run one after another with no Try, so if a later call throws, the
            ' earlier ones stay applied.
            YUFDTableAdapter.SH("审核", CInt(YUFDIDTextBox.Text), CInt(YUFDIDTextBox.Text))
            ' The amount is negated, e.g. a price of 500 passes -500 for the account. Revoking
            ' passes +500 for the same account name.
            ZHXXTableAdapter.ZJRZ(-CDbl(PriceTextBox.Text), ZHComboBox.Text)
            ' ZHXX is refilled between the ZJRZ call and the ZHMX insert, so YETextBox is read
            ' after the refill.
            Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, ZHComboBox.Text)
            ZHXXTableAdapter.Connection.Close()

            ' The voucher number goes into the ZHMX row together with the amount, 0, the YETextBox
            ' value, the type "预付" and the record ID. Revoking finds these rows again through
            ' DeleteQueryBH with that number.
            ZHMXTableAdapter.InsertQuery(BHTextBox.Text, DateOn1DateTimePicker.Value, ZHComboBox.Text, CDec(PriceTextBox.Text), 0, CDec(YETextBox.Text), "预付", JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, CDec(YUFDIDTextBox.Text))
            Me.YUFDTableAdapter.Fill(Me.DrabeDexDataSet4.YUFD)
            YUFDTableAdapter.Connection.Close()
            Exit Sub
        Else
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Reverses an approval. It needs a record ID, the status "审核" and a Yes answer, with No as the
    ''' default button.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If YUFDIDTextBox.Text = "" Then
            Dim Msg As String = "内容为空！撤销审核无法进行。"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' Only an approved voucher has been posted, so any other status, including empty, blocks a
        ' revoke.
        If Trim(StatusTextBox.Text) <> "审核" Then
            MsgBox("该单未审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim Answer
        Answer = MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
        If Answer = vbYes Then
            ' Sets the status back, passes the positive amount to ZJRZ, and then removes the ZHMX
            ' rows that approval inserted, matched by voucher number.
            YUFDTableAdapter.SH("未审核", CInt(YUFDIDTextBox.Text), CInt(YUFDIDTextBox.Text))
            ZHXXTableAdapter.ZJRZ(CDec(PriceTextBox.Text), ZHComboBox.Text)
            ZHMXTableAdapter.DeleteQueryBH(BHTextBox.Text)
            Me.YUFDTableAdapter.Fill(Me.DrabeDexDataSet4.YUFD)
            YUFDTableAdapter.Connection.Close()
            Exit Sub
        Else
            Exit Sub

        End If
    End Sub

    Private Sub ZHComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZHComboBox.SelectedIndexChanged
    End Sub
    '筛选账户信息
    Private Sub ZHComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZHComboBox.TextChanged
        Me.ZHXXTableAdapter.FillBy(Me.DrabeDexDataSet4.ZHXX, ZHComboBox.Text)
        ZHXXTableAdapter.Connection.Close()
    End Sub

    Private Sub YUFDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles YUFDDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Colours rows in alternation by index parity: rows 0 and 2 get AntiqueWhite, and rows 1 and 3
    ''' get PowderBlue. Every cell in a row gets the same colour.
    ''' </summary>
    Private Sub YUFDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles YUFDDataGridView.CellFormatting
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Close()
    End Sub

    ''' <summary>
    ''' Opens the default instance of frmYuFCX modally, so this form waits until it is closed.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        frmYuFCX.ShowDialog()
    End Sub

    ''' <summary>
    ''' Refills YUFD using the field chosen in ToolStripComboBox1 and the text in ToolStripTextBox1.
    ''' The If blocks are independent, but each tests a different label, so at most one runs. An
    ''' empty search text leaves the grid unchanged for every field except "显示全部", which reloads all
    ''' rows.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "显示全部" Then
            YUFDTableAdapter.Fill(DrabeDexDataSet4.YUFD)
            YUFDTableAdapter.Connection.Close()

        End If

        ' Either label, "预付单号" or "预付单编号", runs the same search by number.
        If ToolStripComboBox1.Text = "预付单号" OrElse ToolStripComboBox1.Text = "预付单编号" Then
            If ToolStripTextBox1.Text <> "" Then

                YUFDTableAdapter.FillByBH(DrabeDexDataSet4.YUFD, ToolStripTextBox1.Text)
                YUFDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "关联采购订单号" Then
            If ToolStripTextBox1.Text <> "" Then

                YUFDTableAdapter.FillByGLDD(DrabeDexDataSet4.YUFD, ToolStripTextBox1.Text)
                YUFDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "账户" Then
            If ToolStripTextBox1.Text <> "" Then

                YUFDTableAdapter.FillByZH(DrabeDexDataSet4.YUFD, ToolStripTextBox1.Text)
                YUFDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "供应商" Then
            If ToolStripTextBox1.Text <> "" Then

                YUFDTableAdapter.FillByGYS(DrabeDexDataSet4.YUFD, ToolStripTextBox1.Text)
                YUFDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "付款方式" Then
            If ToolStripTextBox1.Text <> "" Then

                YUFDTableAdapter.FillByZFFS(DrabeDexDataSet4.YUFD, ToolStripTextBox1.Text)
                YUFDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "状态" Then
            If ToolStripTextBox1.Text <> "" Then

                YUFDTableAdapter.FillBySTATUS(DrabeDexDataSet4.YUFD, ToolStripTextBox1.Text)
                YUFDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "经办人" Then
            If ToolStripTextBox1.Text <> "" Then

                YUFDTableAdapter.FillByJBR(DrabeDexDataSet4.YUFD, ToolStripTextBox1.Text)
                YUFDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "部门" Then
            If ToolStripTextBox1.Text <> "" Then

                YUFDTableAdapter.FillByBM(DrabeDexDataSet4.YUFD, ToolStripTextBox1.Text)
                YUFDTableAdapter.Connection.Close()
            End If
        End If
        ' Both date labels are accepted. TryParse runs before the empty check, so an empty box
        ' also gets the format message and focus.
        If ToolStripComboBox1.Text = "时间" OrElse ToolStripComboBox1.Text = "预付时间" Then
            Dim DD As DateTime
            If DateTime.TryParse(ToolStripTextBox1.Text, DD) Then
            Else
                MessageBox.Show("时间格式错误 ")
                ToolStripTextBox1.Focus()
                Exit Sub
            End If
            If ToolStripTextBox1.Text <> "" Then
                ' The operator in ToolStripComboBox2 picks the query, e.g. "<=" calls FillBySJXD.
                ' Text that matches none of the five operators leaves the grid as it was.
                If ToolStripComboBox2.Text = "=" Then
                    YUFDTableAdapter.FillBySJ(DrabeDexDataSet4.YUFD, CDate(ToolStripTextBox1.Text))
                    YUFDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = ">" Then
                    YUFDTableAdapter.FillBySJD(DrabeDexDataSet4.YUFD, CDate(ToolStripTextBox1.Text))
                    YUFDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = "<" Then
                    YUFDTableAdapter.FillBySJX(DrabeDexDataSet4.YUFD, CDate(ToolStripTextBox1.Text))
                    YUFDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = "<=" Then
                    YUFDTableAdapter.FillBySJXD(DrabeDexDataSet4.YUFD, CDate(ToolStripTextBox1.Text))
                    YUFDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = ">=" Then
                    YUFDTableAdapter.FillBySJDD(DrabeDexDataSet4.YUFD, CDate(ToolStripTextBox1.Text))
                    YUFDTableAdapter.Connection.Close()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the current record after the same ID and status checks as approval. Approved records
    ''' must be revoked first, so no ZHMX rows remain for a deleted voucher.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If YUFDIDTextBox.Text = "" Then
            Dim Msg As String = "内容为空！删除无法进行。"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需删除请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim Answer
        Answer = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
        If Answer = vbYes Then
            YUFDTableAdapter.DeleteQuery(CInt(YUFDIDTextBox.Text))
            Me.YUFDTableAdapter.Fill(Me.DrabeDexDataSet4.YUFD)
            YUFDTableAdapter.Connection.Close()

            Exit Sub
        Else
            Exit Sub

        End If


    End Sub
End Class
