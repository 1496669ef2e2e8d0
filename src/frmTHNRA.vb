''' <summary>
''' Shows the HWXX1 table in a grid and lets the user pick one of its rows, then adds that row as a
''' THNR entry on the frmCGTH form. The toolbar combo box chooses a filter, and the toolbar text box
''' supplies its value. Clicking a grid row copies four of its cells into the text boxes. Button1
''' checks those boxes plus quantity and price, then inserts through frmCGTH's THNR adapter under
''' frmCGTH.BHTextBox's value. It then refills that form's THNR table and closes this form. Every
''' Fill here is followed by an explicit Close of the adapter's connection.
''' </summary>
Public Class frmTHNRA

    Private Sub frmTHNRA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
        HWXX1TableAdapter.Connection.Close()
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    Private Sub HWXX1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting
        ' Coloring goes by row index, so rows 0, 2, 4 get AntiqueWhite and rows 1, 3, 5 get
        ' PowderBlue. Every cell in a row gets the same color because each cell is formatted with
        ' its own row's index.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        ' A click on an empty grid, or one that leaves no current row, exits here before any cell
        ' is read.
        If HWXX1DataGridView.CurrentRow Is Nothing Then Exit Sub
        ' Cells are read by position (0, 2, 3, 6), so reordering or removing grid columns changes
        ' which values land in which box.
        BMTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString
        MCTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString
        GuiGTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        JLDWTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Only one branch can match, since the texts differ. "显示全部" reloads everything and ignores
        ' the text box. The other four choices need non-empty text; otherwise nothing is refilled
        ' and the grid keeps its current rows.
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
            HWXX1TableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "物品类型" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByLX(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                HWXX1TableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "物品名称" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByMC(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                HWXX1TableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "品牌" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByPP(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                HWXX1TableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "计量单位" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByJLDW(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                HWXX1TableAdapter.Connection.Close()
            End If

        End If

    End Sub




    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Checks run in order, and the first failure shows a message and returns before any
        ' insert. Quantity and price must be non-empty and pass IsNumeric before they are
        ' converted to Decimal.
        If BMTextBox.Text = "" Then
            Dim MsgBody As String = "物品编码不能为空！"
            Microsoft.VisualBasic.MsgBox(MsgBody, vbExclamation, "提示 ")
            Exit Sub
        End If
        If MCTextBox.Text = "" Then
            Dim MsgBody As String = "物品名称不能为空！"
            Microsoft.VisualBasic.MsgBox(MsgBody, vbExclamation, "提示 ")
            Exit Sub
        End If
        If SLTextBox.Text = "" Then
            MsgBox("数量不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If IsNumeric(SLTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If IsNumeric(PriceTextBox.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            ' The first argument comes from the other form's BHTextBox, so frmCGTH must hold the
            ' intended value when this button is pressed.
            frmCGTH.THNRTableAdapter.InsertQuery(frmCGTH.BHTextBox.Text, BMTextBox.Text, MCTextBox.Text, CType(SLTextBox.Text, Decimal), CType(PriceTextBox.Text, Decimal), GuiGTextBox.Text, JLDWTextBox.Text)

            ' Refilling THNR by the same value makes frmCGTH's data show the newly inserted row.
            frmCGTH.THNRTableAdapter.FillByBH(frmCGTH.DrabeDexDataSet4.THNR, frmCGTH.BHTextBox.Text)
            frmCGTH.THNRTableAdapter.Connection.Close()

        Catch ex2 As DBConcurrencyException
            MsgBox(ex2.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try


        ' This is reached only when both the insert and the refill succeeded.
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Me.Close()
    End Sub
End Class
