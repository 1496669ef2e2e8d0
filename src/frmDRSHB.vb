''' <summary>
''' Form that fills six tables of DrabeDexDataSet11 (FKD, JFXF, LXJL, SKJL, CZJL, Cus) when it opens
''' and shows each in its own grid. Grid rows are shaded in two alternating colors by row index.
''' Each toolbar print button sends one grid to the shared DgVprint1 component under a fixed main
''' title. A save handler writes changes back to the database through TableAdapterManager.
''' </summary>
Public Class frmDRSHB

    ''' <summary>
    ''' The order matters here. Validate commits the value in the focused control, and EndEdit
    ''' commits the current Cus row to the dataset. Only after both does UpdateAll see the edit, so
    ''' a row still being edited would otherwise not be written.
    ''' </summary>
    Private Sub CusBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.CusBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet11)

    End Sub

    ''' <summary>
    ''' Each Fill is followed by closing that adapter's connection. Fill leaves an already open
    ''' connection open, so the explicit Close leaves each connection closed whatever state it was
    ''' in before the next table loads.
    ''' </summary>
    Private Sub frmDRSHB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FKDTableAdapter.Fill(Me.DrabeDexDataSet11.FKD)
        Me.FKDTableAdapter.Connection.Close()
        Me.JFXFTableAdapter.Fill(Me.DrabeDexDataSet11.JFXF)
        Me.JFXFTableAdapter.Connection.Close()
        Me.LXJLTableAdapter.Fill(Me.DrabeDexDataSet11.LXJL)
        Me.LXJLTableAdapter.Connection.Close()
        Me.SKJLTableAdapter.Fill(Me.DrabeDexDataSet11.SKJL)
        Me.SKJLTableAdapter.Connection.Close()
        Me.CZJLTableAdapter.Fill(Me.DrabeDexDataSet11.CZJL)
        Me.CZJLTableAdapter.Connection.Close()
        Me.CusTableAdapter.Fill(Me.DrabeDexDataSet11.Cus)
        Me.CusTableAdapter.Connection.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes the form without saving, so any grid edits that were not saved stay only in the
        ' dataset.
        Me.Close()
    End Sub

    Private Sub CusDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Even row indexes get AntiqueWhite and odd ones get PowderBlue. For example, row 4 gives 4
    ''' Mod 2 = 0, so it is AntiqueWhite, and row 5 gives 1, so it is PowderBlue. Because the color
    ''' is set on the event's CellStyle, the cell is recolored each time it is formatted.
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
    ''' Uses the same even/odd shading as the Cus grid, so all grids share one banding pattern.
    ''' </summary>
    Private Sub CZJLDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If

    End Sub

    Private Sub JFXFDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles JFXFDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' This handler is bound through Handles, so the JFXF grid gets the alternating colors as its
    ''' cells are formatted.
    ''' </summary>
    Private Sub JFXFDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles JFXFDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub FKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Uses the same alternating-row rule, applied to FKD grid cells.
    ''' </summary>
    Private Sub FKDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If

    End Sub

    Private Sub SKJLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Uses the same alternating-row rule, applied to SKJL grid cells.
    ''' </summary>
    Private Sub SKJLDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub LXJLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Uses the same alternating-row rule, applied to LXJL grid cells.
    ''' </summary>
    Private Sub LXJLDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If

    End Sub

    '入会报表
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' DgVprint1 is shared by all five print buttons. Alignment, title and print type are
        ' reassigned on every click, so a report never inherits a title left over from an earlier
        ' print.
        With Me.DgVprint1
            '——设定主标题，在属性中设定居中，则表格自动对表格主标题和表格副标题进行居中
            .Alignment = StringAlignment.Center
            ' Only the main title differs between the print buttons, together with the grid passed
            ' to Print.
            .MainTitle = "当日入会客户明细表"
            '——设定打印类型。有表本类型与记录类型两种选择
            .PrintType = VBprinter.DGVprint.mytype.DGV
            '——开始打印。注：如果选择了记录打印类型，第二个参数才是真的值
            .Print(Me.CusDataGridView, False)
        End With
    End Sub

    ''' <summary>
    ''' Prints CZJLDataGridView in table mode, so the False second argument has no effect.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        With Me.DgVprint1
            '——设定主标题，在属性中设定居中，则表格自动对表格主标题和表格副标题进行居中
            .Alignment = StringAlignment.Center
            .MainTitle = "当日充值记录明细表"
            '——设定打印类型。有表本类型与记录类型两种选择
            .PrintType = VBprinter.DGVprint.mytype.DGV
            '——开始打印。注：如果选择了记录打印类型，第二个参数才是真的值
            .Print(Me.CZJLDataGridView, False)
        End With
    End Sub

    '打印联系记录
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Prints the LXJL grid. Its title says monthly while the other reports say daily, but the
        ' grid holds whatever rows LXJLTableAdapter.Fill loaded.
        With Me.DgVprint1
            '——设定主标题，在属性中设定居中，则表格自动对表格主标题和表格副标题进行居中
            .Alignment = StringAlignment.Center
            .MainTitle = "当月联系记录明细表"
            '——设定打印类型。有表本类型与记录类型两种选择
            .PrintType = VBprinter.DGVprint.mytype.DGV
            '——开始打印。注：如果选择了记录打印类型，第二个参数才是真的值
            .Print(Me.LXJLDataGridView, False)
        End With
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Prints the SKJL grid under its own title, with the same settings as the other buttons.
        With Me.DgVprint1
            '——设定主标题，在属性中设定居中，则表格自动对表格主标题和表格副标题进行居中
            .Alignment = StringAlignment.Center
            .MainTitle = "当日收款记录明细表"
            '——设定打印类型。有表本类型与记录类型两种选择
            .PrintType = VBprinter.DGVprint.mytype.DGV
            '——开始打印。注：如果选择了记录打印类型，第二个参数才是真的值
            .Print(Me.SKJLDataGridView, False)
        End With
    End Sub

    '打印付款记录
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Prints the FKD grid in the same table mode, showing the rows as currently displayed
        ' after any user edits.
        With Me.DgVprint1
            '——设定主标题，在属性中设定居中，则表格自动对表格主标题和表格副标题进行居中
            .Alignment = StringAlignment.Center
            .MainTitle = "当日付款记录明细表"
            '——设定打印类型。有表本类型与记录类型两种选择
            .PrintType = VBprinter.DGVprint.mytype.DGV
            '——开始打印。注：如果选择了记录打印类型，第二个参数才是真的值
            .Print(Me.FKDDataGridView, False)
        End With
    End Sub
End Class
