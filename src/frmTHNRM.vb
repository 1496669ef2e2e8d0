''' <summary>
''' Edits one THNR row picked in frmCGTH's grid, and shows a searchable HWXX1 item list beside it.
''' On load, both tables are filled, then THNR is narrowed to the ID in cell 0 of frmCGTH's current
''' row. Button1 checks the text boxes and writes the row through frmCGTH's own adapter. It then
''' refills frmCGTH's THNR by its BH so that form shows the change, and closes. The form therefore
''' depends on frmCGTH being open with a current row.
''' </summary>
Public Class frmTHNRM
    Private Sub frmTHNRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.THNRTableAdapter.Fill(Me.DrabeDexDataSet4.THNR)
        Me.THNRTableAdapter.Connection.Close()
        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
        Me.HWXX1TableAdapter.Connection.Close()
        ' This replaces the full THNR fill above with only the selected row. CDec throws if
        ' frmCGTH has no current row or cell 0 is not numeric.
        Me.THNRTableAdapter.FillByID(Me.DrabeDexDataSet4.THNR, CDec(frmCGTH.THNRDataGridView.CurrentRow.Cells(0).Value.ToString))
        Me.THNRTableAdapter.Connection.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Row shading alternates by index, so rows 0, 2, 4 get AntiqueWhite and rows 1, 3, 5 get
    ''' PowderBlue.
    ''' </summary>
    Private Sub HWXX1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' The combo text picks which HWXX1 fill runs, matched as exact strings. Text that matches none
    ''' of the choices leaves the grid as it was.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        '查询
        If ToolStripComboBox1.Text = "显示全部" Then
            ' "显示全部" reloads every row and ignores the search box.
            Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
            Me.HWXX1TableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "物品类型" Then
            ' An empty search box skips the filtered fill, so the previous results stay in the
            ' grid.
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

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The checks stop at the first failure, so only one message is shown. The IsNumeric tests
        ' make the CDec calls on SL and Price below succeed.
        If BMTextBox.Text = "" Then
            Dim str As String
            str = "物品编码不能为空！"
            MsgBox(str, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If MCTextBox.Text = "" Then
            Dim str1 As String
            str1 = "物品名称不能为空！"
            MsgBox(str1, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If SLTextBox.Text = "" Then
            MsgBox("数量不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Not IsNumeric(SLTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Not IsNumeric(PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        Try
            ' THNRIDTextBox is not validated here, so a non-numeric ID fails in CDec and reaches
            ' the general Catch. BH is taken from frmCGTH.
            frmCGTH.THNRTableAdapter.UpdateQuery(frmCGTH.BHTextBox.Text, BMTextBox.Text, MCTextBox.Text, CDec(SLTextBox.Text), CDec(PriceTextBox.Text), GuiGTextBox.Text, JLDWTextBox.Text, CDec(THNRIDTextBox.Text))
            ' Only rows with frmCGTH's current BH are reloaded, so that grid reflects the edit.
            frmCGTH.THNRTableAdapter.FillByBH(frmCGTH.DrabeDexDataSet4.THNR, frmCGTH.BHTextBox.Text)
            frmCGTH.THNRTableAdapter.Connection.Close()

        Catch O As Data.DBConcurrencyException
            MsgBox(O.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try



        ' This line is reached only after both the update and the refill succeed.
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Me.Close()


    End Sub

End Class
