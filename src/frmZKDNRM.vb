''' <summary>
''' Edits one detail record belonging to a document shown on frmZKD. On load it fills the detail
''' table with the record whose ID is in the first cell of frmZKD's current row, and it loads the
''' full item list. The item grid can be filtered by a chosen field, and clicking an item row copies
''' its code, name, spec and unit into the edit boxes. Saving validates the input, runs an update
''' keyed by the record ID, then refills frmZKD's detail table by its document number so that form
''' shows the change. frmZKD's default instance must therefore be open with a current row.
''' </summary>
Public Class frmZKDNRM

    Private Sub frmZKDNRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The ID cell is converted from text to Decimal, so this line fails if frmZKD has no
        ' current row or the cell is not numeric.
        Me.ZKDNRTableAdapter.FillByID(Me.DrabeDexDataSet5.ZKDNR, CType(frmZKD.ZKDNRDataGridView.CurrentRow.Cells(0).Value.ToString, Decimal))
        Me.ZKDNRTableAdapter.Connection.Close()

        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
        HWXX1TableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' The combo text picks the filter. "显示全部" reloads every row and ignores the text box. The
        ' other four options run only when the text box is non-empty; with empty text the grid
        ' keeps its current rows.
        If ToolStripComboBox1.Text = "显示全部" Then
            HWXX1TableAdapter.Fill(DrabeDexDataSet2.HWXX1)
            HWXX1TableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "物品类型" Then
            If ToolStripTextBox1.Text <> "" Then
                HWXX1TableAdapter.FillByLX(DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                HWXX1TableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "物品名称" Then
            If ToolStripTextBox1.Text <> "" Then
                HWXX1TableAdapter.FillByMC(DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                HWXX1TableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "品牌" Then
            If ToolStripTextBox1.Text <> "" Then
                HWXX1TableAdapter.FillByPP(DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                HWXX1TableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "计量单位" Then
            If ToolStripTextBox1.Text <> "" Then
                HWXX1TableAdapter.FillByJLDW(DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                HWXX1TableAdapter.Connection.Close()
            End If
        End If
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    Private Sub HWXX1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting

        ' Even row indexes (0, 2, 4…) get AntiqueWhite and odd ones get PowderBlue, which stripes
        ' the grid as each cell is formatted.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub HWXX1DataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        If HWXX1DataGridView.CurrentRow Is Nothing Then Exit Sub
        ' The values are read by column position: 0 is the code, 2 the name, 3 the spec and 6 the
        ' unit. Reordering the grid's columns changes what gets copied.
        BMTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString()
        MCTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString()
        GuiGTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString()
        JLDWTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The checks run in order and only the first failure is reported. Quantity and price must
        ' pass IsNumeric before the Decimal conversions below.
        If BMTextBox.Text = "" Then
            Dim strTemp As String = "物品编码不能为空！"
            MsgBox(strTemp, MsgBoxStyle.Exclamation, "提示 ")

        ElseIf MCTextBox.Text = "" Then
            Dim strTemp As String = "物品名称不能为空！"
            MsgBox(strTemp, MsgBoxStyle.Exclamation, "提示 ")
        ElseIf SLTextBox.Text = "" Then
            MsgBox("数量不能为空", MsgBoxStyle.Exclamation, "提示 ")
            SLTextBox.Focus()
        ElseIf IsNumeric(SLTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            SLTextBox.Focus()
        ElseIf PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            PriceTextBox.Focus()
        ElseIf IsNumeric(PriceTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            PriceTextBox.Focus()


        Else

            Try
                ' The document number comes from frmZKD. The record ID is the last argument and
                ' selects the row. If ZKDNRIDTextBox is non-numeric, the conversion throws and the
                ' Catch below reports it.
                Me.ZKDNRTableAdapter.UpdateQuery(frmZKD.BHTextBox.Text, BMTextBox.Text, MCTextBox.Text, CType(SLTextBox.Text, Decimal), CType(PriceTextBox.Text, Decimal), GuiGTextBox.Text, JLDWTextBox.Text, DescriTextBox.Text, CType(ZKDNRIDTextBox.Text, Decimal))
                ' frmZKD's grid is refilled only after the update succeeds, and this form closes
                ' only on that path.
                frmZKD.ZKDNRTableAdapter.FillBy(frmZKD.DrabeDexDataSet5.ZKDNR, frmZKD.BHTextBox.Text)
                frmZKD.ZKDNRTableAdapter.Connection.Close()
                MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
                Me.Close()

            Catch ex As Data.DBConcurrencyException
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
