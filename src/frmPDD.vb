''' <summary>
''' Manages stock-count sheets: PDDDataGridView lists the sheet headers from PDD, and
''' PDDNRDataGridView shows the item lines from PDDNR for the sheet number in BHTextBox. Toolbar
''' buttons start, edit, delete, audit, unaudit, print and search sheets. Button1/Button2 confirm or
''' cancel a new sheet, and Button3/Button4 confirm or cancel an edit. Auditing posts every item
''' line into DQKC, KCZ and KCZNR under the sheet number and sets the status to 审核. Unauditing sets
''' 未审核 and deletes those rows, and the trimmed status text decides whether delete, edit and line
''' changes are allowed. Every table-adapter call here is followed by closing that adapter's
''' connection.
''' </summary>
Public Class frmPDD

    ''' <summary>
    ''' Disables the toolbar buttons tied to one permission code. A code with no case here, such as
    ''' 63, disables nothing. Code 64 disables both the audit and the unaudit button, so a user
    ''' without it can do neither.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer) '根据权限禁止菜单
        Select Case i
            Case 61
                Me.ToolStripButton1.Enabled = False
            Case 62
                Me.ToolStripButton2.Enabled = False
            Case 64
                Me.ToolStripButton6.Enabled = False
                Me.ToolStripButton7.Enabled = False
            Case 65
                Me.ToolStripButton3.Enabled = False
            Case 66
                Me.ToolStripButton8.Enabled = False
        End Select
    End Sub
    Private Sub frmPDD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KCZTableAdapter.Fill(Me.DrabeDexDataSet3.KCZ)
        Me.KCZTableAdapter.Connection.Close()
        Me.DQKCTableAdapter.Fill(Me.DrabeDexDataSet.DQKC)
        Me.DQKCTableAdapter.Connection.Close()
        Me.PDDTableAdapter.Fill(Me.DrabeDexDataSet5.PDD)
        Me.PDDTableAdapter.Connection.Close()
        ' The lines are loaded for whatever sheet number BHTextBox holds at this point. Later
        ' changes to that box reload them through BHTextBox_TextChanged.
        Me.PDDNRTableAdapter.FillBy(Me.DrabeDexDataSet5.PDDNR, Me.BHTextBox.Text)
        Me.PDDNRTableAdapter.Connection.Close()
        ' The warehouse, handler and department lists are filled before permissions are applied,
        ' so they are available even when the edit buttons end up disabled.
        CK()
        Em()
        BM()
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        Dim i As Integer

        ' Every code from 61 to 66 is tested. Each one for which TestPower returns False is passed
        ' to DisableMenu.
        For i = 61 To 66
            If TestPower(i) = False Then Call DisableMenu(i)
        Next
    End Sub
    ''' <summary>
    ''' Refills the warehouse combo from the collection returned by eCommDBCall.ShowCK. Clearing
    ''' first keeps repeated calls from duplicating entries. The loop variable is typed, so an
    ''' element that cannot convert to that type throws InvalidCastException.
    ''' </summary>
    Public Sub CK()
        Me.CKComboBox.Items.Clear()
        Dim f As New eCommDBCall
        Dim fCol As Collection
        fCol = f.ShowCK
        For Each ckmc As CK In fCol     '仓库名称
            Me.CKComboBox.Items.Add(ckmc.MC) '仓库名称

        Next
    End Sub

    ''' <summary>
    ''' Same pattern for the handler combo, adding EmployeeName from each item of ShowEmployee.
    ''' </summary>
    Public Sub Em()
        Me.JBRComboBox.Items.Clear()
        Dim f As New eCommDBCall
        Dim fCol As Collection
        fCol = f.ShowEmployee
        For Each ckmc As Employee In fCol     '经办人姓名
            Me.JBRComboBox.Items.Add(ckmc.EmployeeName) '经办人姓名

        Next
    End Sub
    ''' <summary>
    ''' Same pattern for the department combo, adding MC from each item of ShowBM.
    ''' </summary>
    Public Sub BM()
        Me.BMComboBox.Items.Clear()
        Dim f As New eCommDBCall
        Dim fCol As Collection
        fCol = f.ShowBM
        For Each ckmc As BM In fCol     '部门名称
            Me.BMComboBox.Items.Add(ckmc.MC) '部门名称

        Next
    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click

    End Sub

    ''' <summary>
    ''' Clears the header fields for a new sheet but leaves the date picker alone;
    ''' ToolStripButton1_Click sets it afterwards. Clearing BHTextBox fires BHTextBox_TextChanged,
    ''' which reloads the lines for an empty number.
    ''' </summary>
    Private Sub QK()

        Me.BHTextBox.Text = ""
        Me.PDDIDTextBox.Text = ""
        Me.CKComboBox.Text = ""
        Me.LXComboBox.Text = ""
        Me.StatusTextBox.Text = ""
        Me.JBRComboBox.Text = ""
        Me.BMComboBox.Text = ""
        Me.DescriTextBox.Text = ""
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Shows the insert pair (Button1 inserts, Button2 cancels) and hides the edit pair, so
        ' only one confirm pair is visible at a time.
        QK()
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False
        Me.DateOnDateTimePicker.Value = Today
        ' The date and time parts are zero-padded, so different times give different digits.
        ' Setting this text also fires BHTextBox_TextChanged, which reloads the item
        ' lines for the new number.
        Me.BHTextBox.Text = "PDD" & Date.Now.ToString("yyyyMMddHHmmss", System.Globalization.CultureInfo.InvariantCulture)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.BHTextBox.Text = "" Then
            MsgBox("盘点单号不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.LXComboBox.Text = "" Then
            MsgBox("类型不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Try
            Me.PDDTableAdapter.InsertQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.LXComboBox.Text, Me.CKComboBox.Text, Me.JBRComboBox.Text, Me.BMComboBox.Text, "未审核", Me.DescriTextBox.Text)
            Me.PDDTableAdapter.Fill(Me.DrabeDexDataSet5.PDD)
            Me.PDDTableAdapter.Connection.Close()
        Catch exp As DBConcurrencyException
            MsgBox(exp.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示")
        Catch exp As Exception
            MsgBox(exp.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示")
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.PDDTableAdapter.Fill(Me.DrabeDexDataSet5.PDD)
        Me.PDDTableAdapter.Connection.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.BHTextBox.Text = "" Then
            MsgBox("盘点单号不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.LXComboBox.Text = "" Then
            MsgBox("类型不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Try
            Me.PDDTableAdapter.UpdateQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.LXComboBox.Text, Me.CKComboBox.Text, Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, Me.PDDIDTextBox.Text)
            Me.PDDTableAdapter.Fill(Me.DrabeDexDataSet5.PDD)
            Me.PDDTableAdapter.Connection.Close()
        Catch exp As DBConcurrencyException
            MsgBox(exp.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示")
        Catch exp As Exception
            MsgBox(exp.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示")
        End Try
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Deletes the selected sheet. It needs a value in PDDIDTextBox and a status other than 审核. The
    ''' status is trimmed before comparing, so trailing spaces in the stored value still match.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If Me.PDDIDTextBox.Text = "" Then
            Dim s As String
            s = ("内容为空！删除无法进行。")
            MsgBox(s, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需删除请先撤销审核。", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Dim ds As Object
        ' DefaultButton2 makes No the default answer, so pressing Enter cancels. The returned
        ' MsgBoxResult is compared with vbYes.
        ds = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "提示")
        If ds = vbYes Then
            ' The header row is deleted by its ID. Every row keyed by the sheet number is then
            ' removed from DQKC, PDDNR, KCZ and KCZNR.
            Me.PDDTableAdapter.DeleteQuery(Me.PDDIDTextBox.Text)
            Me.DQKCTableAdapter.DeleteQuery(Me.BHTextBox.Text)
            Me.PDDNRTableAdapter.DeleteQueryBH(Me.BHTextBox.Text)
            Me.KCZTableAdapter.DeleteQuery(Me.BHTextBox.Text)
            Me.KCZNRTableAdapter.DeleteQuery(Me.BHTextBox.Text)
            ' Only the header table is refilled here. The line grid is reloaded only when the text
            ' of BHTextBox changes.
            Me.PDDTableAdapter.Fill(Me.DrabeDexDataSet5.PDD)
            Me.PDDTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Audits the sheet by posting its item lines into the stock tables and then marking the header
    ''' 审核. The guards mirror delete: an ID is required, and a sheet already at 审核 is refused.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If Me.PDDIDTextBox.Text = "" Then
            Dim s As String
            s = ("内容为空！审核无法进行。")
            MsgBox(s, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核。", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Dim ds As Object
        ds = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "提示")
        If ds = vbYes Then
            ' The ledger header is written before the item loop. If a later insert throws, the
            ' rows already written for this sheet number are removed and the status
            ' below is not set.
            Try
            ' Header values come from the form controls, not the stored row, so whatever the boxes
            ' show at this moment is what gets posted.
            Me.KCZTableAdapter.InsertQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.LXComboBox.Text, Me.CKComboBox.Text, "", Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text) '库存账更新

            '库存审核
            Dim i As Integer
            Dim DDBH As String
            Dim DHSPBM As String
            Dim DHSPSL As String
            Dim dang As String
            Dim ckValue As String
            Dim gg As String
            Dim Desc As String
            ' Each grid row yields one movement row in DQKC and one detail row in KCZNR, all keyed
            ' by the sheet number. Cells are read by position 2 to 8, so reordering or inserting
            ' grid columns changes which values are posted.
            For i = 0 To Me.PDDNRDataGridView.RowCount - 1
                DDBH = Me.PDDNRDataGridView.Rows(i).Cells(2).Value
                DHSPBM = Me.PDDNRDataGridView.Rows(i).Cells(3).Value
                DHSPSL = Me.PDDNRDataGridView.Rows(i).Cells(4).Value
                dang = Me.PDDNRDataGridView.Rows(i).Cells(5).Value
                ckValue = Me.PDDNRDataGridView.Rows(i).Cells(6).Value
                gg = Me.PDDNRDataGridView.Rows(i).Cells(7).Value
                Desc = Me.PDDNRDataGridView.Rows(i).Cells(8).Value
                ' The quantity is posted negated and the amount takes its sign. A line with
                ' count 5 and price 2.5 posts quantity -5 and amount -12.5. The cells are strings,
                ' so this relies on implicit numeric conversion, and a non-numeric or empty cell
                ' throws here.
                Me.DQKCTableAdapter.InsertQuery(Me.BHTextBox.Text, DDBH, dang, -DHSPSL, dang * -DHSPSL, Today, Me.CKComboBox.Text)
                ' The detail row gets the count as entered, not negated. A count of 5 posts -5 to
                ' DQKC but 5 here.
                Me.KCZNRTableAdapter.InsertQuery(Me.BHTextBox.Text, DDBH, DHSPBM, DHSPSL, dang, ckValue, gg, Desc)

            Next
            Catch exp As Exception
                ' Cleanup deletes by sheet number in all three posting tables, including the KCZ
                ' header written before the loop. Exit Sub then skips the status change and the
                ' refill.
                Me.DQKCTableAdapter.DeleteQuery(Me.BHTextBox.Text)
                Me.KCZTableAdapter.DeleteQuery(Me.BHTextBox.Text)
                Me.KCZNRTableAdapter.DeleteQuery(Me.BHTextBox.Text)
                MsgBox(exp.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示")
                Exit Sub
            End Try

            ' Reached only after every line has posted. The status is set and the header table is
            ' refilled so the new state shows.
            Me.PDDTableAdapter.SH("审核", Me.PDDIDTextBox.Text)
            Me.PDDTableAdapter.Fill(Me.DrabeDexDataSet5.PDD)
            Me.PDDTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Reverses an audit. Only the exact trimmed value 未审核 blocks it, so any other status lets it
    ''' proceed.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If Me.PDDIDTextBox.Text = "" Then
            Dim s As String
            s = ("内容为空！撤销审核无法进行。")
            MsgBox(s, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Trim(Me.StatusTextBox.Text) = "未审核" Then
            MsgBox("该单未审核。", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Dim ds As Object
        ds = MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "提示")
        If ds = vbYes Then
            ' The status is reset first. The DQKC, KCZ and KCZNR rows posted under this sheet
            ' number are then deleted, while the PDDNR lines stay, so the sheet can be edited and
            ' audited again.
            Me.PDDTableAdapter.SH("未审核", Me.PDDIDTextBox.Text)

            '库存账

            Me.DQKCTableAdapter.DeleteQuery(Me.BHTextBox.Text)

            '库存账明细帐
            Me.KCZTableAdapter.DeleteQuery(Me.BHTextBox.Text)
            Me.KCZNRTableAdapter.DeleteQuery(Me.BHTextBox.Text)

            Me.PDDTableAdapter.Fill(Me.DrabeDexDataSet5.PDD)
            Me.PDDTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmPDDNA.Show()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmPDDNRM.Show()
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.PDDNRDataGridView.CurrentCell.Value.ToString = "" Then
            Dim s As String
            s = ("内容为空！删除无法进行。")
            MsgBox(s, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Dim ds As Object
        ds = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "提示")
        If ds = vbYes Then

            Me.PDDNRTableAdapter.DeleteQuery(Me.PDDNRDataGridView.CurrentCell.Value.ToString)
            Me.PDDNRTableAdapter.FillBy(Me.DrabeDexDataSet5.PDDNR, Me.BHTextBox.Text)
            Me.PDDNRTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Enters edit mode for sheets not at 审核 by swapping which button pair is visible. Nothing is
    ''' written until Button3 is clicked.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        '修改
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核。", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = True
        Me.Button4.Visible = True
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        '盘点单打印
        If Me.PDDIDTextBox.Text = "" Then
            Dim s As String
            s = ("内容为空！")
            MsgBox(s, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        ' Prints through DgVprint1 with a preview dialog. The printed grid is PDDDataGridView, the
        ' list of sheet headers.
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "盘点单明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.myPreviewDialog
        DgVprint1.Print(Me.PDDDataGridView, False)

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub PDDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PDDNRDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' The colour is recomputed each time a cell is formatted, so the banding stays correct after
    ''' every refill or sort.
    ''' </summary>
    Private Sub PDDNRDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles PDDNRDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then ' evaluates True in even cycle; for the first, etc. row entry
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else ' evaluates True in odd cycle
            e.CellStyle.BackColor = Color.PowderBlue
        End If 'changes their back color

    End Sub

    Private Sub PDDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PDDDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Same alternating banding for the header grid.
    ''' </summary>
    Private Sub PDDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles PDDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then ' evaluates True in even cycle; for the first, etc. row entry
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else ' evaluates True in odd cycle
            e.CellStyle.BackColor = Color.PowderBlue
        End If 'changes their back color

    End Sub

    ''' <summary>
    ''' Saves an edit. The status is checked before the five required fields, so an audited sheet is
    ''' refused before any field message appears.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.BHTextBox.Text = "" Then
            MsgBox("盘点单号不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.LXComboBox.Text = "" Then
            MsgBox("类型不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Try
            ' The row is identified by PDDIDTextBox, the last argument. Status is not passed, so
            ' an edit never changes it.
            Me.PDDTableAdapter.UpdateQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.LXComboBox.Text, Me.CKComboBox.Text, Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text, Me.PDDIDTextBox.Text)
            Me.PDDTableAdapter.Fill(Me.DrabeDexDataSet5.PDD)
            Me.PDDTableAdapter.Connection.Close()
        Catch exp As DBConcurrencyException
            MsgBox(exp.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        Catch exp As Exception
            MsgBox(exp.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Cancels an edit by hiding the edit pair and refilling the headers, so the grid shows the
    ''' stored values again.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Button3.Visible = False
        Me.Button4.Visible = False
        Me.PDDTableAdapter.Fill(Me.DrabeDexDataSet5.PDD)
        Me.PDDTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Saves a new sheet. Number, type, warehouse, handler and department are checked in that
    ''' order, and it stops at the first empty one with its own message. The combos are only checked
    ''' for non-empty text, so typed values not in their lists are accepted.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.BHTextBox.Text = "" Then
            MsgBox("盘点单号不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.LXComboBox.Text = "" Then
            MsgBox("类型不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Try
            ' New sheets are always inserted with status 未审核, the value that the audit, unaudit
            ' and line-edit guards compare against.
            Me.PDDTableAdapter.InsertQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.LXComboBox.Text, Me.CKComboBox.Text, Me.JBRComboBox.Text, Me.BMComboBox.Text, "未审核", Me.DescriTextBox.Text)
            Me.PDDTableAdapter.Fill(Me.DrabeDexDataSet5.PDD)
            Me.PDDTableAdapter.Connection.Close()
        Catch exp As DBConcurrencyException
            MsgBox(exp.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        Catch exp As Exception
            MsgBox(exp.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Cancels a new sheet. Nothing was written, so the refill only reloads the stored headers.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.PDDTableAdapter.Fill(Me.DrabeDexDataSet5.PDD)
        Me.PDDTableAdapter.Connection.Close()
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Opening frmPDDNA is refused while the status is 审核, so the sheet has to be unaudited first.
    ''' </summary>
    Private Sub ToolStripButton4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        Else
            frmPDDNA.Show()
        End If
    End Sub

    ''' <summary>
    ''' Same status guard before frmPDDNRM is opened.
    ''' </summary>
    Private Sub ToolStripButton10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        Else
            frmPDDNRM.Show()
        End If

    End Sub

    ''' <summary>
    ''' Deletes one item line. OrElse short-circuits, so Value is not read when no cell is selected.
    ''' </summary>
    Private Sub ToolStripButton14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        If Me.PDDNRDataGridView.CurrentCell Is Nothing OrElse Me.PDDNRDataGridView.CurrentCell.Value.ToString = "" Then
            Dim s As String
            s = ("内容为空！删除无法进行。")
            MsgBox(s, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If

        Dim ds As Object
        ds = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "提示")
        If ds = vbYes Then

            ' The line is deleted by column 0 of the current row, whichever cell is selected. The
            ' lines are then reloaded for the current sheet number.
            Me.PDDNRTableAdapter.DeleteQuery(Me.PDDNRDataGridView.CurrentRow.Cells(0).Value.ToString)
            Me.PDDNRTableAdapter.FillBy(Me.DrabeDexDataSet5.PDDNR, Me.BHTextBox.Text)
            Me.PDDNRTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Searches the headers by the field chosen in ToolStripComboBox1. The branches are separate If
    ''' blocks, but each tests a different value, so at most one runs. With empty search text, every
    ''' branch except 显示全部 does nothing and the grid is left as it was.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        '查询
        If Me.ToolStripComboBox1.Text = "显示全部" Then
            Me.PDDTableAdapter.Fill(Me.DrabeDexDataSet5.PDD)
            Me.PDDTableAdapter.Connection.Close()
        End If
        If Me.ToolStripComboBox1.Text = "盘点单编号" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.PDDTableAdapter.FillBy(Me.DrabeDexDataSet5.PDD, Me.ToolStripTextBox1.Text)
                Me.PDDTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "类型" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.PDDTableAdapter.FillByLX(Me.DrabeDexDataSet5.PDD, Me.ToolStripTextBox1.Text)
                Me.PDDTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "仓库" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.PDDTableAdapter.FillByCK(Me.DrabeDexDataSet5.PDD, Me.ToolStripTextBox1.Text)
                Me.PDDTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "状态" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.PDDTableAdapter.FillBySTATUS(Me.DrabeDexDataSet5.PDD, Me.ToolStripTextBox1.Text)
                Me.PDDTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "经办人" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.PDDTableAdapter.FillByJBR(Me.DrabeDexDataSet5.PDD, Me.ToolStripTextBox1.Text)
                Me.PDDTableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "部门" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.PDDTableAdapter.FillByBM(Me.DrabeDexDataSet5.PDD, Me.ToolStripTextBox1.Text)
                Me.PDDTableAdapter.Connection.Close()
            End If
        End If
        ' The text is parsed before the empty check, so empty text fails TryParse and shows the
        ' format error. ToolStripComboBox2 supplies one of =, >, <, <= or >=; any other value
        ' leaves the grid unchanged.
        If Me.ToolStripComboBox1.Text = "盘点时间" Then
            Dim t As Date
            If Date.TryParse(Me.ToolStripTextBox1.Text, t) Then
            Else
                MessageBox.Show("时间格式错误 ")
                ToolStripTextBox1.Focus()
                Exit Sub
            End If
            If Me.ToolStripTextBox1.Text <> "" Then
                If Me.ToolStripComboBox2.Text = "=" Then
                    Me.PDDTableAdapter.FillBySJ(Me.DrabeDexDataSet5.PDD, CDate(Me.ToolStripTextBox1.Text))
                    Me.PDDTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = ">" Then
                    Me.PDDTableAdapter.FillBySJD(Me.DrabeDexDataSet5.PDD, CDate(Me.ToolStripTextBox1.Text))
                    Me.PDDTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = "<" Then
                    Me.PDDTableAdapter.FillBySJX(Me.DrabeDexDataSet5.PDD, CDate(Me.ToolStripTextBox1.Text))
                    Me.PDDTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = "<=" Then
                    Me.PDDTableAdapter.FillBySJXD(Me.DrabeDexDataSet5.PDD, CDate(Me.ToolStripTextBox1.Text))
                    Me.PDDTableAdapter.Connection.Close()
                End If
                If Me.ToolStripComboBox2.Text = ">=" Then
                    Me.PDDTableAdapter.FillBySJDD(Me.DrabeDexDataSet5.PDD, CDate(Me.ToolStripTextBox1.Text))
                    Me.PDDTableAdapter.Connection.Close()
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change, whether typed or set in code, so the line grid always follows the
    ''' number in BHTextBox. When the text is typed, each keystroke runs its own query.
    ''' </summary>
    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        Me.PDDNRTableAdapter.FillBy(Me.DrabeDexDataSet5.PDDNR, Me.BHTextBox.Text)
        Me.PDDNRTableAdapter.Connection.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

    End Sub
End Class
