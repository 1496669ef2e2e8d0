''' <summary>
''' Lets the user pick an item from a searchable grid, enter a quantity and price, and add it as a
''' detail row under the document whose number is shown in frmPDD.BHTextBox. The grid's HWXX1 table
''' is filled on load and refilled by the toolbar search, which uses the combo box text to choose
''' one of several filtered queries. Clicking a grid row copies that item's fields into the entry
''' boxes. The add button then validates the input, inserts the row, refreshes frmPDD's detail table
''' for the same number and closes this form, so frmPDD must be open with its number filled in
''' first.
''' </summary>
Public Class frmPDDNA

    Private Sub frmPDDNA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every fill in this form is followed by closing the adapter's connection, so no
        ' connection stays open between user actions.
        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
        Me.HWXX1TableAdapter.Connection.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checks run in order: code, name, quantity, then price; the first failure shows a message
        ' and returns before any insert, e.g. quantity "abc" passes the empty check but fails
        ' IsNumeric.
        If Me.BMTextBox.Text = "" Then
            Dim str As String
            str = "物品编码不能为空！"
            MsgBox(str, MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        If Me.MCTextBox.Text = "" Then
            Dim str As String
            str = "物品名称不能为空！"
            MsgBox(str, MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        If Me.SLTextBox.Text = "" Then
            MsgBox("数量不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        If Not IsNumeric(Me.SLTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        If Me.PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        If Not IsNumeric(Me.PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Return
        End If
        Try
            ' The parent key comes from frmPDD, not this form; quantity goes through CDec and
            ' price through CDbl, so "2.5" becomes 2.5 in each.
            Me.PDDNRTableAdapter.InsertQuery(frmPDD.BHTextBox.Text, BMTextBox.Text, MCTextBox.Text, CDec(SLTextBox.Text), CDbl(PriceTextBox.Text), GuiGTextBox.Text, JLDWTextBox.Text, DescriTextBox.Text)
            ' Refilling frmPDD's detail table by the same document number makes the new row appear
            ' in that form's grid.
            frmPDD.PDDNRTableAdapter.FillBy(frmPDD.DrabeDexDataSet5.PDDNR, frmPDD.BHTextBox.Text)
            frmPDD.PDDNRTableAdapter.Connection.Close()
            MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
            ' The form closes only after a successful insert; on any exception the message is
            ' shown and the entries stay for another try.
            Me.Close()
        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' The first option reloads every item whatever the search box holds; each other option
        ' runs its own filtered query only when the search text is non-empty, otherwise the grid
        ' keeps its rows, as it does for any combo text not listed here.
        If Me.ToolStripComboBox1.Text = "显示全部" Then
            Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
            Me.HWXX1TableAdapter.Connection.Close()
        End If
        If Me.ToolStripComboBox1.Text = "物品类型" Then
            If Not Me.ToolStripTextBox1.Text = "" Then
                Me.HWXX1TableAdapter.FillByLX(Me.DrabeDexDataSet2.HWXX1, Me.ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "物品名称" Then
            If Not Me.ToolStripTextBox1.Text = "" Then
                Me.HWXX1TableAdapter.FillByMC(Me.DrabeDexDataSet2.HWXX1, Me.ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "品牌" Then
            If Not Me.ToolStripTextBox1.Text = "" Then
                Me.HWXX1TableAdapter.FillByPP(Me.DrabeDexDataSet2.HWXX1, Me.ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If
        If Me.ToolStripComboBox1.Text = "计量单位" Then
            If Not Me.ToolStripTextBox1.Text = "" Then
                Me.HWXX1TableAdapter.FillByJLDW(Me.DrabeDexDataSet2.HWXX1, Me.ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    Private Sub HWXX1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting
        ' Colour follows the displayed row index, not the data, so after a new search the top row
        ' always gets the first colour.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        ' A click can land when there is no current row, such as on an empty grid.
        If Me.HWXX1DataGridView.CurrentRow Is Nothing Then
            Return
        End If
        ' Cells are read by position (0, 2, 3, 6), so moving grid columns changes which values
        ' fill these boxes; quantity and price stay for the user to type.
        Me.BMTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString
        Me.MCTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString
        Me.GuiGTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        Me.JLDWTextBox.Text = Me.HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString
    End Sub

End Class
