''' <summary>
''' Adds one record through XCYHTableAdapter.InsertQuery, using values taken from frmPSYH's grid and
''' a staff list from eCommDBCall. On load, the form fills the staff combo, builds a timestamped
''' number, and copies the contract number and customer name from frmPSYH's current row. Saving
''' validates two fields, asks for confirmation, inserts the record, then refills frmPSYH's XCYH
''' table for that grid's current contract number. frmPSYH must stay open with a current row from
''' load through save.
''' </summary>
Public Class frmYHAdd
    Sub EMShow()
        ' Cleared first so reloading does not duplicate staff names.
        JBRComboBox.Items.Clear()
        Dim dbEmployee As New eCommDBCall
        Dim Employees As Collection = dbEmployee.ShowEmployee
        ' Each item in the Collection is cast to Employee, so an item of any other type would
        ' throw here.
        For Each emp As Employee In Employees
            JBRComboBox.Items.Add(emp.EmployeeName)
        Next
        ' This is skipped if ShowEmployee or the loop throws.
        dbEmployee.Class_Terminate_Renamed()
    End Sub

    Private Sub frmYHAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EMShow()
        ' The suffix is 17 digits from year down to milliseconds, so numbers from later loads sort
        ' after earlier ones.
        MCTextBox.Text = "YHBH" & Now.ToString("yyyyMMddHHmmssfff")
        ' Needs a current row in frmPSYH's grid; cell 0 is the contract number, cell 2 the
        ' customer name.
        BMTextBox.Text = frmPSYH.DataGridView1.CurrentRow.Cells(0).Value
        TextBox1.Text = frmPSYH.DataGridView1.CurrentRow.Cells(2).Value
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only these two fields are checked, and every other field goes to InsertQuery as typed,
        ' even if empty.
        If MCTextBox.Text = "" Then
            Dim msgA As String = "安装调试单号不能为空！"
            MsgBox(msgA, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If BMTextBox.Text = "" Then
            Dim msgB As String = "合同编号不能为空！"
            MsgBox(msgB, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' No is the default button, so Enter does not save.
        Dim rstn As Object = MsgBox("您是否确定要提交该项记录", vbYesNo + vbCritical + vbDefaultButton2, "提示")
        If rstn = vbYes Then
            Try
                Me.XCYHTableAdapter.InsertQuery(MCTextBox.Text, BMTextBox.Text, TextBox1.Text, DateTimePicker1.Value, ComboBox1.Text, GuiGTextBox.Text, JBRComboBox.Text, SLTextBox.Text)
            Catch ex0 As DBConcurrencyException
                MsgBox(ex0.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            End Try
            Dim msgc As String = "信息添加成功！"
            MsgBox(msgc, MsgBoxStyle.Exclamation, "提示 ")
            ' The refill reads frmPSYH's current row again, so it reloads the contract copied at
            ' load only if that selection has not moved.
            frmPSYH.XCYHTableAdapter.FillByHTBH(frmPSYH.DrabeDexDataSet1.XCYH, frmPSYH.DataGridView1.CurrentRow.Cells(0).Value)
            frmPSYH.XCYHTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
