''' <summary>
''' Changes the password of the user logged in (LoginForm.Label1).
''' </summary>
Public Class frmPassword

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Db As New eCommDBCall
        ' The loop keeps the password of the last row ShowPass returns; with no rows, OldPass
        ' stays Nothing and is rejected below.
        Dim Clist As Collection = Db.ShowPass(LoginForm.Label1.Text)
        Dim OldPass As String = Nothing
        Dim tt As Employee
        For Each tt In Clist
            OldPass = tt.Password
        Next
        If OldPass Is Nothing OrElse OldPass <> Me.TextBox1.Text Then
            MsgBox("原密码错误", MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End If
        ' The new password is checked against its confirmation only once the old one has matched.
        If Me.TextBox2.Text <> Me.TextBox3.Text Then
            MsgBox("两次输入的新密码不一致", MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End If
        Db.ModifyMM(LoginForm.Label1.Text, Me.TextBox2.Text)
        MsgBox("密码修改成功", MsgBoxStyle.Information, "提示")
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
