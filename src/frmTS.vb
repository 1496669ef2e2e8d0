''' <summary>
''' Keeps the complaint records of the TS table through TSTableAdapter, with EmployeeComboBox filled
''' from the employee list. The toolbar's 新建 clears the fields and shows Button1 (save new) and
''' Button2 (cancel), while 修改 shows Button3 (cancel) and Button4 (save edit). Edit and delete take
''' the record's key from TSIDTextBox. After every insert, update, delete or cancel, TS is filled
''' again and the adapter's connection closed, and the buttons of that mode are hidden.
''' </summary>
Public Class frmTS

    Private Sub frmTS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TSTableAdapter.Fill(Me.DrabeDexDataSet.TS)
        Me.TSTableAdapter.Connection.Close()
        Dim DBSearch As New eCommDBCall
        Dim Employee As Employee
        For Each Employee In DBSearch.ShowEmployee
            Me.EmployeeComboBox.Items.Add(Employee.EmployeeName)
        Next
        DBSearch.Class_Terminate_Renamed()
        ' All four buttons stay hidden until a toolbar button picks new or edit mode.
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Resets every input field and both dates to Today; TSIDTextBox is left as it is.
    ''' </summary>
    Private Sub QK()
        Me.CustomerNumberTextBox.Text = ""
        Me.TSNRTextBox.Text = ""
        Me.TSYGTextBox.Text = ""
        Me.EmployeeComboBox.Text = ""
        Me.CLJGTextBox.Text = ""
        Me.KHYJTextBox.Text = ""
        Me.SPYJTextBox.Text = ""
        Me.DescriTextBox.Text = ""
        Me.TSSJDateTimePicker.Value = Today
        Me.SLSJDateTimePicker.Value = Today
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click ' 新建
        Call QK()
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click ' 修改
        ' Edit mode keeps the values shown, so they are what Button4 saves.
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = True
        Me.Button4.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only the complaint content is required; every other field may be saved as an empty
        ' string.
        If Me.TSNRTextBox.Text = "" Then
            MsgBox("投诉内容不能为空", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Try
            ' The ten values follow the parameter order of InsertQuery; no ID is passed, and the
            ' fill after it brings the new row into the dataset.
            Me.TSTableAdapter.InsertQuery(Me.CustomerNumberTextBox.Text, Me.TSNRTextBox.Text, Me.CLJGTextBox.Text, Me.EmployeeComboBox.Text, Me.SLSJDateTimePicker.Value, Me.KHYJTextBox.Text, Me.DescriTextBox.Text, Me.TSYGTextBox.Text, Me.TSSJDateTimePicker.Value, Me.SPYJTextBox.Text)
            Me.TSTableAdapter.Fill(Me.DrabeDexDataSet.TS)
            Me.TSTableAdapter.Connection.Close()
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.TSNRTextBox.Text = "" Then
            MsgBox("投诉内容不能为空", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Try
            ' Same order as InsertQuery, with the TSID of the row to change last; CInt throws on
            ' an empty or non-numeric ID and the Catch shows the message.
            Me.TSTableAdapter.UpdateQuery(Me.CustomerNumberTextBox.Text, Me.TSNRTextBox.Text, Me.CLJGTextBox.Text, Me.EmployeeComboBox.Text, Me.SLSJDateTimePicker.Value, Me.KHYJTextBox.Text, Me.DescriTextBox.Text, Me.TSYGTextBox.Text, Me.TSSJDateTimePicker.Value, Me.SPYJTextBox.Text, CInt(Me.TSIDTextBox.Text))
            Me.TSTableAdapter.Fill(Me.DrabeDexDataSet.TS)
            Me.TSTableAdapter.Connection.Close()
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Button2 and Button3 share this handler, so cancelling either mode reloads TS and hides all
    ''' four buttons.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button3.Click ' 放弃
        Me.TSTableAdapter.Fill(Me.DrabeDexDataSet.TS)
        Me.TSTableAdapter.Connection.Close()
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click ' 删除
        If Me.TSIDTextBox.Text = "" Then
            MsgBox("内容为空！删除无法进行。", vbExclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If
        ' With DefaultButton2, No is the default, so pressing Enter does not delete.
        If MsgBox("您是否确定要删除该项记录", vbYesNo + vbCritical + vbDefaultButton2, "提示") = MsgBoxResult.Yes Then
            Me.TSTableAdapter.DeleteQuery(CInt(Me.TSIDTextBox.Text))
            Me.TSTableAdapter.Fill(Me.DrabeDexDataSet.TS)
            Me.TSTableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub TSDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles TSDataGridView.CellFormatting
        ' Even rows AntiqueWhite, odd rows PowderBlue, as on frmJSD.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
End Class
