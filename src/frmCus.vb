''' <summary>
''' Maintains customer records shown in CusDataGridView, bound to the Cus table of DrabeDexDataSet.
''' On load it fills that table, fills the type, department and employee combo boxes through
''' eCommDBCall, and disables toolbar buttons whose permission codes TestPower rejects. The new and
''' modify toolbar buttons only switch which pair of action buttons is visible. Button1 and Button4
''' validate the edit fields and then call InsertQuery or UpdateQuery, while Button2 and Button3
''' just hide their pair and refill. Insert, update and delete each refill the Cus table and then
''' close the adapter's connection.
''' </summary>
Public Class frmCus

#Region "通用"

    ''' <summary>
    ''' Maps a permission code to the toolbar button it governs; a code with no matching case, such
    ''' as 209, changes nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 207
                ToolStripButton1.Enabled = False '新建
            Case 208
                ToolStripButton2.Enabled = False '修改
            Case 210
                ToolStripButton3.Enabled = False '报表
            Case 211
                ToolStripButton8.Enabled = False '删除
        End Select
    End Sub

    ''' <summary>
    ''' Validate commits the focused control's pending value and EndEdit pushes the binding source's
    ''' current edit into its row, so UpdateAll sees it; without EndEdit the row being edited would
    ''' be left out of the save.
    ''' </summary>
    Private Sub CusBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.CusBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet)

    End Sub
    Private Sub frmCus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is closed right after each Fill, a step this form repeats after every
        ' adapter call.
        Me.CusTableAdapter.Fill(Me.DrabeDexDataSet.Cus)
        Me.CusTableAdapter.Connection.Close()
        hyShow()
        BMShow()
        EMShow()


        GetPo(frmMain.ToolStripStatusLabel5.Text)
        ' Walks codes 207 through 211 in turn; for 209 TestPower is still asked, but DisableMenu
        ' has no case for it, so no button changes.
        For i = 207 To 211
            If TestPower(i) = False Then
                DisableMenu(i)
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Queries by the given customer number and leaves TextBox1 holding the CustomerName of the
    ''' last item returned, or empty when nothing comes back. The focus-loss check below reads that
    ''' box to decide whether the number is already taken.
    ''' </summary>
    Public Sub NShowByMC(ByVal sMC As String)

        TextBox1.Text = ""
        Dim db As New eCommDBCall()
        Dim C As Collection
        C = db.ShowHYLXByKH(sMC)
        Dim _cus As Cus
        For Each _cus In C
            TextBox1.Text = _cus.CustomerName
        Next

    End Sub
    Public Sub EMShow()

        ' Clearing first keeps a repeat call from adding the same names twice; one entry is added
        ' per returned object, in the collection's order.
        EmployeeComboBox.Items.Clear()
        Dim db As New eCommDBCall()
        Dim C As Collection
        C = db.ShowEmployee()
        Dim _employee As Employee
        For Each _employee In C
            EmployeeComboBox.Items.Add(_employee.EmployeeName)
        Next
        ' Called only after the loop has read every item from the collection.
        db.Class_Terminate_Renamed()
    End Sub
    Public Sub BMShow()
        ' Clearing first keeps a repeat call from duplicating entries; each returned object adds
        ' its MC value.
        SSFBComboBox.Items.Clear()
        Dim db As New eCommDBCall()
        Dim C As Collection
        C = db.ShowBM()
        Dim _bm As BM
        For Each _bm In C
            SSFBComboBox.Items.Add(_bm.MC)
        Next
        db.Class_Terminate_Renamed()
    End Sub
    Public Sub hyShow()

        ' Same pattern as the other loaders: clear, add one HName per returned object, then call
        ' Class_Terminate_Renamed on the query object.
        CTypeComboBox.Items.Clear()
        Dim db As New eCommDBCall()
        Dim C As Collection
        C = db.ShowHY()
        Dim _hy As HY
        For Each _hy In C
            CTypeComboBox.Items.Add(_hy.HName)
        Next
        db.Class_Terminate_Renamed()
    End Sub
    ''' <summary>
    ''' Blanks every edit field and resets the join date to today so a new record starts from empty
    ''' input; CusIDTextBox is not touched.
    ''' </summary>
    Private Sub QK()

        Me.CustomerNumberTextBox.Text = ""
        Me.CustomerNameTextBox.Text = ""
        Me.LicenceTextBox.Text = ""
        Me.LXRTextBox.Text = ""
        Me.AddressTextBox.Text = ""
        Me.PhoneTextBox.Text = ""
        Me.Phone1TextBox.Text = ""
        Me.DABHTextBox.Text = ""
        Me.CTypeComboBox.Text = ""
        Me.StatusComboBox.Text = ""
        Me.SSFBComboBox.Text = ""
        RHSJDateTimePicker.Value = Today()
        Me.LXFSComboBox.Text = ""
        Me.EmployeeComboBox.Text = ""
        Me.EAMILTextBox.Text = ""
        Me.DescriTextBox.Text = ""

    End Sub

    Private Sub CusDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CusDataGridView.CellFormatting
        ' Alternates row colours by index parity: rows 0, 2, 4 get AntiqueWhite, and row 3 gives 3
        ' Mod 2 = 1, so PowderBlue.
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub SexComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub StatusComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusComboBox.SelectedIndexChanged


    End Sub

    Private Sub SSFBComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSFBComboBox.SelectedIndexChanged

    End Sub

    Private Sub JSSJDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub EmployeeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeeComboBox.SelectedIndexChanged

    End Sub

