''' <summary>
''' Maintains the ZHXX accounts. The grid lists them all, and clicking a row loads its fields into
''' the text boxes, with ZHXXIDTextBox holding the picked ID. That ID decides whether modify and
''' delete may run, and QK empties it along with the other fields. ToolStripButton1 shows Buttons 1
''' and 2 to save or cancel an addition, and ToolStripButton2 shows Buttons 4 and 3 to save or
''' cancel a change. The grid is rebuilt after every write.
''' </summary>
Public Class frmZHXX

    Public Sub ZHXXShow()
        Dim dbCall As New eCommDBCall
        Dim tempZHXX As ZHXX
        Me.DataGridView1.Rows.Clear()
        For Each tempZHXX In dbCall.ShowZHXX
            ' The column order matters: cell 0 is the ID that DataGridView1_CellClick reads.
            Me.DataGridView1.Rows.Add(tempZHXX.ID, tempZHXX.BH, tempZHXX.MC, tempZHXX.ZH, tempZHXX.YE, tempZHXX.Descri)
        Next
    End Sub

    ''' <summary>
    ''' YE is not copied into a text box, so the balance is only shown in the grid, and ModifyZHXX
    ''' is not given one.
    ''' </summary>
    Public Sub ZHXXShowByID(ByVal sZHXXID As Int16)
        Dim dbCall As New eCommDBCall
        Dim tempZHXX As ZHXX
        For Each tempZHXX In dbCall.ShowZHXXByID(sZHXXID)
            Me.ZHXXIDTextBox.Text = tempZHXX.ID
            Me.BHTextBox.Text = tempZHXX.BH
            Me.MCTextBox.Text = tempZHXX.MC
            Me.ZHTextBox.Text = tempZHXX.ZH
            Me.DescriTextBox.Text = tempZHXX.Descri
        Next
    End Sub

    Private Sub QK()
        Me.ZHXXIDTextBox.Text = ""
        Me.BHTextBox.Text = ""
        Me.MCTextBox.Text = ""
        Me.ZHTextBox.Text = ""
        Me.DescriTextBox.Text = ""
    End Sub

    Private Sub frmZHXX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ZHXXShow()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' RowIndex is -1 for a click on the column header row, which has no account behind it.
        If e.RowIndex >= 0 Then
            ' The cell value is passed to an Int16 parameter through implicit conversion.
            ZHXXShowByID(Me.DataGridView1.Rows(e.RowIndex).Cells(0).Value)
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        QK()
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Entering modify mode checks nothing. Button4 refuses to save when ZHXXIDTextBox is empty.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = True
        Me.Button4.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.MCTextBox.Text = "" Then
            MsgBox("账户名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        ' Only MC is required, so BH, ZH and Descri may be saved empty. The entered fields stay in
        ' the boxes after the save.
        dbCall.AddZHXX(Me.BHTextBox.Text, Me.MCTextBox.Text, Me.ZHTextBox.Text, Me.DescriTextBox.Text)
        ZHXXShow()
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        QK()
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.ZHXXIDTextBox.Text = "" Then
            MsgBox("请选择需要修改的内容", MsgBoxStyle.Information, "提示")
            Exit Sub
        End If
        If Me.MCTextBox.Text = "" Then
            MsgBox("账户名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        ' The account to change is the one whose ID is in ZHXXIDTextBox, so the loaded ID must not
        ' be edited between picking a row and saving.
        dbCall.ModifyZHXX(Me.ZHXXIDTextBox.Text, Me.BHTextBox.Text, Me.MCTextBox.Text, Me.ZHTextBox.Text, Me.DescriTextBox.Text)
        ZHXXShow()
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If Me.ZHXXIDTextBox.Text = "" Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示") = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            dbCall.DeleteZHXX(Me.ZHXXIDTextBox.Text)
            ' QK empties ZHXXIDTextBox, so a second click on delete stops at the empty check
            ' instead of deleting again.
            QK()
            ZHXXShow()
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
End Class
