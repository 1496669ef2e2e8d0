''' <summary>
''' Shows the CGHT table of DrabeDexDataSet3 in a grid and lets the user add, edit, delete, review
''' and un-review records, filter the grid and print it. On load, the form fills the table, loads
''' three combo boxes with lookup lists and disables toolbar buttons whose permission check fails.
''' Every write is a table adapter query that goes straight to the database and is followed by a
''' Fill to reload the in-memory table, after which the adapter connection is closed.
''' Button1/Button2 confirm or cancel an add and Button3/Button4 confirm or cancel an edit; a
''' toolbar click shows one pair, and a successful confirm or any cancel hides it again.
''' </summary>
Public Class frmCGHT
    Private Sub CGHTBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGHTBindingNavigatorSaveItem.Click
        ' Validate pushes pending control input before EndEdit commits the current row to the
        ' in-memory CGHT table; no database write happens here.
        Me.Validate()
        Me.CGHTBindingSource.EndEdit()
    End Sub
    ''' <summary>
    ''' Maps a permission index to toolbar buttons: 19 add, 20 edit, 22 both review buttons, 23
    ''' print, 24 delete. Index 21 has no case, so a failed check for it changes nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 19
                ToolStripButton1.Enabled = False
            Case 20
                ToolStripButton2.Enabled = False
            Case 22
                ToolStripButton6.Enabled = False
                ToolStripButton7.Enabled = False
            Case 23
                ToolStripButton3.Enabled = False
            Case 24
                ToolStripButton8.Enabled = False
        End Select
    End Sub
    Private Sub frmCGHT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads every CGHT row; this form closes the adapter connection after each fill or query.
        Me.CGHTTableAdapter.Fill(Me.DrabeDexDataSet3.CGHT)
        CGHTTableAdapter.Connection.Close()
        ' Fills the three lookup combo boxes before the permission pass; each one clears its own
        ' items first, so the order among them has no effect.
        Call FKFS()
        Call BM()
        Call GYS()
        '========================================
        Call GetPo(frmMain.ToolStripStatusLabel5.Text)
        ' Each index from 19 to 24 is tested once, and a False result disables the buttons mapped
        ' to it; for example, TestPower(22) = False turns off both the review and un-review
        ' buttons.
        For i As Integer = 19 To 24
            If TestPower(i) = False Then Call DisableMenu(i)
        Next i
        '========================================

    End Sub
    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click
        'If we already are on a new row we want to display an error message
        If DrabeDexDataSet3.HasChanges Then
            Dim message As [String] = "You can't add a new customer until you've saved your current changes. Click Save Orders and then try again."
            MsgBox(message, MsgBoxStyle.Exclamation, "Updates Pending")
            Return
        End If


        'Clear the data set of any existing data
        DrabeDexDataSet3.Clear()

        'Get the bindingsources position property and count property

        With Me.CGHTBindingSource

            Dim RowCnt As Integer = .Count
            ' After the Clear above, Count is 0; AddNew appends one blank row and makes it
            ' current, so Count becomes 1, Position becomes 0, and MoveLast stays at 0.
            CGHTBindingSource.AddNew()
            Dim RowCntOK As Integer = .Count
            Dim PositionOK As Integer = .Position

            CGHTBindingSource.MoveLast()
            Dim position2 As Integer = .Position
        End With
    End Sub
    Private Sub ToolStripLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel3.Click
        'Commit any changes to database
        Me.Validate()
        'This will update the underlying table in memory
        Me.CGHTBindingSource.EndEdit()


    End Sub
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Empties the text fields, then shows only the add pair so that the edit confirm button
        ' cannot be used while a new record is being entered.
        Call QK()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
        ' The number is "CGHT" followed by a 14-digit local timestamp down to the second, so a
        ' click at 14:05:09 ends the number with 140509.
        BHTextBox.Text = "CGHT" & System.DateTime.Now.ToString("yyyyMMddHHmmss")
        ' QK does not reset the date pickers, so all four are set to today's date here.
        DateOnDateTimePicker.Value = Today()
        SXSJDateTimePicker.Value = Today()
        ZZSJDateTimePicker.Value = Today()
        FKQXDateTimePicker.Value = Today()

    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Trim ignores surrounding spaces. A record whose status is "审核" cannot enter edit mode;
        ' any other value, including empty, shows the edit pair and hides the add pair.
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核。", vbExclamation + vbApplicationModal, "提示 ")
        Else
            Button3.Visible = True
            Button4.Visible = True
            Button1.Visible = False
            Button2.Visible = False
        End If
    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'This will update the underlying table in memory
        Me.CGHTBindingSource.EndEdit()
        'Now save the change in the underlying table in memory to the database
        Try
            Me.CGHTTableAdapter.Update(Me.DrabeDexDataSet3.CGHT)
        Catch ex As System.Data.DBConcurrencyException


        Catch ex As Exception

            MsgBox(ex.Message, vbExclamation, "提示")
        End Try
    End Sub
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        ' An empty ID means no record is current, so there is nothing to delete.
        If CGHTIDTextBox.Text = "" Then
            Dim message As [String] = "内容为空！删除无法进行。"
            MsgBox(message, vbExclamation + vbApplicationModal, "提示 ")
        Else
            If Trim(StatusTextBox.Text) = "审核" Then
                MsgBox("该单已经审核。", vbExclamation + vbApplicationModal, "提示 ")
            Else
                ' DefaultButton2 makes No the default, so pressing Enter does not delete.
                Dim result = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + vbCritical + MsgBoxStyle.DefaultButton2, "提示")
                If result = MsgBoxResult.Yes Then
                    ' Deletes by ID directly in the database, and the Fill then reloads the table
                    ' so the grid stops showing the row.
                    CGHTTableAdapter.DeleteQuery(CGHTIDTextBox.Text)
                    Call CGHTTableAdapter.Fill(DrabeDexDataSet3.CGHT)
                    CGHTTableAdapter.Connection.Close()
                Else
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears the text and combo fields used for a new record. CGHTIDTextBox, StatusTextBox and the
    ''' date pickers are left unchanged; ToolStripButton1_Click resets the dates itself.
    ''' </summary>
    Private Sub QK()
        MCTextBox.Text = ""
        BHTextBox.Text = ""
        CGDBComboBox.Text = ""
        GYSComboBox.Text = ""
        CGBMComboBox.Text = ""
        YFDBTextBox.Text = ""
        JFDBTextBox.Text = ""
        PhoneTextBox.Text = ""
        LXComboBox.Text = ""
        FaxTextBox.Text = ""
        AddressTextBox.Text = ""
        QYDDTextBox.Text = ""
        PriceTextBox.Text = ""
        FKFSComboBox.Text = ""
        FKLXComboBox.Text = ""
        HTTKTextBox.Text = ""
        DescriTextBox.Text = ""
    End Sub
    ''' <summary>
    ''' Enables every input field, including StatusTextBox and the four date pickers.
    ''' </summary>
    Private Sub KY()
        MCTextBox.Enabled = True
        BHTextBox.Enabled = True
        CGDBComboBox.Enabled = True
        GYSComboBox.Enabled = True
        CGBMComboBox.Enabled = True
        YFDBTextBox.Enabled = True
        JFDBTextBox.Enabled = True
        PhoneTextBox.Enabled = True
        LXComboBox.Enabled = True
        FaxTextBox.Enabled = True
        AddressTextBox.Enabled = True
        QYDDTextBox.Enabled = True
        PriceTextBox.Enabled = True
        FKFSComboBox.Enabled = True
        FKLXComboBox.Enabled = True
        HTTKTextBox.Enabled = True
        DescriTextBox.Enabled = True
        DateOnDateTimePicker.Enabled = True
        SXSJDateTimePicker.Enabled = True
        ZZSJDateTimePicker.Enabled = True
        FKQXDateTimePicker.Enabled = True

        StatusTextBox.Enabled = True
    End Sub
    Private Sub MCTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MCTextBox.TextChanged

    End Sub
    Private Sub MCTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MCTextBox.Validated
        ' Runs after focus leaves the box. Only a truly empty string is flagged, so text made only
        ' of spaces passes; passing an empty message to SetError removes the error icon.
        If MCTextBox.Text = "" Then
            ErrorProvider1.SetError(MCTextBox, "请输入合同主题")
        Else
            ErrorProvider1.SetError(MCTextBox, "")
        End If
    End Sub
    ''' <summary>
    ''' Clears the list first so that repeated calls do not add duplicates, then adds the MC value
    ''' of each object returned by ShowGYS. The combo holds only those strings and no keys.
    ''' </summary>
    Public Sub GYS()
        GYSComboBox.Items.Clear()
        Dim eComm As New eCommDBCall
        Dim colGys As Collection
        Dim objGys As GYS
        colGys = eComm.ShowGYS
        For Each objGys In colGys
            GYSComboBox.Items.Add(objGys.MC)
        Next
    End Sub
    ''' <summary>
    ''' Same pattern as GYS: clear, then add the MC of each object from ShowBM to CGBMComboBox.
    ''' </summary>
    Public Sub BM()
        CGBMComboBox.Items.Clear()
        Dim eComm As New eCommDBCall
        Dim colBM As Collection
        Dim objBM As BM
        colBM = eComm.ShowBM
        For Each objBM In colBM
            CGBMComboBox.Items.Add(objBM.MC)
        Next
    End Sub
    ''' <summary>
    ''' Same pattern: each MC from ShowZFFS goes into FKFSComboBox, so its items come from the ZFFS
    ''' collection.
    ''' </summary>
    Public Sub FKFS()
        FKFSComboBox.Items.Clear()
        Dim eComm As New eCommDBCall
        Dim colZFFS As Collection
        Dim objZFFS As ZFFS
        colZFFS = eComm.ShowZFFS
        For Each objZFFS In colZFFS
            FKFSComboBox.Items.Add(objZFFS.MC)
        Next
    End Sub
    Private Sub CGBMComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGBMComboBox.SelectedIndexChanged

    End Sub
    Private Sub GYSComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GYSComboBox.SelectedIndexChanged

    End Sub
    Private Sub DateOnDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateOnDateTimePicker.ValueChanged

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Commit any changes to database

        If MCTextBox.Text = "" Then
            MsgBox("合同主题不能为空", vbExclamation + vbApplicationModal, "提示 ")
        Else
            If PriceTextBox.Text = "" Then
                MsgBox("合同金额不能为空", vbExclamation + vbApplicationModal, "提示 ")
                PriceTextBox.Focus()
            Else
                If IsNumeric(PriceTextBox.Text) = False Then
                    MsgBox("类型错误", vbExclamation + vbApplicationModal, "提示 ")
                    PriceTextBox.Focus()
                Else

                    Try
                        Me.CGHTTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, Trim(MCTextBox.Text), Trim(LXComboBox.Text), Trim(GYSComboBox.Text), YFDBTextBox.Text, Trim(PhoneTextBox.Text), Trim(FaxTextBox.Text), Trim(AddressTextBox.Text), Trim(QYDDTextBox.Text), Trim(JFDBTextBox.Text), SXSJDateTimePicker.Value, ZZSJDateTimePicker.Value, PriceTextBox.Text, FKQXDateTimePicker.Value, Trim(FKLXComboBox.Text), Trim(FKFSComboBox.Text), Trim(HTTKTextBox.Text), Trim(DescriTextBox.Text), Trim(CGBMComboBox.Text), Trim(CGBMComboBox.Text))

                        Me.CGHTTableAdapter.Fill(Me.DrabeDexDataSet3.CGHT)
                        CGHTTableAdapter.Connection.Close()

                    Catch ex As System.Data.DBConcurrencyException
                        MsgBox(ex.Message, vbExclamation, "提示")
                    Catch ex As Exception
                        MsgBox(ex.Message, vbExclamation, "提示")
                    End Try
                    MsgBox("记录已经成功添加", vbExclamation + vbApplicationModal, "提示 ")
                    Button1.Visible = False
                    Button2.Visible = False
                End If
            End If
        End If
    End Sub
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        ' Closes the form and does not save anything.
        Me.Close()
    End Sub
    Private Sub PriceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriceTextBox.TextChanged

    End Sub
    ''' <summary>
    ''' Checks only for emptiness; non-numeric text passes here and is rejected by IsNumeric when
    ''' the record is saved.
    ''' </summary>
    Private Sub PriceTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles PriceTextBox.Validated
        If PriceTextBox.Text = "" Then
            ErrorProvider1.SetError(PriceTextBox, "请输入类型正确的金额")
        Else
            ErrorProvider1.SetError(PriceTextBox, "")
        End If
    End Sub
    Private Sub DateOnDateTimePicker_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CGHTTableAdapter.Fill(DrabeDexDataSet3.CGHT)
        CGHTTableAdapter.Connection.Close()
        Button1.Visible = False
        Button2.Visible = False
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CGHTTableAdapter.Fill(DrabeDexDataSet3.CGHT)
        CGHTTableAdapter.Connection.Close()
        Button3.Visible = False
        Button4.Visible = False
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MCTextBox.Text = "" Then
            MsgBox("合同主题不能为空", vbExclamation + vbApplicationModal, "提示 ")
        Else
            If PriceTextBox.Text = "" Then
                MsgBox("合同金额不能为空", vbExclamation + vbApplicationModal, "提示 ")
            Else
                If IsNumeric(PriceTextBox.Text) = False Then
                    MsgBox("类型错误", vbExclamation + vbApplicationModal, "提示 ")
                Else
                    Try
                        Me.CGHTTableAdapter.UpdateQuery(BHTextBox.Text, DateOnDateTimePicker.Value, MCTextBox.Text, LXComboBox.Text, GYSComboBox.Text, YFDBTextBox.Text, PhoneTextBox.Text, FaxTextBox.Text, AddressTextBox.Text, QYDDTextBox.Text, JFDBTextBox.Text, SXSJDateTimePicker.Value, ZZSJDateTimePicker.Value, PriceTextBox.Text, FKQXDateTimePicker.Value, FKLXComboBox.Text, FKFSComboBox.Text, HTTKTextBox.Text, DescriTextBox.Text, CGBMComboBox.Text, CGBMComboBox.Text, StatusTextBox.Text, CGHTIDTextBox.Text)

                        CGHTTableAdapter.Fill(DrabeDexDataSet3.CGHT)
                        CGHTTableAdapter.Connection.Close()

                    Catch ex As System.Data.DBConcurrencyException
                        MsgBox(ex.Message, vbExclamation, "提示")
                    Catch ex As Exception
                        MsgBox(ex.Message, vbExclamation, "提示")
                    End Try
                    MsgBox("记录已经成功修改", vbExclamation + vbApplicationModal, "提示 ")
                    Button3.Visible = False
                    Button4.Visible = False

                End If
            End If
        End If
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Prints the current contents of CGHTDataGridView in grid mode under a centered title, so
        ' any active filter applies to the printout.
        DgVprint1.Alignment = Drawing.StringAlignment.Center

        DgVprint1.MainTitle = "采购合同明细表"

        DgVprint1.PrintType = VBprinter.DGVprint.mytype.grid
        DgVprint1.Print(Me.CGHTDataGridView, False)

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' The exact text of ToolStripComboBox1 selects which Fill method reloads the table, and
        ' the search box text is the parameter. For example, "供应商" with text X calls
        ' FillByGYS(table, X). "显示全部" ignores the search box, and unmatched text leaves the table
        ' as it is.
        If ToolStripComboBox1.Text = "显示全部" Then
            Call CGHTTableAdapter.Fill(Me.DrabeDexDataSet3.CGHT)
            CGHTTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "合同编号" Then
            Call CGHTTableAdapter.FillByBH(Me.DrabeDexDataSet3.CGHT, ToolStripTextBox1.Text)
            CGHTTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "供应商" Then
            Call CGHTTableAdapter.FillByGYS(Me.DrabeDexDataSet3.CGHT, ToolStripTextBox1.Text)
            CGHTTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "采购部门" Then
            Call CGHTTableAdapter.FillByCGBM(Me.DrabeDexDataSet3.CGHT, ToolStripTextBox1.Text)
            CGHTTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "合同类型" Then
            Call CGHTTableAdapter.FillByLX(Me.DrabeDexDataSet3.CGHT, ToolStripTextBox1.Text)
            CGHTTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "付款方式" Then
            Call CGHTTableAdapter.FillByFKFS(Me.DrabeDexDataSet3.CGHT, ToolStripTextBox1.Text)
            CGHTTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "付款类型" Then
            Call CGHTTableAdapter.FillByFKLX(Me.DrabeDexDataSet3.CGHT, ToolStripTextBox1.Text)
            CGHTTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "状态" Then
            Call CGHTTableAdapter.FillBySTATUS(Me.DrabeDexDataSet3.CGHT, ToolStripTextBox1.Text)
            CGHTTableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Review needs a current record that is not already "审核"; after confirmation,
        ' UpdateQuerySH writes "审核" for that ID and the table is reloaded.
        If CGHTIDTextBox.Text = "" Then
            Dim message As [String] = "内容为空！审核无法进行。"
            MsgBox(message, vbExclamation + vbApplicationModal, "提示 ")
        Else
            If Trim(StatusTextBox.Text) = "审核" Then
                MsgBox("该单已经审核。", vbExclamation + vbApplicationModal, "提示 ")
            Else
                Dim result = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.YesNo + vbCritical + MsgBoxStyle.DefaultButton2, "提示")
                If result = MsgBoxResult.Yes Then
                    ' Only the status column is written here; once it reads "审核", edit and delete
                    ' both refuse this record.
                    CGHTTableAdapter.UpdateQuerySH("审核", CGHTIDTextBox.Text)
                    Call CGHTTableAdapter.Fill(DrabeDexDataSet3.CGHT)
                    CGHTTableAdapter.Connection.Close()
                Else
                End If
            End If
        End If
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If CGHTIDTextBox.Text = "" Then
            Dim message As [String] = "内容为空！撤销审核无法进行。"
            MsgBox(message, vbExclamation + vbApplicationModal, "提示 ")
        Else
            ' Un-review refuses only when the status is exactly "未审核" after trimming; any other
            ' value, empty included, goes on to set "未审核".
            If Trim(StatusTextBox.Text) = "未审核" Then
                MsgBox("该单未审核。", vbExclamation + vbApplicationModal, "提示 ")
            Else
                Dim result = MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.YesNo + vbCritical + MsgBoxStyle.DefaultButton2, "提示")
                If result = MsgBoxResult.Yes Then
                    CGHTTableAdapter.UpdateQuerySH("未审核", CGHTIDTextBox.Text)
                    Call CGHTTableAdapter.Fill(DrabeDexDataSet3.CGHT)
                    CGHTTableAdapter.Connection.Close()
                Else
                End If
            End If
        End If
    End Sub

    Private Sub CGHTDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGHTDataGridView.CellContentClick

    End Sub

    Private Sub CGHTDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGHTDataGridView.CellFormatting
        ' Alternates colours by row index: rows 0, 2, 4 get AntiqueWhite and rows 1, 3, 5 get
        ' PowderBlue. It runs for every formatted cell, so the colours follow the rows after
        ' sorting or filtering.
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = (Color.AntiqueWhite)
        Else
            e.CellStyle.BackColor = (Color.PowderBlue)
        End If
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checks run in order and stop at the first failure: subject not empty, price not empty,
        ' then price numeric. For example, "abc" fails the third check and "12.5" passes.
        If MCTextBox.Text = "" Then
            MsgBox("合同主题不能为空", vbExclamation + vbApplicationModal, "提示 ")
        Else
            If PriceTextBox.Text = "" Then
                MsgBox("合同金额不能为空", vbExclamation + vbApplicationModal, "提示 ")
            Else
                If IsNumeric(PriceTextBox.Text) = False Then
                    MsgBox("类型错误", vbExclamation + vbApplicationModal, "提示 ")
                Else

                    Try
                        ' Inserts the field values as typed, with no trimming; BHTextBox supplies
                        ' the number generated when add mode was opened.
                        Me.CGHTTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, MCTextBox.Text, LXComboBox.Text, GYSComboBox.Text, YFDBTextBox.Text, PhoneTextBox.Text, FaxTextBox.Text, AddressTextBox.Text, QYDDTextBox.Text, JFDBTextBox.Text, SXSJDateTimePicker.Value, ZZSJDateTimePicker.Value, PriceTextBox.Text, FKQXDateTimePicker.Value, FKLXComboBox.Text, FKFSComboBox.Text, HTTKTextBox.Text, DescriTextBox.Text, CGDBComboBox.Text, CGBMComboBox.Text)

                        ' The reload runs only if the insert did not throw, so the grid shows the
                        ' new row only on success.
                        CGHTTableAdapter.Fill(DrabeDexDataSet3.CGHT)
                        CGHTTableAdapter.Connection.Close()

                    Catch ex As System.Data.DBConcurrencyException
                        ' On any failure the handler shows the message and exits before the
                        ' success message, leaving Button1/Button2 visible so the user can correct
                        ' the input and retry.
                        MsgBox(ex.Message, vbExclamation, "提示")
                        Exit Sub
                    Catch ex As Exception
                        MsgBox(ex.Message, vbExclamation, "提示")
                        Exit Sub
                    End Try
                    ' Reached only after the insert and reload both succeeded; hiding the pair
                    ' ends add mode.
                    MsgBox("记录已经成功添加", vbExclamation + vbApplicationModal, "提示 ")
                    Button1.Visible = False
                    Button2.Visible = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancelling add mode hides the pair and reloads the table, so the grid again shows only
    ''' stored rows.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button1.Visible = False
        Button2.Visible = False
        Call CGHTTableAdapter.Fill(DrabeDexDataSet3.CGHT)
        CGHTTableAdapter.Connection.Close()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The same three checks as the add handler, in the same order, guard the update.
        If MCTextBox.Text = "" Then
            MsgBox("合同主题不能为空", vbExclamation + vbApplicationModal, "提示 ")
        Else
            If PriceTextBox.Text = "" Then
                MsgBox("合同金额不能为空", vbExclamation + vbApplicationModal, "提示 ")
            Else
                If IsNumeric(PriceTextBox.Text) = False Then
                    MsgBox("类型错误", vbExclamation + vbApplicationModal, "提示 ")
                Else
                    Try
                        ' The last argument, CGHTIDTextBox.Text, identifies the row to update.
                        ' StatusTextBox.Text is written back as well, and edit mode opens only for
                        ' records not marked "审核".
                        Me.CGHTTableAdapter.UpdateQuery(BHTextBox.Text, DateOnDateTimePicker.Value, MCTextBox.Text, LXComboBox.Text, GYSComboBox.Text, YFDBTextBox.Text, PhoneTextBox.Text, FaxTextBox.Text, AddressTextBox.Text, QYDDTextBox.Text, JFDBTextBox.Text, SXSJDateTimePicker.Value, ZZSJDateTimePicker.Value, PriceTextBox.Text, FKQXDateTimePicker.Value, FKLXComboBox.Text, FKFSComboBox.Text, HTTKTextBox.Text, DescriTextBox.Text, CGDBComboBox.Text, CGBMComboBox.Text, StatusTextBox.Text, CGHTIDTextBox.Text)

                        CGHTTableAdapter.Fill(DrabeDexDataSet3.CGHT)
                        CGHTTableAdapter.Connection.Close()

                    Catch ex As System.Data.DBConcurrencyException
                        ' A failed update leaves Button3/Button4 visible and skips the success
                        ' message, so the edit can be retried.
                        MsgBox(ex.Message, vbExclamation, "提示")
                        Exit Sub
                    Catch ex As Exception
                        MsgBox(ex.Message, vbExclamation, "提示")
                        Exit Sub
                    End Try
                    MsgBox("记录已经成功修改", vbExclamation + vbApplicationModal, "提示 ")
                    Button3.Visible = False
                    Button4.Visible = False

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancelling edit mode hides the edit pair and reloads the table, so the grid shows the stored
    ''' values again.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button3.Visible = False
        Button4.Visible = False
        CGHTTableAdapter.Fill(DrabeDexDataSet3.CGHT)
        CGHTTableAdapter.Connection.Close()
    End Sub
End Class
