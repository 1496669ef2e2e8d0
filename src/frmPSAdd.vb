''' <summary>
''' Lets the user add a delivery record for the contract selected in frmPSYH. On load it fills the
''' handler list with employee names, builds a new delivery number from the current time, and copies
''' the contract number and customer name from frmPSYH's current row. Save checks the two required
''' fields and asks for confirmation. It then inserts the record through PSTableAdapter.InsertQuery
''' and refills frmPSYH's grid for the same contract.
''' </summary>
Public Class frmPSAdd

#Region " 按钮快捷事件"
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
#End Region

#Region "填充员工"
    ''' <summary>
    ''' Clearing first keeps repeated calls from duplicating entries. Only names are added, so the
    ''' combo's text is the employee name later passed to the insert.
    ''' </summary>
    Public Sub EMShow()
        Me.JBRComboBox.Items.Clear()
        Dim stf As New eCommDBCall
        Dim col As Collection
        col = stf.ShowEmployee
        Dim temp As Employee
        For Each temp In col
            Me.JBRComboBox.Items.Add(temp.EmployeeName)
        Next
        ' Called only after the whole collection has been read into the combo.
        stf.Class_Terminate_Renamed()
    End Sub
#End Region

#Region "窗体加载"
    Private Sub frmPSAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        EMShow()

        ' Zero-padded date and time down to the millisecond, taken from a single reading of the clock.
        Me.MCTextBox.Text = "PSBH" & Now.ToString("yyyyMMddHHmmssfff")
        ' Columns 0 and 2 (contract number, customer name) of the row selected in frmPSYH, so a row
        ' must be selected there first.
        Me.BMTextBox.Text = frmPSYH.DataGridView1.CurrentRow.Cells(0).Value
        Me.TextBox1.Text = frmPSYH.DataGridView1.CurrentRow.Cells(2).Value
    End Sub
#End Region

#Region " 保存 "
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim str As String
        Dim v
        ' Only the delivery number and contract number are required; every other field goes to the
        ' insert as it stands, empty strings included.
        If Me.MCTextBox.Text = "" Then
            str = "配送单号不能为空！"
            MsgBox(str, MsgBoxStyle.Exclamation, ("提示 "))
            Exit Sub
        End If
        If Me.BMTextBox.Text = "" Then
            str = "合同编号不能为空！"
            MsgBox(str, MsgBoxStyle.Exclamation, ("提示 "))
            Exit Sub
        End If
        ' DefaultButton2 makes No the default button, so pressing Enter cancels rather than saves.
        v = MsgBox("您是否确定要提交该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
        If v = MsgBoxResult.Yes Then
            Try
                Me.PSTableAdapter.InsertQuery(Me.MCTextBox.Text, Me.BMTextBox.Text, Me.TextBox1.Text, Me.DateTimePicker1.Value, Me.GuiGTextBox.Text, Me.JBRComboBox.Text, Me.SLTextBox.Text)
            Catch ex As System.Data.DBConcurrencyException
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            End Try
            str = "信息添加成功！"
            MsgBox(str, MsgBoxStyle.Exclamation, ("提示 "))
            ' frmPSYH must still have a current row, because its column 0 value filters the
            ' refill.
            frmPSYH.PSTableAdapter.FillBy(frmPSYH.DrabeDexDataSet1.PS, frmPSYH.DataGridView1.CurrentRow.Cells(0).Value)
            frmPSYH.PSTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub
#End Region

End Class
