''' <summary>
''' The program's first window. On a match Label1 keeps the user name, which frmMain and the other
''' forms read for the status bar and the rights; the form then hides and stays until frmMain's
''' confirmed exit closes it, which ends the program.
''' </summary>
Public Class LoginForm

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If Trim(Me.UsernameTextBox.Text) = "" Then
            MsgBox("用户名不能为空", MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End If
        Dim Db As New eCommDBCall
        Dim Clist As Collection = Db.TestPwd(Trim(Me.UsernameTextBox.Text), Me.PasswordTextBox.Text)
        If Clist Is Nothing OrElse Clist.Count = 0 Then
            MsgBox("用户名或密码错误", MsgBoxStyle.Exclamation, "提示")
            Me.PasswordTextBox.Text = ""
            Exit Sub
        End If
        Me.Label1.Text = Trim(Me.UsernameTextBox.Text)
        Me.Hide()
        frmMain.Show()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

End Class
