Public Class frmCGLX

    ''' <summary>
    ''' Lists every purchase type in lstCGLX, in the order ShowCGLX returns them. The key of each item is
    ''' its ID with a leading "e" (toKey).
    ''' </summary>
    Public Sub CGLXShow()
        Dim i As Integer = 0
        lstCGLX.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim data As Collection = dbCall.ShowCGLX()
        Dim m As CGLX
        For Each m In data
            lstCGLX.Items.Add(toKey(m.ID), m.MC, "")
            If i Mod 2 = 0 Then
                lstCGLX.Items.Item(toKey(m.ID)).BackColor = Color.AntiqueWhite
            Else
                lstCGLX.Items.Item(toKey(m.ID)).BackColor = Color.PowderBlue
            End If
            i = i + 1
        Next
    End Sub
    Function toKey(ByVal ID) As String
        Return ("e" & ID)
    End Function

    Private Sub frmCGLX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CGLXShow()
    End Sub

    ''' <summary>
    ''' Button1/Button2 save and cancel the new name; they show only while one is being typed.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.MCTextBox.Text = ""
        Me.MCTextBox.Focus()
        Me.Button1.Visible = True
        Me.Button2.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.MCTextBox.Text = "" Then
            MsgBox("采购类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            Dim dbCall As New eCommDBCall
            dbCall.AddCGLX(Me.MCTextBox.Text)
            dbCall = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        CGLXShow()
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.MCTextBox.Text = ""
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    ''' <summary>
    ''' DeleteCGLX removes by name, so every purchase type of the picked name goes.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If lstCGLX.SelectedItems.Count = 0 Then
            MsgBox("没有选择删除内容或内容为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' With DefaultButton2, No is the default, so pressing Enter does not delete.
        Dim bck As Object = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示")
        If bck = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            dbCall.DeleteCGLX(lstCGLX.SelectedItems(0).Text)
            dbCall = Nothing
            CGLXShow()
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
End Class
