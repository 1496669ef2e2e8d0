''' <summary>
''' Lets the user pick an item from the HWXX1 table and add it as a HireNR line to the record shown
''' on the open frmHire instance. Clicking a grid row copies its cells into the text boxes. Button1
''' validates the entry and computes quantity × price. It adds that amount to frmHire.TextBox8,
''' inserts the line keyed by frmHire.BHTextBox, refreshes frmHire's HireNR data and passes the
''' negated amount to UpdateQueryZuJin.
''' </summary>
Public Class frmHireNR

    Private Sub frmHireNR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is filled once at load and the connection is closed right after.
        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
        Me.HWXX1TableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        If Me.HWXX1DataGridView.CurrentRow Is Nothing Then Exit Sub
        ' Grid columns map as 0→BM, 1→TextBox1, 2→MC, 3→GuiG, 5→Price, 6→JLDW; column 4 is not
        ' copied.
        Me.BMTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString
        Me.MCTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString
        Me.GuiGTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        Me.TextBox1.Text = Me.HWXX1DataGridView.CurrentRow.Cells(1).Value.ToString
        Me.PriceTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(5).Value.ToString
        Me.JLDWTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Checks run in order, and only the first failing one shows its message; nothing is
        ' written unless all pass.
        If Me.BMTextBox.Text = "" Then
            Dim str As String
            str = "编码不能为空！"
            MsgBox(str, MsgBoxStyle.Exclamation, "提示 ")
        ElseIf Me.MCTextBox.Text = "" Then
            Dim str As String
            str = "名称不能为空！"
            MsgBox(str, MsgBoxStyle.Exclamation, "提示 ")
        ElseIf Me.SLTextBox.Text = "" Then
            MsgBox("数量不能为空", MsgBoxStyle.Exclamation, "提示 ")
        ElseIf Not IsNumeric(Me.SLTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
        ElseIf Me.PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
        ElseIf Not IsNumeric(Me.PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
        Else
            Dim LX As Decimal
            Dim AA As Decimal
            AA = CSng(frmHire.TextBox8.Text)
            ' For example, SL "3" and Price "12.5" give LX 37.5, so a TextBox8 of "100" becomes
            ' "137.5"; CInt rounds a fractional quantity such as "2.5" to 2.
            LX = CInt(Me.SLTextBox.Text) * CSng(Me.PriceTextBox.Text)
            frmHire.TextBox8.Text = CStr(Convert.ToSingle(AA) + Convert.ToSingle(LX))
            Try
                Me.HireNRTableAdapter1.InsertQuery(Me.BMTextBox.Text, Me.TextBox1.Text, Me.MCTextBox.Text, Me.GuiGTextBox.Text, Me.JLDWTextBox.Text, CInt(Me.SLTextBox.Text), CDec(Me.PriceTextBox.Text), LX, frmHire.BHTextBox.Text)
                ' Refetching by the same BH makes frmHire's grid show the new line.
                frmHire.HireNRTableAdapter.FillBYBH(frmHire.DrabeDexDataSet2.HireNR, frmHire.BHTextBox.Text)
                frmHire.HireNRTableAdapter.Connection.Close()
                ' The same amount is sent negated, so 3 × 12.5 passes -37.5.
                frmHire.HireTableAdapter.UpdateQueryZuJin(CDec(-(CInt(Me.SLTextBox.Text) * CDbl(Me.PriceTextBox.Text))), frmHire.BHTextBox.Text)
                MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
                ' The form closes only after every step succeeds; on an exception it stays open
                ' showing the message.
                Me.Close()
            Catch ex As System.Data.DBConcurrencyException
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            End Try
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
