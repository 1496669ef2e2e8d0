''' <summary>
''' Records compensation lines for items lost from a hire contract. The contract grid is filled on
''' load. Clicking a contract loads its lines (HireNR) and its existing compensation lines (DSPCNR),
''' and keeps the contract number in Label7. Clicking a row of DataGridView2 copies its first seven
''' cells into the entry fields. Button3 then works out the amount as lost quantity times price, and
''' Button1 inserts a line for the number in Label7, dated today. Saving and deleting from the
''' DataGridView3 menu both refill the compensation lines by Label7.
''' </summary>
Public Class frmDSPC

    Private Sub frmDSPC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HireTableAdapter.FillByshenhe(Me.DrabeDexDataSet2.Hire)
        Me.HireTableAdapter.Connection.Close()
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' Clicking an empty area or an empty grid leaves CurrentRow as Nothing, so the guard stops
        ' before any cell is read.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        '显示合同内容
        Me.HireNRTableAdapter.FillBYBH(Me.DrabeDexDataSet2.HireNR, DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireNRTableAdapter.Connection.Close()
        ' Label7 is set only here, and saving and deleting later read it, so a new line goes to
        ' the contract clicked last.
        Label7.Text = DataGridView1.CurrentRow.Cells(1).Value
        '显示赔偿信息
        Me.DSPCNRTableAdapter.FillByBH(Me.DrabeDexDataSet2.DSPCNR, Label7.Text)
        Me.DSPCNRTableAdapter.Connection.Close()
    End Sub

    Private Sub DataGridView2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.Click
        If DataGridView2.CurrentRow Is Nothing Then Exit Sub
        BMTextBox.Text = DataGridView2.CurrentRow.Cells(0).Value.ToString
        TextBox1.Text = DataGridView2.CurrentRow.Cells(1).Value.ToString
        MCTextBox.Text = DataGridView2.CurrentRow.Cells(2).Value.ToString
        GuiGTextBox.Text = DataGridView2.CurrentRow.Cells(3).Value.ToString
        JLDWTextBox.Text = DataGridView2.CurrentRow.Cells(4).Value.ToString
        SLTextBox.Text = DataGridView2.CurrentRow.Cells(5).Value.ToString
        PriceTextBox.Text = DataGridView2.CurrentRow.Cells(6).Value.ToString
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click ' 费用计算
        If MCTextBox.Text = "" Then
            MsgBox("赔偿内容不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(TextBox2.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' The limit is the quantity in SLTextBox; for example, losing 3 of 5 passes, while 6 of 5
        ' is refused.
        If CSng(TextBox2.Text) > CSng(SLTextBox.Text) Then
            MsgBox("丢失数量不能大于租赁数量！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Decimal keeps the money exact: 3 lost at a price of 12.5 shows 37.5.
        TextBox3.Text = CDec(TextBox2.Text) * CDec(PriceTextBox.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' 保存
        If MCTextBox.Text = "" Then
            MsgBox("赔偿内容不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' TextBox3 is only checked for being numeric, so an amount typed by hand is saved as it
        ' stands and not recomputed from price.
        If Not IsNumeric(TextBox2.Text) Or Not IsNumeric(TextBox3.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要提交该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示") = MsgBoxResult.Yes Then
            Try
                Me.DSPCNRTableAdapter.InsertQuery(Label7.Text, BMTextBox.Text, TextBox1.Text, MCTextBox.Text, GuiGTextBox.Text, JLDWTextBox.Text, CInt(SLTextBox.Text), CInt(TextBox2.Text), CDec(PriceTextBox.Text), CDec(TextBox3.Text), Today)
                ' The refill by Label7 makes the new line appear. A failure in the insert or the
                ' refill shows the error and skips the success message.
                Me.DSPCNRTableAdapter.FillByBH(Me.DrabeDexDataSet2.DSPCNR, Label7.Text)
                Me.DSPCNRTableAdapter.Connection.Close()
            Catch ex As System.Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                Exit Sub
            End Try
            MsgBox("信息添加成功！", MsgBoxStyle.Exclamation, "提示 ")
        End If
    End Sub

    Private Sub 删除ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 删除ToolStripMenuItem.Click
        If DataGridView3.CurrentRow Is Nothing Then
            MsgBox("赔偿内容为空，不能删除！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示") = MsgBoxResult.Yes Then
            ' Cell 0 of DataGridView3 is taken as the line's key, and the grid is then refilled
            ' for the same contract.
            Me.DSPCNRTableAdapter.DeleteQuery(DataGridView3.CurrentRow.Cells(0).Value)
            Me.DSPCNRTableAdapter.FillByBH(Me.DrabeDexDataSet2.DSPCNR, Label7.Text)
            Me.DSPCNRTableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting, DataGridView2.CellFormatting, DataGridView3.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
End Class
