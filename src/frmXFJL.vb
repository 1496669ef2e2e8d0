''' <summary>
''' Windows form that lists the dataset's SKJL table in a grid, narrows it by search and prints it.
''' On load, and whenever the toolbar "show all" label is chosen, the table adapter fills the table
''' with every row. The other combo-box labels each pick a different FillBy query that takes the
''' toolbar text box value. Every fill replaces the same table, and the connection is closed right
''' after. Row colours are striped during formatting, and the print button sends the grid as it
''' currently looks to the DGVprint component.
''' </summary>
Public Class frmXFJL

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
    Private Sub SKJLBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.SKJLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet6)

    End Sub

    Private Sub frmXFJL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling here means the grid already has rows when the form opens; after filling, the
        ' connection is closed explicitly.
        Me.SKJLTableAdapter.Fill(Me.DrabeDexDataSet6.SKJL)
        Me.SKJLTableAdapter.Connection.Close()
    End Sub
    Private Sub SKJLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SKJLDataGridView.CellContentClick

    End Sub
    Private Sub SKJLDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles SKJLDataGridView.CellFormatting
        ' The test runs for every cell, so a whole row shares one colour: rows 0, 2 and 4 are
        ' AntiqueWhite, and row 3 gives 3 Mod 2 = 1, so it is PowderBlue.
        If ((e.RowIndex Mod 2 = 0)) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' The combo text is matched exactly against fixed labels, so at most one branch runs; any
        ' other text leaves the grid unchanged.
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.SKJLTableAdapter.Fill(Me.DrabeDexDataSet6.SKJL)
            Me.SKJLTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "收款单编号" Then
            ' An empty search box skips the query, so the previous result stays shown.
            If ToolStripTextBox1.Text <> "" Then
                Me.SKJLTableAdapter.FillByBH(Me.DrabeDexDataSet6.SKJL, ToolStripTextBox1.Text)
                Me.SKJLTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "会员卡号" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.SKJLTableAdapter.FillByKH(Me.DrabeDexDataSet6.SKJL, ToolStripTextBox1.Text)
                Me.SKJLTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "会员名称" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.SKJLTableAdapter.FillByNM(Me.DrabeDexDataSet6.SKJL, ToolStripTextBox1.Text)
                Me.SKJLTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "收款方式" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.SKJLTableAdapter.FillByFS(Me.DrabeDexDataSet6.SKJL, ToolStripTextBox1.Text)
                Me.SKJLTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "经办人" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.SKJLTableAdapter.FillByEm(Me.DrabeDexDataSet6.SKJL, ToolStripTextBox1.Text)
                Me.SKJLTableAdapter.Connection.Close()
            End If
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' The grid is printed as currently filtered, under a centred title, in EntirePage mode.
        Me.DgVprint1.Alignment = StringAlignment.Center
        Me.DgVprint1.MainTitle = "消费记录明细表"
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.EntirePage
        Me.DgVprint1.Print(Me.SKJLDataGridView, False)
    End Sub


End Class
