''' <summary>
''' Keeps insurance claim records in the BXLP table: the grid and fields show rows that
''' BXLPTableAdapter loads, and toolbar buttons start adding, editing, deleting, searching or
''' printing. Adding and editing take two steps. ToolStripButton1 or ToolStripButton2 shows a
''' confirm/cancel pair (Button1/Button2 or Button3/Button4), and the confirm button validates the
''' fields and writes them with InsertQuery or UpdateQuery. Each successful write, delete or cancel
''' ends by refilling the table. Typing a customer number looks up that customer's name, SSFB and
''' serial number through eCommDBCall, which also supplies the insurer list at load, when TestPower
''' decides which of six toolbar buttons stay enabled.
''' </summary>
Public Class frmBXLP

    ''' <summary>
    ''' Maps a permission code to one toolbar button: 233 to ToolStripButton1, 234 to 2, 235 to 3,
    ''' 236 to 6, 237 to 7 and 238 to 8. Any other code changes nothing, and buttons 4, 5 and 9 are
    ''' never disabled here.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 233
                Me.ToolStripButton1.Enabled = False
            Case 234
                Me.ToolStripButton2.Enabled = False
            Case 235
                Me.ToolStripButton3.Enabled = False
            Case 236
                Me.ToolStripButton6.Enabled = False
            Case 237
                Me.ToolStripButton7.Enabled = False
            Case 238
                Me.ToolStripButton8.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Validate commits the focused control's pending value before EndEdit pushes the binding
    ''' source's current edit into the data set, and only then does UpdateAll write pending changes,
    ''' so a value still being typed is included.
    ''' </summary>
    Private Sub BXLPBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.BXLPBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet1)

    End Sub

    Private Sub frmBXLP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BXLPTableAdapter.Fill(Me.DrabeDexDataSet1.BXLP)
        BXGSShow()

        Call GetPo(frmMain.ToolStripStatusLabel5.Text)
        ' Each code from 233 to 238 is checked in turn, and a False result passes the code to
        ' DisableMenu; for example, TestPower(236) = False disables ToolStripButton6.
        For i As Integer = 233 To 238
            If TestPower(i) = False Then
                DisableMenu(i)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clears the three customer fields, then fills them from each Cus that ShowHYLXByKH returns.
    ''' Each pass overwrites the last, so with several matches the final one is shown, and with none
    ''' the fields stay empty.
    ''' </summary>
    Sub NShowByMC(ByVal sMC As String)
        Me.SSFBTextBox.Text = ""
        Me.CustomerNameTextBox.Text = ""
        Me.SerialNumberTextBox.Text = ""
        Dim eComm As New eCommDBCall
        Dim BXRYs As Collection
        BXRYs = eComm.ShowHYLXByKH(sMC)
        For Each BXRY As Cus In BXRYs
            Me.CustomerNameTextBox.Text = BXRY.CustomerName
            Me.SSFBTextBox.Text = BXRY.SSFB
            Me.SerialNumberTextBox.Text = BXRY.SerialNumber
        Next
    End Sub

    ''' <summary>
    ''' Resets the inputs for a new record: text fields become empty, the two price fields become
    ''' "0" so they pass the empty and IsNumeric checks, and all five date pickers go to today.
    ''' Clearing CustomerNumberTextBox also raises its TextChanged handler, which runs a lookup for
    ''' an empty number.
    ''' </summary>
    Private Sub QK()
        Me.CustomerNumberTextBox.Text = ""
        Me.CustomerNameTextBox.Text = ""
        Me.SerialNumberTextBox.Text = ""
        Me.SSFBTextBox.Text = ""
        Me.PhoneTextBox.Text = ""
        Me.LXRTextBox.Text = ""
        Me.BXBAHTextBox.Text = ""
        Me.EmployeeTextBox.Text = ""
        Me.Employee1TextBox.Text = ""
        Me.SYRTextBox.Text = ""
        Me.LKRTextBox.Text = ""
        Me.PriceTextBox.Text = 0
        Me.Price1TextBox.Text = 0
        Me.SumFeeTextBox.Text = ""
        Me.TBGSComboBox.Text = ""
        Me.DescriTextBox.Text = ""
        Me.JASJDateTimePicker.Value = Today
        Me.JSSJDateTimePicker.Value = Today
        Me.PKSJDateTimePicker.Value = Today
        Me.LKSJDateTimePicker.Value = Today
        Me.LKSJ1DateTimePicker.Value = Today
    End Sub

    Private Sub TBGSComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TBGSComboBox.SelectedIndexChanged

    End Sub

    Private Sub JASJDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JASJDateTimePicker.ValueChanged

    End Sub

    Private Sub LKSJDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LKSJDateTimePicker.ValueChanged

    End Sub

    Private Sub LKSJ1DateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LKSJ1DateTimePicker.ValueChanged

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Clears the form, stamps a fresh number, shows the add pair (Button1 saves, Button2
        ' cancels) and hides the edit pair, so only one pending action is offered.
        Call QK()
        ' The parts are zero-padded, so 2011-03-05 09:07:04 gives "LPD20110305090704". The number's
        ' length is always the same.
        Me.BHTextBox.Text = "LPD" & DateTime.Now.ToString("yyyyMMddHHmmss", System.Globalization.CultureInfo.InvariantCulture)
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False
        Me.CustomerNumberTextBox.Focus()

    End Sub

    ''' <summary>
    ''' Checks run in a fixed order (name, Price1, Price, SumFee, insurer) and stop at the first
    ''' failure, moving focus to the failing field except for the name. IsNumeric accepts text such
    ''' as "12.5" but rejects "12a".
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.CustomerNameTextBox.Text = "" Then
            MsgBox("会员名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.Price1TextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Me.Price1TextBox.Focus()
            Exit Sub
        End If
        If IsNumeric(Me.Price1TextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Me.Price1TextBox.Focus()
            Exit Sub
        End If
        If Me.PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Me.PriceTextBox.Focus()
            Exit Sub
        End If
        If IsNumeric(Me.PriceTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Me.PriceTextBox.Focus()
            Exit Sub
        End If
        If Me.SumFeeTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Me.SumFeeTextBox.Focus()
            Exit Sub
        End If
        If IsNumeric(Me.SumFeeTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Me.SumFeeTextBox.Focus()
            Exit Sub
        End If

        If Me.TBGSComboBox.Text = "" Then
            MsgBox("保险公司不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Me.TBGSComboBox.Focus()
            Exit Sub
        End If
        Try
            ' The second argument is always an empty string, and amounts go in as the text that
            ' passed IsNumeric. The refill and success message run only if the insert does not
            ' throw.
            Me.BXLPTableAdapter.InsertQuery(Me.CustomerNumberTextBox.Text, "", Me.SSFBTextBox.Text, Me.SerialNumberTextBox.Text, Me.CustomerNameTextBox.Text, Me.LXRTextBox.Text, Me.PhoneTextBox.Text, Me.BHTextBox.Text, Me.TBGSComboBox.Text, Me.BXBAHTextBox.Text, Me.EmployeeTextBox.Text, Me.Employee1TextBox.Text, Me.SYRTextBox.Text, Me.LKRTextBox.Text, Me.PriceTextBox.Text, Me.Price1TextBox.Text, Me.SumFeeTextBox.Text, Me.JASJDateTimePicker.Value, Me.JSSJDateTimePicker.Value, Me.PKSJDateTimePicker.Value, Me.LKSJDateTimePicker.Value, Me.LKSJ1DateTimePicker.Value, Me.DescriTextBox.Text)
            Me.BXLPTableAdapter.Fill(Me.DrabeDexDataSet1.BXLP)
            MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        ' Runs whether or not the insert succeeded, so after an error the user must restart from
        ' ToolStripButton1 to retry; the typed values are kept.
        Me.Button1.Visible = False
        Me.Button2.Visible = False

    End Sub

    ''' <summary>
    ''' Only swaps the button pairs; Button4 later saves the fields currently shown against the id
    ''' in BXLPIDTextBox.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = True
        Me.Button4.Visible = True
    End Sub

    ''' <summary>
    ''' Uses the same validation sequence as Button1_Click; keep the two in step when adding a rule.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.CustomerNameTextBox.Text = "" Then
            MsgBox("会员名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Me.Price1TextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Me.Price1TextBox.Focus()
            Exit Sub
        End If
        If IsNumeric(Me.Price1TextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Me.Price1TextBox.Focus()
            Exit Sub
        End If
        If Me.PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Me.PriceTextBox.Focus()
            Exit Sub
        End If
        If IsNumeric(Me.PriceTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Me.PriceTextBox.Focus()
            Exit Sub
        End If
        If Me.SumFeeTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Me.SumFeeTextBox.Focus()
            Exit Sub
        End If
        If IsNumeric(Me.SumFeeTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Me.SumFeeTextBox.Focus()
            Exit Sub
        End If
        If Me.TBGSComboBox.Text = "" Then
            MsgBox("保险公司不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Me.TBGSComboBox.Focus()
            Exit Sub
        End If
        Try
            ' Passes the same values as the insert plus BXLPIDTextBox.Text last, which selects the
            ' row to change; BHTextBox is written back too, so editing it changes the stored
            ' number.
            Me.BXLPTableAdapter.UpdateQuery(Me.CustomerNumberTextBox.Text, "", Me.SSFBTextBox.Text, Me.SerialNumberTextBox.Text, Me.CustomerNameTextBox.Text, Me.LXRTextBox.Text, Me.PhoneTextBox.Text, Me.BHTextBox.Text, Me.TBGSComboBox.Text, Me.BXBAHTextBox.Text, Me.EmployeeTextBox.Text, Me.Employee1TextBox.Text, Me.SYRTextBox.Text, Me.LKRTextBox.Text, Me.PriceTextBox.Text, Me.Price1TextBox.Text, Me.SumFeeTextBox.Text, Me.JASJDateTimePicker.Value, Me.JSSJDateTimePicker.Value, Me.PKSJDateTimePicker.Value, Me.LKSJDateTimePicker.Value, Me.LKSJ1DateTimePicker.Value, Me.DescriTextBox.Text, Me.BXLPIDTextBox.Text)
            Me.BXLPTableAdapter.Fill(Me.DrabeDexDataSet1.BXLP)
            MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
        ' Hidden even after a failed update, as in Button1_Click.
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Cancelling an edit writes nothing; the refill reloads stored rows so the grid again matches
    ''' the database.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Button3.Visible = False
        Me.Button4.Visible = False
        Me.BXLPTableAdapter.Fill(Me.DrabeDexDataSet1.BXLP)
    End Sub

    ''' <summary>
    ''' Cancelling an add inserts nothing; the refill shows the stored rows again.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.BXLPTableAdapter.Fill(Me.DrabeDexDataSet1.BXLP)
    End Sub

    ''' <summary>
    ''' Clears first so repeated calls don't duplicate names, then adds one entry per BXGS from
    ''' ShowBXGS in the order returned; Class_Terminate_Renamed is called only after the loop
    ''' finishes.
    ''' </summary>
    Sub BXGSShow()
        Me.TBGSComboBox.Items.Clear()
        Dim eComm2 As New eCommDBCall
        Dim bxgss As Collection
        bxgss = eComm2.ShowBXGS()
        For Each bxgs As BXGS In bxgss
            Me.TBGSComboBox.Items.Add(bxgs.MC)
        Next
        eComm2.Class_Terminate_Renamed()
    End Sub

    ''' <summary>
    ''' An empty BXLPIDTextBox stops the delete with a message. DefaultButton2 makes No the default,
    ''' so pressing Enter at the prompt cancels; only Yes deletes by id and reloads the table.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Dim myit As Object
        If Me.BXLPIDTextBox.Text = "" Then
            Dim msg As String
            msg = "内容为空！删除无法进行。"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
        Else
            myit = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示")
            If myit = MsgBoxResult.Yes Then
                Me.BXLPTableAdapter.DeleteQuery(Me.BXLPIDTextBox.Text)
                Me.BXLPTableAdapter.Fill(Me.DrabeDexDataSet1.BXLP)
            Else
            End If
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fires on every change, including each keystroke and QK's clearing, so a lookup runs for each
    ''' intermediate value.
    ''' </summary>
    Private Sub CustomerNumberTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerNumberTextBox.TextChanged
        NShowByMC(Me.CustomerNumberTextBox.Text)
    End Sub

    Private Sub BXLPDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BXLPDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Row 0 and other even rows get AntiqueWhite, odd rows PowderBlue; because colours are set
    ''' during formatting, the stripes follow the current row order after sorting or refilling.
    ''' </summary>
    Private Sub BXLPDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles BXLPDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Each caption in ToolStripComboBox1 selects one Fill variant. 显示全部 reloads everything and
    ''' ignores the search text; the others filter by that text and do nothing when it is empty. An
    ''' unmatched caption leaves the grid unchanged.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If Me.ToolStripComboBox1.Text = "显示全部" Then
            Me.BXLPTableAdapter.Fill(Me.DrabeDexDataSet1.BXLP)
        End If
        If Me.ToolStripComboBox1.Text = "会员卡号" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.BXLPTableAdapter.FillByKH(Me.DrabeDexDataSet1.BXLP, Me.ToolStripTextBox1.Text)
            End If
        End If
        If Me.ToolStripComboBox1.Text = "会员名称" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.BXLPTableAdapter.FillByNM(Me.DrabeDexDataSet1.BXLP, Me.ToolStripTextBox1.Text)
            End If
        End If
        If Me.ToolStripComboBox1.Text = "投保公司" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.BXLPTableAdapter.FillByTBGS(Me.DrabeDexDataSet1.BXLP, Me.ToolStripTextBox1.Text)
            End If
        End If
        If Me.ToolStripComboBox1.Text = "理赔编号" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.BXLPTableAdapter.FillByBH(Me.DrabeDexDataSet1.BXLP, Me.ToolStripTextBox1.Text)
            End If
        End If
        If Me.ToolStripComboBox1.Text = "理赔经手人" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.BXLPTableAdapter.FillByEm(Me.DrabeDexDataSet1.BXLP, Me.ToolStripTextBox1.Text)
            End If
        End If
        If Me.ToolStripComboBox1.Text = "材料审核人" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.BXLPTableAdapter.FillByEm1(Me.DrabeDexDataSet1.BXLP, Me.ToolStripTextBox1.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prints the grid as currently filled, so an earlier search narrows what is printed.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Me.DgVprint1.Alignment = StringAlignment.Center '导出后,标题是否居中
        Me.DgVprint1.MainTitle = "保险理赔明细表"
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.DGVprint '表格类型,必须指定
        Me.DgVprint1.Print(Me.BXLPDataGridView, False)

    End Sub


End Class
