Public Class frmZFFS

    ''' <summary>
    ''' Lists every payment method in lstZFFS, in the order ShowZFFS returns them. The key of each item is
    ''' its ID with a leading "e" (toKey).
    ''' </summary>
    Public Sub ZFFSShow()
        Dim i As Integer = 0
        lstZFFS.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim data As Collection = dbCall.ShowZFFS()
        Dim m As ZFFS
        For Each m In data
            lstZFFS.Items.Add(toKey(m.ID), m.MC, "")
            If i Mod 2 = 0 Then
                lstZFFS.Items.Item(toKey(m.ID)).BackColor = Color.AntiqueWhite
            Else
                lstZFFS.Items.Item(toKey(m.ID)).BackColor = Color.PowderBlue
            End If
            i = i + 1
        Next
    End Sub
    Function toKey(ByVal ID) As String
        Return ("e" & ID)
    End Function

    Private Sub frmZFFS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ZFFSShow()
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
            MsgBox("付款方式不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            Dim dbCall As New eCommDBCall
            dbCall.AddZFFS(Me.MCTextBox.Text)
            dbCall = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        ZFFSShow()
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
    ''' DeleteZFFS removes by name, so every payment method of the picked name goes.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If lstZFFS.SelectedItems.Count = 0 Then
            MsgBox("没有选择删除内容或内容为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' With DefaultButton2, No is the default, so pressing Enter does not delete.
        Dim bck As Object = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示")
        If bck = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            dbCall.DeleteZFFS(lstZFFS.SelectedItems(0).Text)
            dbCall = Nothing
            ZFFSShow()
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
End Class
