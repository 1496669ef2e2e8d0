''' <summary>
''' Keeps contact records in a grid bound to the LXJL table through LXJLBindingSource. Loading fills
''' the table. Adding appends a row, pushes it with Update and refills the table. Deleting removes
''' the current row and pushes that with Update. Each handler closes the adapter's connection after
''' its last call.
''' </summary>
Public Class frmHYLianX

    Private Sub frmHYLianX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LXJLTableAdapter.Fill(Me.DrabeDexDataSet6.LXJL)
        Me.LXJLTableAdapter.Connection.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' 添加
        If Me.KHTextBox.Text = "" Then
            MsgBox("会员卡号不能为空", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.LXFSComboBox.Text = "" Then
            MsgBox("联系方式不能为空", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Try
            ' Nothing fills the first column, and the card number, contact method and picked date
            ' fill the next three in order.
            Me.DrabeDexDataSet6.LXJL.Rows.Add(Nothing, Me.KHTextBox.Text, Me.LXFSComboBox.Text, Me.DateOnDateTimePicker.Value)
            Me.LXJLTableAdapter.Update(Me.DrabeDexDataSet6.LXJL)
            ' Refilling after Update reloads the table so the grid shows the rows as stored.
            Me.LXJLTableAdapter.Fill(Me.DrabeDexDataSet6.LXJL)
            Me.LXJLTableAdapter.Connection.Close()
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click ' 删除
        ' Current is Nothing when the grid has no rows, so there is nothing to remove.
        If Me.LXJLBindingSource.Current Is Nothing Then
            MsgBox("内容为空！删除无法进行。", vbExclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要删除该项记录", vbYesNo + vbCritical + vbDefaultButton2, "提示") = MsgBoxResult.Yes Then
            ' RemoveCurrent only marks the row deleted in the DataTable; the following Update is
            ' what deletes it from the database.
            Me.LXJLBindingSource.RemoveCurrent()
            Me.LXJLTableAdapter.Update(Me.DrabeDexDataSet6.LXJL)
            Me.LXJLTableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub LXJLDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles LXJLDataGridView.CellFormatting
        ' Even row indexes get AntiqueWhite and odd ones get PowderBlue, matching the striping
        ' used on the other grids.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
End Class
