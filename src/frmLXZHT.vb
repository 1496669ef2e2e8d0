''' <summary>
''' A form that lists hire records in DataGridView1 and fills several detail tables for whichever
''' record the user clicks. The master list starts from one filtered query at load, and the toolbar
''' search can later replace it with other queries. A click on the master grid reads the key in
''' column 1 of the current row and passes it to seven detail adapters. After those loads it
''' recalculates two columns in DataGridView6. Every adapter fill is followed at once by closing
''' that adapter's connection. All eight grids share the same alternating row colours.
''' </summary>
Public Class frmLXZHT

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub frmLXZHT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first list shown comes from the adapter's FillByshenhe query; ToolStripButton5 later
        ' overwrites the same Hire table with a different query's rows.
        Me.HireTableAdapter.FillByshenhe(Me.DrabeDexDataSet2.Hire)
        Me.HireTableAdapter.Connection.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' With no rows there is no current row to read a key from, so the handler leaves and the
        ' detail tables keep whatever they held before.
        If DataGridView1.Rows.Count = 0 Then Exit Sub

        ' Column 1 of the clicked row is the key for every detail fill below, and it is reread for
        ' each call. Each fill goes into DrabeDexDataSet2 except HireghNR, which goes into
        ' DrabeDexDataSet6.
        Me.HireNRTableAdapter.FillBYBH(Me.DrabeDexDataSet2.HireNR, DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireNRTableAdapter.Connection.Close()
        Me.HireghNRTableAdapter.FillByBHGroup(Me.DrabeDexDataSet6.HireghNR, DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireghNRTableAdapter.Connection.Close()
        Me.CLBTNRTableAdapter.FillByBH(Me.DrabeDexDataSet2.CLBTNR, DataGridView1.CurrentRow.Cells(1).Value)
        Me.CLBTNRTableAdapter.Connection.Close()
        Me.DSPCNRTableAdapter.FillByBH(Me.DrabeDexDataSet2.DSPCNR, DataGridView1.CurrentRow.Cells(1).Value)
        Me.DSPCNRTableAdapter.Connection.Close()
        Me.JSDTableAdapter.FillByHTBH(Me.DrabeDexDataSet2.JSD, DataGridView1.CurrentRow.Cells(1).Value)
        Me.JSDTableAdapter.Connection.Close()
        Me.YSTableAdapter.FillWANCHENG(Me.DrabeDexDataSet2.YS, DataGridView1.CurrentRow.Cells(1).Value)
        Me.YSTableAdapter.Connection.Close()
        Me.YS1TableAdapter.FillDAIFU(Me.DrabeDexDataSet2.YS1, DataGridView1.CurrentRow.Cells(1).Value)
        Me.YS1TableAdapter.Connection.Close()

        ' The loop runs only after all the fills, so it works on the rows DataGridView6 shows at
        ' that point. It overwrites cells 11 and 15, and the values are recomputed on every click.
        For i = 0 To DataGridView6.Rows.Count - 1

            ' The subtotal is c6 + c7 − c8 + c9, and cell 11 gets cell 10 minus that subtotal. For
            ' example, 10 = 1000, 6 = 300, 7 = 50, 8 = 20 and 9 = 10 give a subtotal of 340, so
            ' cell 11 is 660. The arithmetic is late-bound on cell values, so all five source
            ' cells must hold numbers.
            DataGridView6.Rows(i).Cells(11).Value = DataGridView6.Rows(i).Cells(10).Value - (DataGridView6.Rows(i).Cells(6).Value + DataGridView6.Rows(i).Cells(7).Value - DataGridView6.Rows(i).Cells(8).Value + DataGridView6.Rows(i).Cells(9).Value)

            ' Cell 15 holds the same subtotal, 340 in the example, so cells 11 and 15 together
            ' always add up to cell 10.
            DataGridView6.Rows(i).Cells(15).Value = (DataGridView6.Rows(i).Cells(6).Value + DataGridView6.Rows(i).Cells(7).Value - DataGridView6.Rows(i).Cells(8).Value + DataGridView6.Rows(i).Cells(9).Value)
        Next
    End Sub



    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Row index parity picks the colour, so row 0 is AntiqueWhite, row 1 PowderBlue, and so
        ' on. The stripes follow display position, so they stay alternating after sorting.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView2_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        ' Gives this grid the same even/odd striping as DataGridView1, and grids 3 to 8 repeat it
        ' too.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub

    Private Sub DataGridView3_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView3.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellContentClick

    End Sub

    Private Sub DataGridView4_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView4.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView5_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellContentClick

    End Sub

    Private Sub DataGridView5_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView5.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView6_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView6.CellContentClick

    End Sub

    Private Sub DataGridView6_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView6.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView7_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView7.CellContentClick

    End Sub

    Private Sub DataGridView7_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView7.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView8_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView8.CellContentClick

    End Sub

    Private Sub DataGridView8_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView8.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' ShowDialog blocks this form until the print form closes.
        frmHTPRINT.ShowDialog()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Each If compares the combo text exactly with one option string, and the branches are
        ' independent. Text that matches no option leaves the current list as it is. This option
        ' reloads every row through the unfiltered Fill.
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
            Me.HireTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "合同编号" Then
            ' An empty search box skips the query, so the list keeps its previous rows and is not
            ' emptied.
            If ToolStripTextBox1.Text <> "" Then
                Me.HireTableAdapter.FillByBH(Me.DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                Me.HireTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "客户名称" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HireTableAdapter.FillByMC(Me.DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                Me.HireTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "在租" Then

            ' This option does not pass its own label to the query. It passes a different status
            ' string to FillByZT.
            Me.HireTableAdapter.FillByZT(Me.DrabeDexDataSet2.Hire, "审核")
            Me.HireTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "完成" Then

            ' Here the status string passed to FillByZT matches the option's label.
            Me.HireTableAdapter.FillByZT(Me.DrabeDexDataSet2.Hire, "完成")
            Me.HireTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "逾期" Then

            ' Today is passed as the date argument, with the time at midnight. The comparison
            ' itself happens inside FillByYUQI.
            Me.HireTableAdapter.FillByYUQI(Me.DrabeDexDataSet2.Hire, Today)
            Me.HireTableAdapter.Connection.Close()
        End If
    End Sub

End Class
