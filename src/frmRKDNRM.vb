''' <summary>
''' Edits one existing line item, chosen in frmRKD's grid, and writes it back to the database. On
''' load it fetches that row by the key in the first cell of frmRKD's current row, and it fills a
''' lookup grid of goods. Clicking a row in the lookup grid copies its code, name, spec and unit
''' into the edit boxes. Saving validates the inputs, updates the row by the same key, and refills
''' frmRKD's grid. frmRKD must keep a current row and its BHTextBox value while this form is open.
''' </summary>
Public Class frmRKDNRM
    Private Sub frmRKDNRM_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '填充数据
        Me.RKDNRTableAdapter.FillBy(Me.DrabeDexDataSet3.RKDNR, CInt(frmRKD.RKDNRDataGridView.CurrentRow.Cells(0).Value.ToString))
        ' Each adapter connection is closed right after its fill, and the same pattern is repeated
        ' after every later fill.
        Me.RKDNRTableAdapter.Connection.Close()
        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
        Me.HWXX1TableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' The checks run in order: code, name, quantity, then price. The first failure shows a message
    ''' and exits before any database call.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If BMTextBox.Text = "" Then
            Dim msg1 As String
            msg1 = "物品编码不能为空！"
            MsgBox(msg1, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MCTextBox.Text = "" Then
            Dim msg2 As String
            msg2 = "物品名称不能为空！"
            MsgBox(msg2, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        '数量不能为空
        If SLTextBox.Text = "" Then
            MsgBox("数量不能为空", MsgBoxStyle.Exclamation, "提示 ")
            SLTextBox.Focus()
            Exit Sub
        End If
        ' Only text that passes IsNumeric reaches CDec below: for example "12.5" becomes 12.5,
        ' while "abc" stops here.
        If Not IsNumeric(SLTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            SLTextBox.Focus()
            Exit Sub
        End If
        '金额不能为空
        If PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            PriceTextBox.Focus()
            Exit Sub
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            PriceTextBox.Focus()
            Exit Sub
        End If

        Try
            ' The key is read again from frmRKD's current row at save time. BHTextBox supplies the
            ' parent number stored with the line.
            Me.RKDNRTableAdapter.UpdateQuery(frmRKD.BHTextBox.Text, BMTextBox.Text, MCTextBox.Text, CDec(SLTextBox.Text), CDec(PriceTextBox.Text), GuiGTextBox.Text, JLDWTextBox.Text, DescriTextBox.Text, CInt(frmRKD.RKDNRDataGridView.CurrentRow.Cells(0).Value.ToString))
            ' Refills frmRKD's line list for the same number, so the edited values show there once
            ' this form closes.
            frmRKD.RKDNRTableAdapter.FillByBH(frmRKD.DrabeDexDataSet3.RKDNR, frmRKD.BHTextBox.Text)
            frmRKD.RKDNRTableAdapter.Connection.Close()
        Catch dbcur_ex As DBConcurrencyException
            MsgBox(dbcur_ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        ' This is reached only when the update and the refill both succeed.
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Me.Close()
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Even row indexes get AntiqueWhite and odd ones PowderBlue: row 0 is white and row 1 is blue.
    ''' </summary>
    Private Sub HWXX1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Quantity, price and description are not taken from the lookup row, so the values already
    ''' typed in those boxes stay.
    ''' </summary>
    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        If HWXX1DataGridView.CurrentRow Is Nothing Then Exit Sub
        BMTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString
        MCTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString
        GuiGTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        JLDWTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The combo text chooses the filter. The filtered modes do nothing when the search box is
    ''' empty, and any other combo text also leaves the grid unchanged.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
            Me.HWXX1TableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "物品类型" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByLX(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "物品名称" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByMC(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "品牌" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByPP(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "计量单位" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByJLDW(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If
    End Sub

End Class
