''' <summary>
''' Shows account detail rows from the ZHMX table of a typed dataset in a grid, with query, print
''' and close buttons on a tool strip. On load, the table is filled and its connection closed. GetPo
''' then receives the main form's status label text, and TestPower is checked for each code from
''' &amp;H79 to &amp;H7E; codes that fail disable their buttons. The query button picks a
''' TableAdapter fill method by the field chosen in ToolStripComboBox1 and, for time, by the
''' comparison in ToolStripComboBox2, refilling the same table the grid shows. Rows get alternating
''' background colors, and printing hands the grid to DgVprint1.
''' </summary>
Public Class frmZHMX
    ''' <summary>
    ''' Only codes &amp;H7B and &amp;H7D are tied to a button; the other codes in the load loop's
    ''' range hit a case that does nothing, so a failed check on them changes no control.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case &H79 '页面设置
            Case &H7A '标准打印
            Case &H7B '查询
                ToolStripButton5.Enabled = False
            Case &H7C '帮助
            Case &H7D '报表
                ToolStripButton3.Enabled = False
            Case &H7E '退出

        End Select
    End Sub

 
    Private Sub frmZHMX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each fill is followed by closing the adapter's connection, and the query handler keeps
        ' the same pairing after every fill.
        Me.ZHMXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHMX)
        ZHMXTableAdapter.Connection.Close()
        Dim k As Integer
        ' GetPo runs before the loop because TestPower is queried for each code right after it.
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        For k = &H79 To &H7E
            If TestPower(k) = False Then
                DisableMenu(k)
            End If
        Next
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Title, alignment and print type are set before Print is called, and Print gets the grid
        ' with its current rows, so a query first narrows what is printed.
        DgVprint1.Alignment = System.Drawing.StringAlignment.Center
        DgVprint1.MainTitle = "账户明细明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.myDgPrint
        DgVprint1.Print(ZHMXDataGridView, False)

    End Sub

    Private Sub ZHMXDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ZHMXDataGridView.CellContentClick

    End Sub

    Private Sub ZHMXDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles ZHMXDataGridView.CellFormatting
        ' Even row indexes (0, 2, 4) get AntiqueWhite and odd ones PowderBlue, giving a striped
        ' grid.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' The combo text is compared with each option in turn, and text matching none leaves the
        ' table as it was. A field search with an empty text box also skips the refill.
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.ZHMXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHMX)
            ZHMXTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "收支单号" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.ZHMXTableAdapter.FillByBH(Me.DrabeDexDataSet4.ZHMX, ToolStripTextBox1.Text)
                ZHMXTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "账户" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.ZHMXTableAdapter.FillByZH(Me.DrabeDexDataSet4.ZHMX, ToolStripTextBox1.Text)
                ZHMXTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "经办人" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.ZHMXTableAdapter.FillByJBR(Me.DrabeDexDataSet4.ZHMX, ToolStripTextBox1.Text)
                ZHMXTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "部门" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.ZHMXTableAdapter.FillByBM(Me.DrabeDexDataSet4.ZHMX, ToolStripTextBox1.Text)
                ZHMXTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "时间" Then
            Dim a As DateTime
            ' Empty or unparsable text fails TryParse, so the message is shown and the handler
            ' returns before any fill. A parsed value is converted again with CDate for the chosen
            ' comparison.
            If DateTime.TryParse(ToolStripTextBox1.Text, a) = True Then

            Else
                MessageBox.Show("时间格式错误 ")
                ToolStripTextBox1.Focus()
                Exit Sub
            End If
            If ToolStripTextBox1.Text <> "" Then
                ' Each of the five operators in ToolStripComboBox2 selects its own fill method,
                ' and any other operator text leaves the table unchanged.
                If ToolStripComboBox2.Text = "=" Then
                    Me.ZHMXTableAdapter.FillBySJ(Me.DrabeDexDataSet4.ZHMX, CDate(ToolStripTextBox1.Text))
                    ZHMXTableAdapter.Connection.Close()
                End If

                If ToolStripComboBox2.Text = ">" Then
                    Me.ZHMXTableAdapter.FillBySJD(Me.DrabeDexDataSet4.ZHMX, CDate(ToolStripTextBox1.Text))
                    ZHMXTableAdapter.Connection.Close()
                End If

                If ToolStripComboBox2.Text = "<" Then
                    Me.ZHMXTableAdapter.FillBySJX(Me.DrabeDexDataSet4.ZHMX, CDate(ToolStripTextBox1.Text))
                    ZHMXTableAdapter.Connection.Close()
                End If

                If ToolStripComboBox2.Text = "<=" Then
                    Me.ZHMXTableAdapter.FillBySJXD(Me.DrabeDexDataSet4.ZHMX, CDate(ToolStripTextBox1.Text))
                    ZHMXTableAdapter.Connection.Close()
                End If

                If ToolStripComboBox2.Text = ">=" Then
                    Me.ZHMXTableAdapter.FillBySJDD(Me.DrabeDexDataSet4.ZHMX, CDate(ToolStripTextBox1.Text))
                    ZHMXTableAdapter.Connection.Close()
                End If
            End If

        End If

    End Sub
End Class
