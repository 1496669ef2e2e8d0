' Stand-in for VBprinter.DGVprint, the outside DataGridView print component (VBprinter.dll) that
' the forms place in their designers and call from their print buttons. Only the members the forms
' use. There is no printer device here: Print renders the grid's title, column headers and rows,
' taken from the DataGridView it is given, into a print preview window, each page drawn as a
' picture (Mono's PrintPreviewDialog shows nothing where no printer is installed). The layout
' settings the designers set and no drawing here needs are only kept.
Namespace Global.VBprinter

    Public Class DGVprint
        Inherits System.ComponentModel.Component

        ''' <summary>The print styles the forms name; only 选中行打印 (selected rows) changes what is drawn.</summary>
        Public Enum mytype
            All
            AllRecord
            DataGridView
            DataGridViewAndXyPrint
            DataGridViewPrint
            DefaultPrint
            DGV
            DGVprint
            EntirePage
            Full
            Grid
            GridView
            Landscape
            myDgPrint
            myPreviewDialog
            PageBreak
            PreviewDiaLog
            Print
            PrintCSVFile
            printdataGridViewDirect
            PrintForDataGridView
            PrintStyle1
            table
            type1
            VB
            alltoPrinter
            两行式标题
            付款单
            以下页数_宽
            全表
            分页模式
            向右逐页
            式样1
            打印区域
            表格
            选中行打印
        End Enum

        Public Sub New()
        End Sub

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property Alignment As StringAlignment = StringAlignment.Center
        Public Property AutoFormat As Boolean = True
        Public Property AutoResizeRowHeight As Boolean
        Public Property Border As String = "1111"
        Public Property Columns As Integer = 1
        Public Property ColumnSpace As Single
        Public Property DefaultColor As Color = Color.Black
        Public Property DocuMentName As String = ""
        Public Property FixedCols As Integer
        Public Property GridColor As Color = Color.Black
        Public Property LastPageMode As Boolean
        Public Property LineSpace As Single = 100
        Public Property MainTitle As String = ""
        Public Property MainTitleFont As Font = New Font(FontFamily.GenericSansSerif, 16, FontStyle.Bold)
        Public Property MinFontSize As Single = 6
        Public Property PageFooterColor As Color = Color.Black
        Public Property PageFooterFont As Font
        Public Property PageFooterLeft As String
        Public Property PageFooterRight As String
        Public Property PageHeaderColor As Color = Color.Black
        Public Property PageHeaderFont As Font
        Public Property PageHeaderLeft As String
        Public Property PageHeaderMiddle As String
        Public Property PageHeaderRight As String
        Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.A4
        Public Property PaperLandscape As Boolean
        Public Property PaperMargins As New System.Drawing.Printing.Margins(254, 254, 254, 254)
        Public Property PrintBackColor As Boolean
        Public Property PrintTitlePerPage As Boolean = True
        Public Property PrintType As mytype
        Public Property PrintZero As Boolean
        Public Property SubTitle As String = ""
        Public Property SubTitleFont As Font = New Font(FontFamily.GenericSansSerif, 12)
        Public Property TableFooterFont As Font
        Public Property TableFooterLeft As String
        Public Property TableFooterMiddle As String
        Public Property TableFooterRight As String
        Public Property TableHeaderFont As Font
        Public Property TableHeaderLeft As String
        Public Property TableHeaderMiddle As String
        Public Property TableHeaderRight As String
        Public Property ZoomToPaperWidth As Boolean = True

        Private printFont As Font
        Private printCols As List(Of DataGridViewColumn)
        Private printRows As List(Of DataGridViewRow)
        Private nextRow As Integer

        ''' <summary>
        ''' Renders dgv into a print preview window, page by page. With preview False the real
        ''' component prints without one; with no printer here the preview is shown either way.
        ''' </summary>
        Public Sub Print(dgv As DataGridView, preview As Boolean)
            printFont = dgv.Font
            printCols = dgv.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
            printRows = dgv.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible AndAlso Not r.IsNewRow).ToList()
            If PrintType = mytype.选中行打印 AndAlso dgv.SelectedRows.Count > 0 Then
                printRows = printRows.Where(Function(r) r.Selected).ToList()
            End If
            ' A page in hundredths of an inch, one pixel each; the forms ask for A4 only. PaperMargins
            ' hold tenths of a millimetre (the designers' 254 is one inch).
            Dim paper = If(PaperLandscape, New Size(1169, 827), New Size(827, 1169))
            Dim m = PaperMargins
            Dim area = Rectangle.FromLTRB(CInt(m.Left / 2.54), CInt(m.Top / 2.54), paper.Width - CInt(m.Right / 2.54), paper.Height - CInt(m.Bottom / 2.54))
            Dim pages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown,
                .WrapContents = False, .BackColor = Color.Gray}
            nextRow = 0
            Do
                Dim page As New Bitmap(paper.Width, paper.Height)
                page.SetResolution(100, 100)
                Using g = Graphics.FromImage(page)
                    g.Clear(Color.White)
                    DrawPage(g, area)
                End Using
                pages.Controls.Add(New PictureBox With {.Image = page, .SizeMode = PictureBoxSizeMode.AutoSize})
            Loop While nextRow < printRows.Count
            Using window As New Form With {.Text = If(String.IsNullOrEmpty(DocuMentName), MainTitle, DocuMentName),
                    .Width = paper.Width + 60, .Height = 750, .StartPosition = FormStartPosition.CenterScreen}
                window.Controls.Add(pages)
                window.ShowDialog()
                For Each pic As PictureBox In pages.Controls
                    pic.Image.Dispose()
                Next
            End Using
        End Sub

        ''' <summary>Draws one page from row nextRow on, and moves nextRow past the rows drawn.</summary>
        Private Sub DrawPage(g As Graphics, area As Rectangle)
            Dim y As Single = area.Top
            Dim ink As New SolidBrush(DefaultColor)
            Dim pen As New Pen(GridColor)
            If nextRow = 0 OrElse PrintTitlePerPage Then
                y = DrawTitle(g, MainTitle, MainTitleFont, area, y, ink)
                y = DrawTitle(g, SubTitle, SubTitleFont, area, y, ink)
            End If
            ' Column widths follow the grid's, scaled to the paper width when asked or when wider.
            Dim total = Math.Max(1, printCols.Sum(Function(c) c.Width))
            Dim scale = If(ZoomToPaperWidth OrElse total > area.Width, area.Width / CSng(total), 1.0F)
            Dim widths = printCols.Select(Function(c) c.Width * scale).ToList()
            Dim rowHeight = printFont.GetHeight(g) * LineSpace / 100 + 6
            DrawRow(g, printCols.Select(Function(c) c.HeaderText).ToList(), widths, area.Left, y, rowHeight, ink, pen)
            y += rowHeight
            Dim first = nextRow
            ' At least one row a page, so that a page too short for any still moves on.
            While nextRow < printRows.Count AndAlso (y + rowHeight <= area.Bottom OrElse nextRow = first)
                Dim row = printRows(nextRow)
                DrawRow(g, printCols.Select(Function(c) CellText(row.Cells(c.Index))).ToList(), widths, area.Left, y, rowHeight, ink, pen)
                y += rowHeight
                nextRow += 1
            End While
            ink.Dispose()
            pen.Dispose()
        End Sub

        Private Function DrawTitle(g As Graphics, text As String, f As Font, area As Rectangle, y As Single, ink As Brush) As Single
            If String.IsNullOrEmpty(text) Then Return y
            Dim h = g.MeasureString(text, f, area.Width).Height
            Using fmt As New StringFormat With {.Alignment = Alignment}
                g.DrawString(text, f, ink, New RectangleF(area.Left, y, area.Width, h), fmt)
            End Using
            Return y + h + 4
        End Function

        Private Sub DrawRow(g As Graphics, texts As List(Of String), widths As List(Of Single), x As Single, y As Single, h As Single, ink As Brush, pen As Pen)
            Using fmt As New StringFormat With {.LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
                For i = 0 To texts.Count - 1
                    Dim cell As New RectangleF(x, y, widths(i), h)
                    g.DrawRectangle(pen, cell.X, cell.Y, cell.Width, cell.Height)
                    g.DrawString(texts(i), printFont, ink, cell, fmt)
                    x += widths(i)
                Next
            End Using
        End Sub

        ''' <summary>The cell as the grid shows it; a zero is left blank unless PrintZero.</summary>
        Private Function CellText(cell As DataGridViewCell) As String
            Dim text = If(cell.FormattedValue, "").ToString()
            If Not PrintZero AndAlso IsNumeric(cell.Value) AndAlso Not TypeOf cell.Value Is String AndAlso CDbl(cell.Value) = 0 Then Return ""
            Return text
        End Function

    End Class

End Namespace
