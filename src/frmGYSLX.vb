''' <summary>
''' Keeps a list of names through eCommDBCall and shows it in ListBox1. GYSLXShow rebuilds the whole
''' list from ShowGYSLX, both when the form loads and after each add or delete. The add button calls
''' AddGYSLX and the delete button calls DeleteGYSLX. Deletion identifies the record by the selected
''' item's text rather than by an ID.
''' </summary>
Public Class frmGYSLX

    Public Sub GYSLXShow()
        Dim dbCall As eCommDBCall
        Dim MyCts As Collection
        Dim tempGYSLX As GYSLX
        ' Clearing first stops each reload from appending a second copy of every name.
        Me.ListBox1.Items.Clear()

        dbCall = New eCommDBCall
        MyCts = dbCall.ShowGYSLX

        For Each tempGYSLX In MyCts
            ' Only the MC text of each GYSLX element is shown, so that text is all the delete
            ' handler can pass back.
            Me.ListBox1.Items.Add(tempGYSLX.MC)
        Next

    End Sub

    Private Sub frmGYSLX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GYSLXShow()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.TextBox1.Text = "" Then
            MsgBox("供应商类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        dbCall.AddGYSLX(Me.TextBox1.Text)
        GYSLXShow()
        Me.TextBox1.Text = ""
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' ListBox1.Text is the selected item's text, and it is empty when nothing is selected.
        If Me.ListBox1.Text = "" Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示") = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            dbCall.DeleteGYSLX(Me.ListBox1.Text)
            GYSLXShow()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
