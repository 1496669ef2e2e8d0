''' <summary>
''' Loads six tables into one shared typed dataset when the form opens, so that each grid bound to
''' those tables shows the rows returned by its table adapter's FillByM query. Each grid's
''' CellFormatting handler colours rows alternately by row index. Each toolbar print button sends
''' one grid to the shared DgVprint1 component under its own report title. Every print handler sets
''' all the DgVprint1 properties it uses before calling Print, so the order in which buttons are
''' pressed does not change any output. Button1 closes the form.
''' </summary>
Public Class frmDYHZB

    ''' <summary>
    ''' Each FillByM fills one table of DrabeDexDataSet11, and that adapter's connection is closed
    ''' before the next fill starts. The fills do not depend on each other, so their order only
    ''' decides which table loads first. An unhandled exception in any fill leaves the later tables
    ''' unloaded.
    ''' </summary>
    Private Sub frmDRSHB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LXJLTableAdapter.FillByM(Me.DrabeDexDataSet11.LXJL)
        Me.LXJLTableAdapter.Connection.Close()
        Me.SKJLTableAdapter.FillByM(Me.DrabeDexDataSet11.SKJL)
        Me.SKJLTableAdapter.Connection.Close()
        Me.JFXFTableAdapter.FillByM(Me.DrabeDexDataSet11.JFXF)
        Me.JFXFTableAdapter.Connection.Close()
        Me.CZJLTableAdapter.FillByM(Me.DrabeDexDataSet11.CZJL)
        Me.CZJLTableAdapter.Connection.Close()
        Me.FKDTableAdapter.FillByM(Me.DrabeDexDataSet11.FKD)
        Me.FKDTableAdapter.Connection.Close()
        Me.CusTableAdapter.FillByM(Me.DrabeDexDataSet11.Cus)
        Me.CusTableAdapter.Connection.Close()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub CusDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Even row indexes get AntiqueWhite and odd ones get PowderBlue, so rows 0, 1 and 2 come out
    ''' AntiqueWhite, PowderBlue, AntiqueWhite. The colour is worked out from the displayed row
    ''' index each time a cell is formatted.
    ''' </summary>
    Private Sub CusDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub


    Private Sub CZJLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Uses the same even/odd rule as the other grids, so every grid on this form has the same
    ''' striping.
    ''' </summary>
    Private Sub CZJLDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Attached through its Handles clause; it has no body, so clicking cell content in this grid
    ''' does nothing.
    ''' </summary>
    Private Sub JFXFDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles JFXFDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Wired to JFXFDataGridView by its Handles clause. For row 3, 3 Mod 2 = 1, so the row is
    ''' painted PowderBlue.
    ''' </summary>
    Private Sub JFXFDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles JFXFDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub LXJLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub LXJLDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub SKJLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub SKJLDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub FKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub FKDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' DgVprint1 is shared by all five print buttons. Alignment, title and style are set again here
    ''' rather than kept from an earlier print, so this report always gets its own title.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "当月入会客户明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.PrintStyle1
        ' Prints the customer grid. Every print call on this form passes False as the second
        ' argument.
        DgVprint1.Print(CusDataGridView, False)
    End Sub


    ''' <summary>
    ''' Same steps as the customer report, but the title and the grid are those of the recharge
    ''' records.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "当月客户充值记录明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.PrintStyle1
        DgVprint1.Print(CZJLDataGridView, False)
    End Sub

    ''' <summary>
    ''' Only the title and the grid differ from the other print handlers. Here they are the contact
    ''' records.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "当月客户联系记录明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.PrintStyle1
        DgVprint1.Print(LXJLDataGridView, False)
    End Sub

    ''' <summary>
    ''' Prints the receipt records grid with the shared centred layout and PrintStyle1.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "当月收款记录明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.PrintStyle1
        DgVprint1.Print(SKJLDataGridView, False)
    End Sub

    ''' <summary>
    ''' The payment grid gets the same centred PrintStyle1 layout, so all five reports share one
    ''' format.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "当月付款记录明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.PrintStyle1
        DgVprint1.Print(FKDDataGridView, False)
    End Sub
End Class
