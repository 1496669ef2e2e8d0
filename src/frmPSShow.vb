''' <summary>
''' Edits one PS record chosen in frmPSYH. On load it fills this form's PS table using the key in
''' the first cell of the current row of frmPSYH.DataGridView2. Saving writes the edited fields back
''' through UpdateQuery with that same key, then refills frmPSYH's PS table from the current row of
''' its DataGridView1. Both grids therefore need a current row.
''' </summary>
Public Class frmPSShow

    Private Sub frmPSShow_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        '订单表
        Me.PSTableAdapter.FillBy1(Me.DrabeDexDataSet1.PS, frmPSYH.DataGridView2.CurrentRow.Cells(0).Value)
        Me.PSTableAdapter.Connection.Close()

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Only the two number boxes are required, and both are checked before any confirmation is
        ' shown; the other fields go to the update unchecked.
        If MCTextBox.Text = "" Then
            Dim msg As String
            msg = "配送单号不能为空！"
            MsgBox(msg, vbOKOnly + vbExclamation, "提示 ")
            Exit Sub
        End If

        If BMTextBox.Text = "" Then
            Dim msg As String
            msg = "合同编号不能为空！"
            MsgBox(msg, vbOKOnly + vbExclamation, "提示 ")
            Exit Sub
        End If

        Dim result As Object
        'msgbox函数的结束按钮 
        ' -- yesno 是或者否两个按钮，与  vbcritical 图标组成选项  
        'defualtbutton2将"否" 设置为默认选项（按回车时）
        result = MsgBox("您是否确定要修改该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示") '返回值给result
        ' Any answer other than Yes changes nothing, and that includes pressing Enter, because No
        ' is the default button.
        If result = vbYes Then '如果返回结果是按了“是”，执行以下程序          
            Try
                ' The last argument is the key used in Load, so the row that was loaded is the row
                ' that gets updated.
                PSTableAdapter.UpdateQuery(MCTextBox.Text, BMTextBox.Text, TextBox1.Text, Me.DateTimePicker1.Value, GuiGTextBox.Text, JBRComboBox.Text, SLTextBox.Text, frmPSYH.DataGridView2.CurrentRow.Cells(0).Value)
            Catch er As System.Data.DBConcurrencyException
                MsgBox(er.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            Catch es As Exception
                MsgBox(es.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            End Try

            Dim msg4 As String
            msg4 = "信息添加成功！"
            MsgBox(msg4, vbOKOnly + vbExclamation, "提示 ")
            frmPSYH.PSTableAdapter.FillBy(frmPSYH.DrabeDexDataSet1.PS, frmPSYH.DataGridView1.CurrentRow.Cells(0).Value)
            frmPSYH.PSTableAdapter.Connection.Close()

        Else
            Exit Sub
        End If
    End Sub
    Public Sub EMShow()
        ' Clearing first keeps names from being added again each time the box gains focus.
        Me.JBRComboBox.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim colEmployee As Collection
        Dim cEmployee As Employee
        colEmployee = dbCall.ShowEmployee()
        For Each cEmployee In colEmployee
            JBRComboBox.Items.Add(cEmployee.EmployeeName)
        Next
        dbCall.Class_Terminate_Renamed()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub JBRComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles JBRComboBox.SelectedIndexChanged

    End Sub

    Private Sub JBRComboBox_GotFocus(sender As Object, e As EventArgs) Handles JBRComboBox.GotFocus
        EMShow()
    End Sub

End Class
