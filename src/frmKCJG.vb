''' <summary>
''' Loads the HWXX table of DrabeDexDataSet121 into HWXXDataGridView when the form opens, lets the
''' toolbar search button reload it through the query chosen in the combo box, shades rows
''' alternately, and prints the grid. Every load goes through HWXXTableAdapter1 into the same HWXX
''' table the grid shows, and the adapter's connection is closed right after each fill.
''' </summary>
Public Class frmKCJG

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub frmKCJG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the whole table at startup; choosing "显示全部" in the search repeats this same call.
        Me.HWXXTableAdapter1.Fill(Me.DrabeDexDataSet121.HWXX)
        Me.HWXXTableAdapter1.Connection.Close()
    End Sub

    Private Sub HWXXDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXXDataGridView.CellContentClick

    End Sub

    Private Sub HWXXDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXXDataGridView.CellFormatting
        ' Colour depends only on the row index: even rows (0, 2, 4) get AntiqueWhite and odd rows
        ' get PowderBlue, whatever the cells contain.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        ' The combo box text picks the query; the checks are separate Ifs, but their texts all
        ' differ, so at most one branch runs, and any other text loads nothing.
        If Me.ToolStripComboBox1.Text = "显示全部" Then
            Me.HWXXTableAdapter1.Fill(Me.DrabeDexDataSet121.HWXX)
            Me.HWXXTableAdapter1.Connection.Close()
        End If

        If Me.ToolStripComboBox1.Text = "编码" Then
            ' An empty search box skips the query, so the grid keeps the rows from its previous
            ' load.
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.HWXXTableAdapter1.FillByBH(Me.DrabeDexDataSet121.HWXX, Me.ToolStripTextBox1.Text)
                Me.HWXXTableAdapter1.Connection.Close()
            End If
        End If

        If Me.ToolStripComboBox1.Text = "货品类型" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.HWXXTableAdapter1.FillByLX(Me.DrabeDexDataSet121.HWXX, Me.ToolStripTextBox1.Text)
                Me.HWXXTableAdapter1.Connection.Close()
            End If
        End If

        If Me.ToolStripComboBox1.Text = "货品名称" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.HWXXTableAdapter1.FillByMC(Me.DrabeDexDataSet121.HWXX, Me.ToolStripTextBox1.Text)
                Me.HWXXTableAdapter1.Connection.Close()
            End If
        End If

        If Me.ToolStripComboBox1.Text = "规格" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.HWXXTableAdapter1.FillByGG(Me.DrabeDexDataSet121.HWXX, Me.ToolStripTextBox1.Text)
                Me.HWXXTableAdapter1.Connection.Close()
            End If
        End If

        If Me.ToolStripComboBox1.Text = "条形码" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.HWXXTableAdapter1.FillByTXM(Me.DrabeDexDataSet121.HWXX, Me.ToolStripTextBox1.Text)
                Me.HWXXTableAdapter1.Connection.Close()
            End If
        End If

        If Me.ToolStripComboBox1.Text = "品牌" Then
            If Me.ToolStripTextBox1.Text <> "" Then
                Me.HWXXTableAdapter1.FillByPP(Me.DrabeDexDataSet121.HWXX, Me.ToolStripTextBox1.Text)
                Me.HWXXTableAdapter1.Connection.Close()
            End If
        End If

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Me.DgVprint1.Alignment = StringAlignment.Center
        Me.DgVprint1.MainTitle = "库存警告明细表"
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.打印区域
        ' Print is handed the grid itself, so it prints whatever rows the latest load or search
        ' left in it.
        Me.DgVprint1.Print(Me.HWXXDataGridView, False)
    End Sub
End Class