#Region "新建"
    ''' <summary>
    ''' Enters add mode: clears the fields and shows only Button1 and Button2, hiding the modify
    ''' pair so just one mode's buttons are visible at a time.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

        QK()
        RHSJDateTimePicker.Value = Today()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False


    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region
#Region "删除"
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        ' An empty ID means no record is selected, so the delete is refused before any prompt.
        If CusIDTextBox.Text = "" Then
            Dim MsgStr As String
            MsgStr = "内容为空！删除无法进行。"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
        Else
            Dim result As Object
            ' DefaultButton2 makes No the default, so pressing Enter cancels instead of deleting.
            result = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示")
            If result = MsgBoxResult.Yes Then
                ' Deletes by the ID text, then refills so the grid no longer shows the removed
                ' row.
                Me.CusTableAdapter.DeleteQuery(Me.CusIDTextBox.Text)
                Me.CusTableAdapter.Fill(Me.DrabeDexDataSet.Cus)
                Me.CusTableAdapter.Connection.Close()
                Exit Sub
            Else
                '操作被用户取消
            End If
        End If
    End Sub

#End Region
#Region "修改"

    ''' <summary>
    ''' Enters modify mode by showing only Button3 and Button4; the fields keep the values of the
    ''' current grid row.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = True
        Button4.Visible = True

    End Sub

#End Region
#Region "添加"


