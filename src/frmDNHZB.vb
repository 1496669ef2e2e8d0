''' <summary>
''' Loads six tables of DrabeDexDataSet11 into grids when the form opens, and lets the user print
''' five of those grids as titled reports. The load handler runs each table adapter's FillByY into
''' its table, then closes that adapter's connection before moving to the next one. The
''' CellFormatting methods stripe rows in alternating colours using only the row index. All the
''' toolbar print buttons share the single DgVprint1 printer, so each one sets its alignment, title
''' and print type again before calling Print on its own grid.
''' </summary>
Public Class frmDNHZB

    ''' <summary>
    ''' Handles MyBase.Load wires this to the form's load, so the method name plays no part. Each
    ''' FillByY loads one table of DrabeDexDataSet11, and the grid bound to it through its
    ''' BindingSource shows the rows with no further binding.
    ''' </summary>
    Private Sub frmDRSHB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each fill replaces nothing else in the data set: every adapter writes only into the
        ' table passed to it, so these calls can run in any order without one grid's rows
        ' affecting another's.
        Me.LXJLTableAdapter.FillByY(Me.DrabeDexDataSet11.LXJL)
        ' Closing straight after each fill means no adapter's connection stays open while the next
        ' adapter runs its query.
        Me.LXJLTableAdapter.Connection.Close()
        Me.SKJLTableAdapter.FillByY(Me.DrabeDexDataSet11.SKJL)
        Me.SKJLTableAdapter.Connection.Close()
        Me.FKDTableAdapter.FillByY(Me.DrabeDexDataSet11.FKD)
        Me.FKDTableAdapter.Connection.Close()

        Me.JFXFTableAdapter.FillByY(Me.DrabeDexDataSet11.JFXF)
        Me.JFXFTableAdapter.Connection.Close()
        Me.CZJLTableAdapter.FillByY(Me.DrabeDexDataSet11.CZJL)
        Me.CZJLTableAdapter.Connection.Close()
        Me.CusTableAdapter.FillByY(Me.DrabeDexDataSet11.Cus)
        Me.CusTableAdapter.Connection.Close()
        Me.FKDTableAdapter.FillByY(Me.DrabeDexDataSet11.FKD)
        Me.FKDTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Closing the form is the only action on this button; the loaded tables are not saved
    ''' anywhere, so nothing is lost or written back.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub CusDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub CusDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        ' The colour depends only on the row's position, not its data. Row 0 gives 0 Mod 2 = 0 and
        ' is AntiqueWhite, row 1 gives 1 and is PowderBlue, row 2 is AntiqueWhite again. After a
        ' sort, the stripes therefore stay in the same order on screen.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = System.Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = System.Drawing.Color.PowderBlue
        End If
    End Sub

    Private Sub CZJLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub CZJLDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = System.Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = System.Drawing.Color.PowderBlue
        End If
    End Sub

    Private Sub JFXFDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles JFXFDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' This is the only CellFormatting method here with a Handles clause, so its striping is tied
    ''' to JFXFDataGridView by this code itself. The logic is the same as in the other grids'
    ''' methods.
    ''' </summary>
    Private Sub JFXFDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles JFXFDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = System.Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = System.Drawing.Color.PowderBlue
        End If
    End Sub

    Private Sub LXJLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub LXJLDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = System.Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = System.Drawing.Color.PowderBlue
        End If
    End Sub

    Private Sub SKJLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub SKJLDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = System.Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = System.Drawing.Color.PowderBlue
        End If
    End Sub

    Private Sub FKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub FKDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = System.Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = System.Drawing.Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' DgVprint1 is shared by every print button and keeps whatever values the last click gave
        ' it. Setting all three properties here makes sure this report never prints with another
        ' report's title or settings.
        DgVprint1.Alignment = StringAlignment.Center  'DataGridView格式输出设置表头字符串居中
        DgVprint1.MainTitle = "当年入会客户明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.type1

        ' Print receives the grid itself, so the report contains whatever rows and columns that
        ' grid currently shows after the load-time fill.
        DgVprint1.Print(CusDataGridView, False)   'DataGridView格式输出
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        DgVprint1.Alignment = StringAlignment.Center  'DataGridView格式输出设置表头字符串居中
        ' Only the title and the grid passed to Print differ from the other print buttons; the
        ' alignment and print type are the same in every one.
        DgVprint1.MainTitle = "当年充值记录明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.type1

        DgVprint1.Print(CZJLDataGridView, False)   'DataGridView格式输出
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        DgVprint1.Alignment = StringAlignment.Center  'DataGridView格式输出设置表头字符串居中
        DgVprint1.MainTitle = "当年联系记录明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.type1

        DgVprint1.Print(LXJLDataGridView, False)   'DataGridView格式输出
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        DgVprint1.Alignment = StringAlignment.Center  'DataGridView格式输出设置表头字符串居中
        DgVprint1.MainTitle = "当年收款记录明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.type1

        DgVprint1.Print(SKJLDataGridView, False)   'DataGridView格式输出
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        DgVprint1.Alignment = StringAlignment.Center  'DataGridView格式输出设置表头字符串居中
        DgVprint1.MainTitle = "当年付款记录明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.type1

        ' The FKD grid is printed from the table loaded at form load, in the same way as the other
        ' four reports.
        DgVprint1.Print(FKDDataGridView, False)   'DataGridView格式输出
    End Sub
End Class
