''' <summary>
''' Manages issue documents: each header row lives in the CKD table, its line items live in CKDNR,
''' and the two are linked by the number in BHTextBox. On load the form fills the CKD, KCZ, KCZNR
''' and DQKC tables and the three pick lists, then disables the toolbar buttons whose permission
''' test fails. Approving a header writes a KCZ row, then a DQKC row and a KCZNR row per line, and
''' finally sets the status to 审核. Undoing the approval, or deleting the header, removes those rows
''' again by the same number. While the status is 审核, the header and its lines cannot be changed.
''' </summary>
Public Class frmCKD

    ''' <summary>
    ''' Refills the line items for the current number each time the form gets focus, so line rows
    ''' written since the last fill are shown; unlike the other fills in this form, it does not
    ''' close the connection afterwards.
    ''' </summary>
    Private Sub frmCKD_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        CKDNRTableAdapter.FillBy(DrabeDexDataSet4.CKDNR, BHTextBox.Text)
    End Sub
    ''' <summary>
    ''' Maps a permission code to the toolbar buttons it governs; 49 and 50 both turn off the line
    ''' buttons 4, 10 and 14, while 51 or any other value changes nothing. Buttons are only ever
    ''' disabled here, never re-enabled.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 49
                ToolStripButton1.Enabled = False
                ToolStripButton4.Enabled = False
                ToolStripButton10.Enabled = False
                ToolStripButton14.Enabled = False
            Case 50
                ToolStripButton2.Enabled = False
                ToolStripButton4.Enabled = False
                ToolStripButton10.Enabled = False
                ToolStripButton14.Enabled = False
            Case 52
                ToolStripButton6.Enabled = False
                ToolStripButton7.Enabled = False
            Case 53
                ToolStripButton3.Enabled = False
            Case 54
                ToolStripButton8.Enabled = False
        End Select
    End Sub

    Private Sub frmCKD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each Fill is followed by closing that adapter's connection, the same pair used after
        ' every fill in this form.
        Me.DQKCTableAdapter.Fill(Me.DrabeDexDataSet3.DQKC)
        Me.DQKCTableAdapter.Connection.Close()
        Me.KCZNRTableAdapter.Fill(Me.DrabeDexDataSet3.KCZNR)
        Me.KCZNRTableAdapter.Connection.Close()
        Me.KCZTableAdapter.Fill(Me.DrabeDexDataSet3.KCZ)
        Me.KCZTableAdapter.Connection.Close()
        Me.CKDTableAdapter.Fill(Me.DrabeDexDataSet4.CKD)
        Me.CKDTableAdapter.Connection.Close()
        ' The three pick lists are filled before the permission check; each list clears itself
        ' first, so calling these again does not duplicate entries.
        Call BM()
        Call Em()
        Call CK()
        Call GetPo(frmMain.ToolStripStatusLabel5.Text)
        ' Codes 49 to 54 are tested one by one, after GetPo has run; a failed 53, for example,
        ' disables only ToolStripButton3, the print button.
        For i As Integer = 49 To 54
            If Not TestPower(i) Then Call DisableMenu(i)
        Next
    End Sub

    ''' <summary>
    ''' Blanks every header field except the date picker; clearing BHTextBox fires its TextChanged
    ''' handler, which refills the line grid for an empty number.
    ''' </summary>
    Private Sub QK()
        BHTextBox.Text = ""
        CKDIDTextBox.Text = ""
        CKComboBox.Text = ""
        LXComboBox.Text = ""
        MCTextBox.Text = ""
        StatusTextBox.Text = ""
        JBRComboBox.Text = ""
        BMComboBox.Text = ""
        DescriTextBox.Text = ""
    End Sub
    ''' <summary>
    ''' Rebuilds CKComboBox from eCommDBCall.ShowCK, adding the MC of each item; the typed loop
    ''' variable means any item that is not a CK throws InvalidCastException.
    ''' </summary>
    Public Sub CK()
        CKComboBox.Items.Clear()
        Dim k As New eCommDBCall
        Dim ckList As Collection = k.ShowCK
        Dim mk As CK
        For Each mk In ckList
            CKComboBox.Items.Add(mk.MC)
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds JBRComboBox from ShowEmployee, adding each EmployeeName.
    ''' </summary>
    Public Sub Em()
        JBRComboBox.Items.Clear()
        Dim m As New eCommDBCall
        Dim EmployeeList As Collection = m.ShowEmployee
        Dim mEmployee As Employee
        For Each mEmployee In EmployeeList
            JBRComboBox.Items.Add(mEmployee.EmployeeName)
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds BMComboBox from ShowBM, adding the MC of each item.
    ''' </summary>
    Public Sub BM()
        BMComboBox.Items.Clear()
        Dim m As New eCommDBCall
        Dim BMList As Collection = m.ShowBM
        Dim mBM As BM
        For Each mBM In BMList
            BMComboBox.Items.Add(mBM.MC)
        Next
    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If LXComboBox.Text = "" Then
            MsgBox("入库类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            Me.CKDTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CKComboBox.Text,
                                               MCTextBox.Text, JBRComboBox.Text, BMComboBox.Text, "未审核", DescriTextBox.Text)
            Me.CKDTableAdapter.Fill(Me.DrabeDexDataSet4.CKD)
            Me.CKDTableAdapter.Connection.Close()
        Catch eccc As System.Data.DBConcurrencyException
            MsgBox(eccc.Message, MsgBoxStyle.Exclamation, "提示")
        Catch exc3 As Exception
            MsgBox(exc3.Message, MsgBoxStyle.Exclamation, "提示")
        End Try

        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Button1.Visible = False
        Button2.Visible = False
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button1.Visible = False
        Button2.Visible = False
    End Sub
    ''' <summary>
    ''' Enters add mode: the save and cancel pair (Button1, Button2) is shown and the edit pair
    ''' hidden, so only one mode's buttons are visible at a time. The new number is CKD plus 14
    ''' timestamp digits, so two clicks in the same second produce the same number.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        QK()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
        DateOnDateTimePicker.Value = Today
        ' Setting this text fires BHTextBox_TextChanged, which reloads the line grid for the new,
        ' still empty number.
        BHTextBox.Text = "CKD" & System.DateTime.Now.ToString("yyyyMMddHHmmss")

    End Sub
    ''' <summary>
    ''' Enters edit mode unless the status is exactly 审核; this comparison is not trimmed, unlike the
    ''' checks in the line-item buttons.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If StatusTextBox.Text = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Button3.Visible = True
        Button4.Visible = True
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If LXComboBox.Text = "" Then
            MsgBox("入库类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            Me.CKDTableAdapter.UpdateQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CKComboBox.Text,
                                        MCTextBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, CKDIDTextBox.Text)
            Me.CKDTableAdapter.FillBy(Me.DrabeDexDataSet4.CKD, BHTextBox.Text)
            Me.CKDTableAdapter.Connection.Close()
        Catch eccc As System.Data.DBConcurrencyException
            MsgBox(eccc.Message, MsgBoxStyle.Exclamation, "提示")
        Catch exc3 As Exception
            MsgBox(exc3.Message, MsgBoxStyle.Exclamation, "提示")
        End Try

        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Button3.Visible = False
        Button4.Visible = False
    End Sub
    ''' <summary>
    ''' Deleting requires a loaded header ID and a status other than 审核.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If CKDIDTextBox.Text = "" Then
            Dim strer As String = "内容为空！删除无法进行。"
            MsgBox(strer, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If StatusTextBox.Text = "审核" Then
            MsgBox("该单已经审核，如需删除请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' DefaultButton2 makes No the default answer, so pressing Enter does not delete.
        Dim ret = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "提示")
        If ret = vbYes Then
            CKDTableAdapter.DeleteQuery(CKDIDTextBox.Text)
            ' The grid holds the lines of this number because BHTextBox_TextChanged filled it;
            ' each line is deleted by its cell 0 value, and the placeholder new row is skipped.
            For Each r As DataGridViewRow In CKDNRDataGridView.Rows
                If Not r.IsNewRow Then CKDNRTableAdapter.DeleteQuery(r.Cells(0).Value.ToString)
            Next
            ' These three deletes remove what approval wrote for this number, the same as undoing
            ' an approval does, and are harmless when nothing was written.
            DQKCTableAdapter.DeleteQuery(BHTextBox.Text)
            KCZTableAdapter.DeleteQuery(BHTextBox.Text)
            KCZNRTableAdapter.DeleteQuery(BHTextBox.Text)
            CKDTableAdapter.Fill(DrabeDexDataSet4.CKD)
            CKDTableAdapter.Connection.Close()
        Else
        End If

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button3.Visible = False
        Button4.Visible = False
        CKDTableAdapter.FillBy(DrabeDexDataSet4.CKD, BHTextBox.Text)
        CKDTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmCKNRA.Show()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmCKNRM.Show()
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CKDNRDataGridView.CurrentCell.Value.ToString = "" Then
            Dim strer As String = "内容为空！删除无法进行。"
            MsgBox(strer, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim ret = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "提示")
        If ret = vbYes Then
            CKDNRTableAdapter.DeleteQuery(CKDNRDataGridView.CurrentCell.Value.ToString)
            CKDNRTableAdapter.FillBy(DrabeDexDataSet4.CKDNR, BHTextBox.Text)
            CKDNRTableAdapter.Connection.Close()
        Else
        End If
    End Sub
    ''' <summary>
    ''' Approval requires a loaded header whose status is not yet 审核.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If CKDIDTextBox.Text = "" Then
            Dim strer As String = "内容为空！审核无法进行。"
            MsgBox(strer, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If StatusTextBox.Text = "审核" Then
            MsgBox("该单已经审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim ret = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "提示")
        If ret = vbYes Then
            ''添加消减仓库
            KCZTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CKComboBox.Text,
                                             "", JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text)
            ''添加动态库存
            Dim i As Integer
            i = 0
            Dim sBM As String
            Dim sMC As String
            Dim sSL As String
            Dim sGuiG As String
            Dim sJLDW As String
            Dim sPrice As String
            Dim sDesc As String
            ' Columns 2 to 8 are read by position into sBM, sMC, sSL, sPrice, sGuiG, sJLDW and
            ' sDesc, so the grid's column order must stay fixed.
            For i = 0 To CKDNRDataGridView.RowCount - 1
                sBM = CKDNRDataGridView.Item(2, i).Value
                sMC = CKDNRDataGridView.Item(3, i).Value
                ' The quantity is negated, so a line of 5 is stored as -5. A blank quantity cell
                ' makes CSng throw, which leaves the KCZ row and the earlier lines already
                ' written.
                sSL = -CSng(CKDNRDataGridView.Item(4, i).Value)
                sPrice = CKDNRDataGridView.Item(5, i).Value
                sGuiG = Convert.ToString(CKDNRDataGridView.Item(6, i).Value)
                sJLDW = Convert.ToString(CKDNRDataGridView.Item(7, i).Value)
                sDesc = Convert.ToString(CKDNRDataGridView.Item(8, i).Value)
                ' sPrice * sSL converts both strings back to numbers: a price of 2.5 and a
                ' quantity of -5 give an amount of -12.5. The row is dated Today rather than with
                ' the header's date.
                DQKCTableAdapter.InsertQuery(BHTextBox.Text, sBM, sPrice, sSL, sPrice * sSL, Today, CKComboBox.Text)
                ''添加消减仓库内容
                KCZNRTableAdapter.InsertQuery(BHTextBox.Text, sBM, sMC, sSL, sPrice, sGuiG, sJLDW, sDesc)
            Next i
            ' The status changes only after every line insert has succeeded; an exception above
            ' leaves it unapproved.
            CKDTableAdapter.SH("审核", CKDIDTextBox.Text)
            CKDTableAdapter.Fill(DrabeDexDataSet4.CKD)
            CKDTableAdapter.Connection.Close()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Undoing an approval is refused when there is no header ID or when the status is exactly 未审核;
    ''' any other status is treated as approved.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If CKDIDTextBox.Text = "" Then
            Dim strer As String = "内容为空！撤销审核无法进行。"
            MsgBox(strer, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If StatusTextBox.Text = "未审核" Then
            MsgBox("该单未审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Dim ret = MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "提示")
        If ret = vbYes Then
            ' Resets the status first, then deletes the DQKC, KCZ and KCZNR rows for this number
            ' that the approval wrote.
            CKDTableAdapter.SH("未审核", CKDIDTextBox.Text)
            DQKCTableAdapter.DeleteQuery(BHTextBox.Text)
            KCZTableAdapter.DeleteQuery(BHTextBox.Text)
            KCZNRTableAdapter.DeleteQuery(BHTextBox.Text)
            CKDTableAdapter.Fill(DrabeDexDataSet4.CKD)
            CKDTableAdapter.Connection.Close()
        Else
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Prints CKDDataGridView, the header grid rather than the line grid, with a centred title; it
    ''' needs a loaded header ID.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        If CKDIDTextBox.Text = "" Then
            Dim strer As String = "内容为空！"
            MsgBox(strer, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Me.DgVprint1.Alignment = StringAlignment.Center
        Me.DgVprint1.MainTitle = "出库单明细表"
        Me.DgVprint1.PrintType = 1
        Me.DgVprint1.Print(Me.CKDDataGridView, False)
    End Sub

    Private Sub CKDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CKDNRDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Rows are striped by index parity: rows 0, 2 and 4 are AntiqueWhite, rows 1, 3 and 5 are
    ''' PowderBlue.
    ''' </summary>
    Private Sub CKDNRDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CKDNRDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CKDDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' The header grid uses the same striping as the line grid.
    ''' </summary>
    Private Sub CKDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CKDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Every change to the number, whether typed or set in code, refills the line grid with the
    ''' matching lines; typing a number runs one query per keystroke.
    ''' </summary>
    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        Me.CKDNRTableAdapter.FillBy(Me.DrabeDexDataSet4.CKDNR, Me.BHTextBox.Text)
        Me.CKDNRTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Saves a new header. The five required fields are checked in order, and only the first blank
    ''' one is reported. The insert stores the status 未审核.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If LXComboBox.Text = "" Then
            MsgBox("入库类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            Me.CKDTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CKComboBox.Text,
                                               MCTextBox.Text, JBRComboBox.Text, BMComboBox.Text, "未审核", DescriTextBox.Text)
            Me.CKDTableAdapter.Fill(Me.DrabeDexDataSet4.CKD)
            Me.CKDTableAdapter.Connection.Close()
        Catch eccc As System.Data.DBConcurrencyException
            MsgBox(eccc.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch exc3 As Exception
            MsgBox(exc3.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try

        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Leaves add mode without running the insert, then reloads every header row from the database.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button1.Visible = False
        Button2.Visible = False
        Me.CKDTableAdapter.Fill(Me.DrabeDexDataSet4.CKD)
        Me.CKDTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Leaves edit mode without updating, then reloads every header row, so the stored values are
    ''' shown again.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Button3.Visible = False
        Button4.Visible = False
        Me.CKDTableAdapter.Fill(Me.DrabeDexDataSet4.CKD)
        Me.CKDTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Saves edits. The checks are the same as when adding, and CKDIDTextBox is the last
    ''' UpdateQuery argument; no status value is passed, so editing leaves the approval state alone.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If BHTextBox.Text = "" Then
            MsgBox("到货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If LXComboBox.Text = "" Then
            MsgBox("入库类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            Me.CKDTableAdapter.UpdateQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CKComboBox.Text,
                                        MCTextBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, CKDIDTextBox.Text)
            Me.CKDTableAdapter.Fill(Me.DrabeDexDataSet4.CKD)
            Me.CKDTableAdapter.Connection.Close()
        Catch eccc As System.Data.DBConcurrencyException
            MsgBox(eccc.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch exc3 As Exception
            MsgBox(exc3.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try

        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Button3.Visible = False
        Button4.Visible = False
    End Sub
    ''' <summary>
    ''' Filters the header list by the field chosen in ToolStripComboBox1. The choices are distinct,
    ''' so at most one branch runs. An unknown choice, or an empty box for any choice other than
    ''' 显示全部, leaves the grid unchanged.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "显示全部" Then Me.CKDTableAdapter.Fill(Me.DrabeDexDataSet4.CKD) : Me.CKDTableAdapter.Connection.Close()
        If ToolStripComboBox1.Text = "出库单编号" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CKDTableAdapter.FillBy(Me.DrabeDexDataSet4.CKD, ToolStripTextBox1.Text)
                Me.CKDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "出库类型" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CKDTableAdapter.FillByLX(Me.DrabeDexDataSet4.CKD, ToolStripTextBox1.Text)
                Me.CKDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "仓库" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CKDTableAdapter.FillByCK(Me.DrabeDexDataSet4.CKD, ToolStripTextBox1.Text)
                Me.CKDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "状态" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CKDTableAdapter.FillBySTATUS(Me.DrabeDexDataSet4.CKD, ToolStripTextBox1.Text)
                Me.CKDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "经办人" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CKDTableAdapter.FillByJBR(Me.DrabeDexDataSet4.CKD, ToolStripTextBox1.Text)
                Me.CKDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "部门" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CKDTableAdapter.FillByBM(Me.DrabeDexDataSet4.CKD, ToolStripTextBox1.Text)
                Me.CKDTableAdapter.Connection.Close()
            End If
        End If
        ' The date is validated before the emptiness test, so an empty box is reported as a format
        ' error. The raw text, not dt, is passed to the query.
        If ToolStripComboBox1.Text = "出库时间" Then
            Dim dt As DateTime
            If DateTime.TryParse(ToolStripTextBox1.Text, dt) Then
            Else
                MessageBox.Show("时间格式错误 ")
                ToolStripTextBox1.Focus()
                Exit Sub
            End If
            If ToolStripTextBox1.Text <> "" Then
                ' ToolStripComboBox2 picks the comparison: = uses FillBySJ, > FillBySJD, <
                ' FillBySJX, <= FillBySJXD, >= FillBySJDD; any other operator leaves the grid
                ' unchanged.
                If ToolStripComboBox2.Text = "=" Then
                    Me.CKDTableAdapter.FillBySJ(Me.DrabeDexDataSet4.CKD, ToolStripTextBox1.Text)
                    Me.CKDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = ">" Then
                    Me.CKDTableAdapter.FillBySJD(Me.DrabeDexDataSet4.CKD, ToolStripTextBox1.Text)
                    Me.CKDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = "<" Then
                    Me.CKDTableAdapter.FillBySJX(Me.DrabeDexDataSet4.CKD, ToolStripTextBox1.Text)
                    Me.CKDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = "<=" Then
                    Me.CKDTableAdapter.FillBySJXD(Me.DrabeDexDataSet4.CKD, ToolStripTextBox1.Text)
                    Me.CKDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = ">=" Then
                    Me.CKDTableAdapter.FillBySJDD(Me.DrabeDexDataSet4.CKD, ToolStripTextBox1.Text)
                    Me.CKDTableAdapter.Connection.Close()
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Trim also counts a padded 审核 as approved. Show is modeless, so this handler returns at once
    ''' without refilling the line grid.
    ''' </summary>
    Private Sub ToolStripButton4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需新增请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        frmCKNRA.Show()

    End Sub

    ''' <summary>
    ''' Editing a line requires an unapproved header and at least one row in the line grid.
    ''' </summary>
    Private Sub ToolStripButton10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CKDNRDataGridView.RowCount = 0 Then
            MsgBox("内容为空！修改无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        frmCKNRM.Show()
    End Sub

    Private Sub ToolStripButton14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' This guard comes first so that CurrentRow is read only when the grid has rows.
        If CKDNRDataGridView.RowCount = 0 Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' A blank ID in the current row's first cell blocks the delete.
        If CKDNRDataGridView.CurrentRow.Cells(0).Value.ToString = "" Then
            Dim strer As String = "内容为空！删除无法进行。"
            MsgBox(strer, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim ret = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "提示")
        If ret = vbYes Then
            ' The ID column (cell 0) of the current row is the key, whichever cell of the line is
            ' selected.
            CKDNRTableAdapter.DeleteQuery(CKDNRDataGridView.CurrentRow.Cells(0).Value.ToString)
            ' Reloads the lines of the current number, so the deleted row disappears from the
            ' grid.
            CKDNRTableAdapter.FillBy(DrabeDexDataSet4.CKDNR, BHTextBox.Text)
            CKDNRTableAdapter.Connection.Close()
        Else
        End If
    End Sub
End Class
