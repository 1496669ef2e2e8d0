''' <summary>
''' Records returns of hired equipment against a contract and sets a contract's status. Picking a
''' contract in DataGridView1 reloads the HireNR and HireghNR tables for its number. Picking a line
''' in DataGridView2 copies that line's fields into the text boxes and enables Button1. Button1
''' checks the quantity in TextBox5, lowers the line's remaining quantity, logs the return, then
''' updates frmHire's detail table and rent. Button1 is disabled again after a contract pick or a
''' finished return, so each return must start from a fresh line pick.
''' </summary>
Public Class frmHireEnd

    Private Sub frmHireEnd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each fill in this form is followed by closing that adapter's connection.
        Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
        Me.HireTableAdapter.Connection.Close()
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        ' Each code from 260 to 279 goes to TestPower, and a False result passes it to
        ' DisableMenu.
        For i As Integer = 260 To 279
            If TestPower(i) = False Then
                DisableMenu(i)
            End If
        Next
    End Sub


    ''' <summary>
    ''' Only codes 260 and 279 change anything here; the other codes in the load loop fall through
    ''' the Select with no effect.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 260
                ToolStripButton3.Enabled = False
            Case 279
                ToolStripButton6.Enabled = False
                ToolStripButton7.Enabled = False
        End Select
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' With no rows, CurrentRow would be Nothing and the cell reads below would fail.
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        ' Cell 1 holds the contract number that keys both the line query and the return-history
        ' query, and Label1 keeps it for Button1.
        Me.HireNRTableAdapter.FillBYBH(Me.DrabeDexDataSet2.HireNR, Me.DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireNRTableAdapter.Connection.Close()
        Me.HireghNRTableAdapter.FillByBHGroup(Me.DrabeDexDataSet6.HireghNR, Me.DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireghNRTableAdapter.Connection.Close()
        For i As Integer = 0 To Me.DataGridView3.Rows.Count - 1
        Next
        Label1.Text = Me.DataGridView1.CurrentRow.Cells(1).Value
        TextBox1.Text = Me.DataGridView1.CurrentRow.Cells(10).Value
        ' The text boxes may still hold a line from the previous contract, so a return is blocked
        ' until a line of this contract is picked.
        Me.Button1.Enabled = False

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Rows alternate colours by index: row 0 AntiqueWhite, row 1 PowderBlue, row 2
        ' AntiqueWhite again.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView2_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.Pink
        Else
            e.CellStyle.BackColor = Color.Azure
        End If
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub

    Private Sub DataGridView3_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView3.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.NavajoWhite
        Else
            e.CellStyle.BackColor = Color.DarkSeaGreen
        End If
    End Sub


    Private Sub DataGridView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView2.Click
        If DataGridView2.Rows.Count = 0 Then Exit Sub
        ' Button1 reads these fields: cell 0 is the line key, cell 6 the remaining quantity and
        ' cell 7 the unit price.
        TextBox2.Text = DataGridView2.CurrentRow.Cells(0).Value
        BMTextBox.Text = DataGridView2.CurrentRow.Cells(1).Value
        TextBox1.Text = DataGridView2.CurrentRow.Cells(2).Value
        MCTextBox.Text = DataGridView2.CurrentRow.Cells(3).Value
        GuiGTextBox.Text = DataGridView2.CurrentRow.Cells(4).Value
        JLDWTextBox.Text = DataGridView2.CurrentRow.Cells(5).Value
        SLTextBox.Text = DataGridView2.CurrentRow.Cells(6).Value
        TextBox6.Text = DataGridView2.CurrentRow.Cells(7).Value
        Me.Button1.Enabled = True
    End Sub

    ''' <summary>
    ''' Checks run in a set order: contract, empty remaining, zero remaining, negative return, then
    ''' return larger than remaining. Any failure shows a message and stops before any database
    ''' write.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim b As Single
        If Label1.Text = "" Then
            Dim msgcaption As String = "合同编号不能为空！"
            MsgBox(msgcaption, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If SLTextBox.Text = "" Then
            Dim msgcaption As String = "归还数量不能为空！"
            MsgBox(msgcaption, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CDbl(SLTextBox.Text) = 0 Then
            Dim msgcaption As String = "该设备已经全部归还！"
            MsgBox(msgcaption, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CSng(TextBox5.Text) < 0 Then
            Dim msgcaption As String = "归还数量不能为负数！"
            MsgBox(msgcaption, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' With 5 left and 6 entered, 5 < 6, so the return is refused.
        If CSng(SLTextBox.Text) < CSng(TextBox5.Text) Then
            Dim msgcaption As String = "归还数量不能大于当前剩余数量！"
            MsgBox(msgcaption, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        ' With 10 left and 3 returned, b = 7.
        b = CDbl(SLTextBox.Text) - CDbl(TextBox5.Text)
        ' CInt rounds half to even, so a fractional remainder such as 2.5 is stored as 2. The row
        ' is keyed by the HireNRID from TextBox2, and the line amount is the stored remainder times
        ' unit price, e.g. 7 × 20 = 140.
        Me.HireNRTableAdapter.UpdateQuerySL(CInt(b), CInt(b) * CDec(TextBox6.Text), CDec(Me.TextBox2.Text))
        ' Logs the returned quantity under the contract in Label1, dated from
        ' DateOnDateTimePicker.
        Me.HireghNRTableAdapter.InsertQuery(Me.BMTextBox.Text, Me.TextBox1.Text, Me.MCTextBox.Text, Me.GuiGTextBox.Text, Me.JLDWTextBox.Text, CInt(Me.TextBox5.Text), Me.Label1.Text, Me.DateOnDateTimePicker.Value)
        ' Refreshes frmHire's own HireNR table so that form shows the new remaining quantity.
        frmHire.HireNRTableAdapter.FillBYBH(frmHire.DrabeDexDataSet2.HireNR, frmHire.BHTextBox.Text)
        frmHire.HireNRTableAdapter.Connection.Close()
        ' The refresh above uses the contract in frmHire's BHTextBox; this rent update uses
        ' Label1.
        frmHire.HireTableAdapter.UpdateQueryZuJin(CInt(Me.TextBox5.Text) * CDec(TextBox6.Text), Me.Label1.Text)

        Dim msgcaption1 As String = "归还完成！"
        MsgBox(msgcaption1, MsgBoxStyle.Exclamation, "提示 ")
        ' Both tables are reloaded so the new remaining quantity and the new return record show at
        ' once.
        Me.HireNRTableAdapter.FillBYBH(Me.DrabeDexDataSet2.HireNR, Me.Label1.Text)
        Me.HireNRTableAdapter.Connection.Close()
        Me.HireghNRTableAdapter.FillByBHGroup(Me.DrabeDexDataSet6.HireghNR, Me.DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireghNRTableAdapter.Connection.Close()
        ' The text boxes still hold the old remaining quantity, so the line must be picked again
        ' before another return.
        Me.Button1.Enabled = False
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        ' A non-numeric entry resets the box to 0; that reset raises TextChanged again, but 0 is
        ' numeric, so it stops there.
        If (IsNumeric(Me.TextBox5.Text)) = False Then
            Dim msgcaption As String = "数量应为数字！"
            MsgBox(msgcaption, MsgBoxStyle.Exclamation, "提示 ")
            Me.TextBox5.Text = 0
            Exit Sub
        End If

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Both grids are printed one after the other under the same title.
        Me.DgVprint1.Alignment = StringAlignment.Center
        Me.DgVprint1.MainTitle = "归还明细表"
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.All
        Me.DgVprint1.Print(Me.DataGridView2, False)
        Me.DgVprint1.Print(Me.DataGridView3, False)
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Nothing is changed unless a contract row is selected.
        If Me.DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' The status text is written to the Hire row keyed by cell 0, then Hire is refilled so the
        ' grid shows the new status.
        Me.HireTableAdapter.SHENHE("完成", Me.DataGridView1.CurrentRow.Cells(0).Value)
        Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
        Me.HireTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If Me.DataGridView1.CurrentRow Is Nothing Then Exit Sub
        ' Same as ToolStripButton6 but writes a different status text. Both buttons are disabled
        ' on load when code 279 fails.
        Me.HireTableAdapter.SHENHE("审核", Me.DataGridView1.CurrentRow.Cells(0).Value)
        Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
        Me.HireTableAdapter.Connection.Close()
    End Sub
End Class