#End Region


    ''' <summary>
    ''' Checks fields in a fixed order: number, name, phone, type, department, employee. The first
    ''' failure shows its message and exits, so nothing is written. The phone must also pass
    ''' IsNumeric: "12a" fails, while "1e5" passes because IsNumeric accepts any numeric format.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim MsgStr As String
        If CustomerNumberTextBox.Text = "" Then
            MsgStr = "客户编号不能为空"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CustomerNameTextBox.Text = "" Then
            MsgStr = "客户名称不能为空"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If PhoneTextBox.Text = "" Then
            MsgStr = "手机号不能为空"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            PhoneTextBox.Focus()
            Exit Sub
        Else
            If Not IsNumeric(PhoneTextBox.Text) Then
                MsgStr = "类型错误"
                MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
        End If

        If CTypeComboBox.Text = "" Then
            MsgStr = "客户类型不能为空"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If SSFBComboBox.Text = "" Then
            MsgStr = "归属部门不能为空"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If EmployeeComboBox.Text = "" Then
            MsgStr = "业务员不能为空"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            ' The arguments are positional and must follow the parameter order of InsertQuery; the
            ' two empty strings fill the thirteenth and fourteenth parameters.
            Me.CusTableAdapter.InsertQuery(CustomerNumberTextBox.Text, CustomerNameTextBox.Text, LicenceTextBox.Text, _
                    LXRTextBox.Text, _
                    AddressTextBox.Text, _
                    PhoneTextBox.Text, _
                    Phone1TextBox.Text, _
                    RHSJDateTimePicker.Value, _
                    CTypeComboBox.Text, _
                    StatusComboBox.Text, _
                    SSFBComboBox.Text, _
                    EmployeeComboBox.Text, _
                    "", _
                    "", _
                    DescriTextBox.Text, _
                    DABHTextBox.Text, _
                    LXFSComboBox.Text, _
                    EAMILTextBox.Text)


            ' Refilling after the insert puts the new row into the grid.
            Me.CusTableAdapter.Fill(Me.DrabeDexDataSet.Cus)
            Me.CusTableAdapter.Connection.Close()

            MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try

        ' These run after End Try, so add mode ends whether the insert succeeded or failed.
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Cancels add mode: hides the pair and refills, so the bound controls show the stored current
    ''' row again in place of the typed values.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button1.Visible = False
        Button2.Visible = False
        Me.CusTableAdapter.Fill(Me.DrabeDexDataSet.Cus)
        Me.CusTableAdapter.Connection.Close()

    End Sub

    ''' <summary>
    ''' Repeats the add validation in the same order, then updates the row whose key is
    ''' CusIDTextBox.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim MsgStr As String
        If CustomerNumberTextBox.Text = "" Then
            MsgStr = "客户编号不能为空"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CustomerNameTextBox.Text = "" Then
            MsgStr = "客户名称不能为空"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If PhoneTextBox.Text = "" Then
            MsgStr = "手机号不能为空"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            PhoneTextBox.Focus()
            Exit Sub
        Else
            If Not IsNumeric(PhoneTextBox.Text) Then
                MsgStr = "类型错误"
                MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
        End If

        If CTypeComboBox.Text = "" Then
            MsgStr = "客户类型不能为空"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If SSFBComboBox.Text = "" Then
            MsgStr = "归属部门不能为空"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If EmployeeComboBox.Text = "" Then
            MsgStr = "业务员不能为空"
            MsgBox(MsgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            ' Positional arguments follow the UpdateQuery parameter order, and the last one, CInt
            ' of the ID text, selects the row. If the ID text cannot be converted, CInt throws,
            ' and the general Catch below shows that message.
            Me.CusTableAdapter.UpdateQuery(CustomerNumberTextBox.Text, CustomerNameTextBox.Text, LicenceTextBox.Text, "1", LXRTextBox.Text, AddressTextBox.Text, PhoneTextBox.Text, Phone1TextBox.Text, "1", RHSJDateTimePicker.Value, CTypeComboBox.Text, StatusComboBox.Text, SSFBComboBox.Text, CDec("0"), "1", "2000 - 1 - 1", EmployeeComboBox.Text, "1", "1", DescriTextBox.Text, DABHTextBox.Text, LXFSComboBox.Text, EAMILTextBox.Text, CInt(CusIDTextBox.Text))
            Me.CusTableAdapter.Fill(Me.DrabeDexDataSet.Cus)
            Me.CusTableAdapter.Connection.Close()

            MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try

        ' Runs after End Try, so modify mode ends on success and on failure alike.
        Button3.Visible = False
        Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Cancels modify mode: hides the pair and refills, replacing any unsaved edits in the bound
    ''' controls with stored values.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button3.Visible = False
        Button4.Visible = False
        Me.CusTableAdapter.Fill(Me.DrabeDexDataSet.Cus)
        Me.CusTableAdapter.Connection.Close()

    End Sub

    Private Sub CTypeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CTypeComboBox.SelectedIndexChanged

    End Sub

#End Region

#Region "查询"

    ''' <summary>
    ''' Chooses a query by comparing the combo text with fixed labels; the checks are independent
    ''' Ifs, and at most one label can match. Each filtered fill replaces the Cus table contents. An
    ''' empty search box leaves the grid as it was, except for the show-all label, which needs no
    ''' text.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.CusTableAdapter.Fill(Me.DrabeDexDataSet.Cus)
            Me.CusTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "客户编号" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CusTableAdapter.FillByKH(Me.DrabeDexDataSet.Cus, ToolStripTextBox1.Text)
                Me.CusTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "客户名称" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CusTableAdapter.FillByNM(Me.DrabeDexDataSet.Cus, ToolStripTextBox1.Text)
                Me.CusTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "状态" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CusTableAdapter.FillByZT(Me.DrabeDexDataSet.Cus, ToolStripTextBox1.Text)
                Me.CusTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "客户类型" Then
            If ToolStripTextBox1.Text <> "" Then

            End If
        End If

        If ToolStripComboBox1.Text = "业务员" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CusTableAdapter.FillByEm(Me.DrabeDexDataSet.Cus, ToolStripTextBox1.Text)
                Me.CusTableAdapter.Connection.Close()
            End If
        End If
    End Sub

#End Region

#Region "附加"
    ''' <summary>
    ''' Runs when the number box loses focus. If NShowByMC found an existing customer, it warns,
    ''' clears both boxes and returns focus so the number must be re-entered.
    ''' </summary>
    Private Sub CustomerNumberTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomerNumberTextBox.LostFocus

        NShowByMC(CustomerNumberTextBox.Text)
        If TextBox1.Text <> "" Then
            MsgBox("会员卡号不能重复", MsgBoxStyle.Exclamation, "提示 ")
            CustomerNumberTextBox.Text = ""
            TextBox1.Text = ""
            CustomerNumberTextBox.Focus()
        Else
        End If

    End Sub

    Private Sub CustomerNumberTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerNumberTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Sends the grid's current contents, with any active search filter applied, to DgVprint1 with
    ''' a centred title.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "客户明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.DataGridView
        DgVprint1.Print(CusDataGridView, False)

    End Sub
    Private Sub CDJSJDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub BXGSComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

#End Region

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
