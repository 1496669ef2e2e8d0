' Edits the login name, password and permission string stored for an employee. Changing ComboBox1
' by selection, typing or mouse wheel runs EmShowByNM and then ShowPower for the chosen name.
' ShowPower1 ticks the XQ1 to XQ12 checkboxes found anywhere inside TabControl1, using the
' comma-delimited numbers in Label4. The save button checks its three inputs, calls SetPower to
' build PowerS, and passes PowerS to ModifyQX1.
Partial Public Class frmPower
    Inherits System.Windows.Forms.Form

    Private Sub ShowPower1()
        Dim c As CheckBox, i As Integer, strb As String, Sname As String
        Dim boxes As New System.Collections.Generic.List(Of CheckBox)
        AddCheckBoxes(TabControl1, boxes)
        For Each c In boxes
            ' Each number needs a comma on both sides in Label4. With ",1,3," the search ",1,"
            ' matches, its commas are stripped back to "1", and XQ1 is checked. The search ",12,"
            ' does not match ",1,". A box whose name is not XQ1 to XQ12 is never touched.
            For i = 1 To 12
                strb = ("," & i & ",")
                If InStr(1, Label4.Text, strb, CompareMethod.Text) > 0 Then
                    strb = strb.Remove(0, 1)
                    strb = strb.Remove(strb.Length - 1)
                    Sname = "XQ" & strb
                    If c.Name = Sname Then c.Checked = True
                ElseIf c.Name = "XQ" & i Then
                    c.Checked = False
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Descends depth-first into every child, including the checkboxes themselves, and appends to
    ''' the list the caller supplies.
    ''' </summary>
    Private Sub AddCheckBoxes(ByVal parent As Control, ByVal list As System.Collections.Generic.List(Of CheckBox))
        For Each ctl As Control In parent.Controls
            If TypeOf ctl Is CheckBox Then list.Add(DirectCast(ctl, CheckBox))
            AddCheckBoxes(ctl, list)
        Next
    End Sub
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Fields are checked in order; the first empty one gets the message and focus, and nothing
        ' is saved.
        If ComboBox1.Text = "" Then
            MsgBox("员工不能为空", MsgBoxStyle.Exclamation, "提示 ")
            ComboBox1.Focus()
        ElseIf TextBox1.Text = "" Then
            MsgBox("登陆名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            TextBox1.Focus()
        ElseIf TextBox2.Text = "" Then
            MsgBox("登陆密码不能为空", MsgBoxStyle.Exclamation, "提示 ")
            TextBox2.Focus()
        Else
            ' SetPower must run first, because PowerS is read right after it.
            SetPower()
            Debug.Print(PowerS)
            Dim obj As New eCommDBCall
            obj.ModifyQX1(ComboBox1.Text, TextBox1.Text, PowerS, TextBox2.Text)
            obj = Nothing
            MsgBox("权限设置已经完成，重新登陆系统后修改将会生效！", MsgBoxStyle.Exclamation, "提示 ")
        End If

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


    Private Sub ComboBox1_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox1.MouseWheel
        EmShowByNM(Me.ComboBox1.Text)
        ShowPower()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        EmShowByNM(Me.ComboBox1.Text)
        ShowPower()
    End Sub

    ''' <summary>
    ''' TextChanged fires on each keystroke, so the lookup repeats as a name is typed. A selection
    ''' change can raise this together with SelectedIndexChanged.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        EmShowByNM(Me.ComboBox1.Text)
        ShowPower()
    End Sub

    Private Sub frmPower_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        EmShow()
    End Sub
End Class
