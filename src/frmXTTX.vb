''' <summary>
''' A window that loads several typed data tables and shows them in grids, six of them filtered by
''' the integer typed into TextBox1. Load first fills two tables that take no parameter, then fills
''' the six filtered tables in a fixed order. Each later change to TextBox1 refills those six tables
''' in the same order. The CellFormatting handlers give their grids alternating row colours, and
''' Button1 closes the window.
''' </summary>
Public Class frmXTTX

    Private Sub frmXTTX_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' These two fills take no parameter and run before On Error Resume Next. If either fails,
        ' the error stops Load before any TextBox1-based table is filled.
        Me.HWXXTableAdapter.Fill(Me.DrabeDexDataSet5.HWXX)
        Me.HWXXTableAdapter.Connection.Close()
        Me.DataTable2TableAdapter.Fill(Me.DrabeDexDataSet7.DataTable2)
        Me.DataTable2TableAdapter.Connection.Close()
        ' From here on, a failing statement is skipped and the next one runs, and the last error is
        ' shown once every list has been tried. Non-numeric text makes CType throw before the fill
        ' is called, so that table keeps its previous rows.
        On Error Resume Next
        ' CType rounds decimal text to the nearest integer and sends halves to the even integer.
        ' For example, "12.6" becomes 13 and "12.5" becomes 12, so the query runs for that rounded
        ' number.
        Me.CusTableAdapter.FillBySR(Me.DrabeDexDataSet7.Cus, CType(Me.TextBox1.Text, Integer))
        Me.CusTableAdapter.Connection.Close()
        Me.Cus1TableAdapter.FillDQ(Me.DrabeDexDataSet7.Cus1, CType(Me.TextBox1.Text, Integer))
        Me.Cus1TableAdapter.Connection.Close()
        Me.Cus2TableAdapter.FillNS(Me.DrabeDexDataSet7.Cus2, CType(Me.TextBox1.Text, Integer))
        Me.Cus2TableAdapter.Connection.Close()
        Me.Cus3TableAdapter.FillNJSJ(Me.DrabeDexDataSet7.Cus3, CType(Me.TextBox1.Text, Integer))
        Me.Cus3TableAdapter.Connection.Close()
        Me.BXTBTableAdapter.Fill(Me.DrabeDexDataSet7.BXTB, CType(Me.TextBox1.Text, Integer))
        Me.BXTBTableAdapter.Connection.Close()
        Me.DataTable1TableAdapter.Fill(Me.DrabeDexDataSet7.DataTable1, CType(Me.TextBox1.Text, Integer))
        Me.DataTable1TableAdapter.Connection.Close()
        ' The message box appears at most once per Load, however many of the six fills failed.
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示 ")


    End Sub

    ''' <summary>
    ''' This handler runs on every keystroke, so typing "123" queries all six tables for 1, then 12,
    ''' then 123. Errors are swallowed here with no message, unlike in Load. Clearing the box leaves
    ''' every grid showing the rows for the last valid number.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged

        '表格中显示近期数据
        On Error Resume Next
        ' The adapters, fill methods and order match Load exactly, so a change to one list must be
        ' copied to the other.
        Me.CusTableAdapter.FillBySR(Me.DrabeDexDataSet7.Cus, CType(Me.TextBox1.Text, Integer))
        Me.CusTableAdapter.Connection.Close()
        Me.Cus1TableAdapter.FillDQ(Me.DrabeDexDataSet7.Cus1, CType(Me.TextBox1.Text, Integer))
        Me.Cus1TableAdapter.Connection.Close()
        Me.Cus2TableAdapter.FillNS(Me.DrabeDexDataSet7.Cus2, CType(Me.TextBox1.Text, Integer))
        Me.Cus2TableAdapter.Connection.Close()
        Me.Cus3TableAdapter.FillNJSJ(Me.DrabeDexDataSet7.Cus3, CType(Me.TextBox1.Text, Integer))
        Me.Cus3TableAdapter.Connection.Close()
        Me.BXTBTableAdapter.Fill(Me.DrabeDexDataSet7.BXTB, CType(Me.TextBox1.Text, Integer))
        Me.BXTBTableAdapter.Connection.Close()
        Me.DataTable1TableAdapter.Fill(Me.DrabeDexDataSet7.DataTable1, CType(Me.TextBox1.Text, Integer))
        Me.DataTable1TableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' The body is empty, so clicking cell content in this grid has no effect.
    ''' </summary>
    Private Sub CusDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CusDataGridView.CellContentClick

    End Sub

    Private Sub CusDataGridView_CellFormatting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CusDataGridView.CellFormatting
        '设置datagrid隔行变色
        If e.RowIndex Mod 2 = 0 Then
            ' RowIndex starts at 0, so rows 0, 2 and 4 get AntiqueWhite and rows 1 and 3 get
            ' PowderBlue. The colour follows the row's current display position, so it does not
            ' follow the data when rows are re-sorted.
            e.CellStyle.BackColor = Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Drawing.Color.PowderBlue
        End If
    End Sub

    Private Sub Cus1DataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Cus1DataGridView.CellContentClick

    End Sub

    Private Sub Cus1DataGridView_CellFormatting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Cus1DataGridView.CellFormatting
        '设置datagrid隔行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Drawing.Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' This handler and the Cus3, Cus2, BXTB and DataTable2 handlers that follow have no Handles
    ''' clause, so they run only if attached to an event somewhere else.
    ''' </summary>
    Private Sub Cus3DataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' The colouring rule is the same as in the other CellFormatting handlers, so a colour change
    ''' must be repeated in each copy to keep the grids matching.
    ''' </summary>
    Private Sub Cus3DataGridView_CellFormatting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        '设置datagrid隔行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Drawing.Color.PowderBlue
        End If
    End Sub

    Private Sub Cus2DataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Cus2DataGridView_CellFormatting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        '设置datagrid隔行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Drawing.Color.PowderBlue
        End If
    End Sub


    Private Sub BXTBDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub BXTBDataGridView_CellFormatting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        '设置datagrid隔行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Drawing.Color.PowderBlue
        End If
    End Sub

    Private Sub DataTable1DataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataTable1DataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' This handler is wired by its Handles clause and colours the DataTable1 grid, which Load and
    ''' TextBox1 both refill.
    ''' </summary>
    Private Sub DataTable1DataGridView_CellFormatting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataTable1DataGridView.CellFormatting
        '设置datagrid隔行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Drawing.Color.PowderBlue
        End If
    End Sub

    Private Sub DataTable2DataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataTable2DataGridView_CellFormatting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        '设置datagrid隔行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Drawing.Color.PowderBlue
        End If
    End Sub

    Private Sub HWXXDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXXDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' This handler colours the HWXX grid, which is filled once in Load and never refilled when
    ''' TextBox1 changes.
    ''' </summary>
    Private Sub HWXXDataGridView_CellFormatting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXXDataGridView.CellFormatting
        '设置datagrid隔行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Drawing.Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Drawing.Color.PowderBlue
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The window only reads data and never calls an update method, so closing it discards
        ' nothing that needs saving.
        Me.Close()
    End Sub


End Class
