''' <summary>
''' A form for editing one detail line of the document currently shown in frmPDD. On load it fills a
''' searchable goods list (HWXX1) and loads the detail row whose ID is in the first cell of frmPDD's
''' selected grid row. Clicking a goods row copies its code, name, spec and unit into the edit
''' boxes. Button1 validates the input, writes the row back through UpdateQuery, and refreshes
''' frmPDD's detail grid. frmPDD must therefore be open with a current row before this form loads.
''' </summary>
Public Class frmPDDNRM

    ''' <summary>
    ''' Each adapter's connection is closed right after its fill. The detail row is fetched by the
    ''' ID in cell 0 of frmPDD's current row, so that grid must have a selection.
    ''' </summary>
    Private Sub frmPDDNRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
        Me.HWXX1TableAdapter.Connection.Close()

        Me.PDDNRTableAdapter.FillByID(DrabeDexDataSet5.PDDNR, CDec(frmPDD.PDDNRDataGridView.CurrentRow.Cells(0).Value.ToString()))
        Me.PDDNRTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Checks run in order: code, name, quantity, price. The first failure shows a message and
    ''' returns without saving. The IsNumeric checks ensure the CDec and CDbl conversions below get
    ''' numeric text. Spec, unit and description are not checked and may be empty.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If BMTextBox.Text = "" Then
            Dim msg As String = "物品编码不能为空！"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If MCTextBox.Text = "" Then
            Dim msg As String = "物品名称不能为空！"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If SLTextBox.Text = "" Then
            MsgBox("数量不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        Else
            If IsNumeric(SLTextBox.Text) = False Then
                MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
        End If

        If PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        Else
            If IsNumeric(PriceTextBox.Text) = False Then
                MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If
        End If


        Try
            ' The last argument, the row ID from PDDNRIDTextBox, selects the row to update. The
            ' document number is taken from frmPDD, not from this form. Quantity is passed as
            ' Decimal and price as Double.
            Me.PDDNRTableAdapter.UpdateQuery(frmPDD.BHTextBox.Text, BMTextBox.Text, MCTextBox.Text, CDec(SLTextBox.Text), CDbl(PriceTextBox.Text), GuiGTextBox.Text, JLDWTextBox.Text, DescriTextBox.Text, CDec(PDDNRIDTextBox.Text))

            ' Reloads the parent grid with the same document number so the edited line shows
            ' there. This runs only if the update did not throw.
            frmPDD.PDDNRTableAdapter.FillBy(frmPDD.DrabeDexDataSet5.PDDNR, frmPDD.BHTextBox.Text)
            frmPDD.PDDNRTableAdapter.Connection.Close()

        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try

        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")

        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' "显示全部" reloads every goods row. The other options filter on the toolbar text and do nothing
    ''' when it is empty. Any other combo text leaves the grid unchanged.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
            Me.HWXX1TableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "物品类型" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByLX(Me.DrabeDexDataSet2.HWXX1, Me.ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "物品名称" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByMC(Me.DrabeDexDataSet2.HWXX1, Me.ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "品牌" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByPP(Me.DrabeDexDataSet2.HWXX1, Me.ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "计量单位" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HWXX1TableAdapter.FillByJLDW(Me.DrabeDexDataSet2.HWXX1, Me.ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If
    End Sub

    Private Sub HWXX1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting
        ' Even row indexes (0, 2, …) are drawn AntiqueWhite and odd ones PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        If HWXX1DataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' Columns 0, 2, 3 and 6 map to code, name, spec and unit, so reordering the grid's columns
        ' changes what is copied. Quantity, price and description are left for the user.
        BMTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString()
        MCTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString()
        GuiGTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString()
        JLDWTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
End Class
