''' <summary>
''' Lets the user pick a goods record from the HWXX1 grid and add it, with a quantity and price, as
''' a detail row of the receipt open in frmRKD. Clicking a grid row copies its code, name, spec and
''' unit into the text boxes. Button1 validates the input, inserts the row keyed by frmRKD's
''' BHTextBox number, refreshes frmRKD's RKDNR table for that number and closes this form. It
''' therefore relies on the frmRKD default instance already holding the receipt number. The toolbar
''' search reloads the grid through one of several Fill queries, chosen by the combo box text.
''' </summary>
Public Class frmRKDNRA

    ''' <summary>
    ''' The goods list is loaded when the form opens so the grid has rows to pick from, and the
    ''' adapter's connection is closed right after the fill.
    ''' </summary>
    Private Sub frmRKDNRA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '这些表是根据用户在“数据源配置向导”中设置的连接所填充的。

        '您可以根据需要自由移动或删除它。
        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
        Me.HWXX1TableAdapter.Connection.Close()

    End Sub


    ''' <summary>
    ''' The checks run in order: code, name, quantity empty, quantity numeric, price empty, price
    ''' numeric. The first failure shows a message and returns before any insert. Only the quantity
    ''' and price boxes get focus back.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '验证表单
        If BMTextBox.Text = "" Then
            Dim reply As String
            reply = "物品编码不能为空！"
            MsgBox(reply, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MCTextBox.Text = "" Then
            Dim reply As String
            reply = "物品名称不能为空！"
            MsgBox(reply, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If SLTextBox.Text = "" Then
            Dim reply As String
            reply = "数量不能为空"
            MsgBox(reply, MsgBoxStyle.Exclamation, "提示 ")
            SLTextBox.Focus()
            Exit Sub
        End If
        ' Checking IsNumeric first means text such as "abc" is rejected with a message and never
        ' reaches the CDec conversion in the insert.
        If Not IsNumeric(SLTextBox.Text) Then
            Dim reply As String
            reply = "类型错误"
            MsgBox(reply, MsgBoxStyle.Exclamation, "提示 ")
            SLTextBox.Focus()
            Exit Sub
        End If
        If PriceTextBox.Text = "" Then
            Dim reply As String
            reply = "金额不能为空"
            MsgBox(reply, MsgBoxStyle.Exclamation, "提示 ")
            PriceTextBox.Focus()
            Exit Sub
        End If
        If Not IsNumeric(PriceTextBox.Text) Then
            Dim reply As String
            reply = "类型错误"
            MsgBox(reply, MsgBoxStyle.Exclamation, "提示 ")
            PriceTextBox.Focus()
            Exit Sub
        End If

        Debug.Print(frmRKD.BHTextBox.Text)
        '新添记录
        Try
            ' The receipt number comes from frmRKD, which links this row to that receipt. Spec,
            ' unit and description are passed even when empty. FillByBH then reloads only that
            ' receipt's details, so frmRKD shows the new row.
            RKDNRTableAdapter.InsertQuery(frmRKD.BHTextBox.Text, BMTextBox.Text, MCTextBox.Text, CDec(SLTextBox.Text), CDec(PriceTextBox.Text), GuiGTextBox.Text, JLDWTextBox.Text, DescriTextBox.Text)
            '填充数据表
            frmRKD.RKDNRTableAdapter.FillByBH(frmRKD.DrabeDexDataSet3.RKDNR, frmRKD.BHTextBox.Text)
            frmRKD.RKDNRTableAdapter.Connection.Close()

        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try

        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Me.Close()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click

        Me.Close()


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' This runs once per cell, so every cell in a row gets the same color. Rows 0, 2, 4… are
    ''' AntiqueWhite and rows 1, 3, 5… are PowderBlue.
    ''' </summary>
    Private Sub HWXX1DataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting
        '重定义单元格背景色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' The guard skips clicks on an empty grid. Values are read by fixed column position (0, 2, 3,
    ''' 6), so reordering the grid's columns changes which fields fill which boxes. Quantity and
    ''' price are left as the user typed them.
    ''' </summary>
    Private Sub HWXX1DataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        If HWXX1DataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If

        BMTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString
        MCTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString
        GuiGTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        JLDWTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString
    End Sub

    ''' <summary>
    ''' The combo text picks the query. "显示全部" reloads every record, while the other choices run
    ''' only when the search box is non-empty. Text that matches no choice leaves the grid
    ''' unchanged.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        '动态查询实现==============================================================
        If ToolStripComboBox1.Text = "显示全部" Then

            HWXX1TableAdapter.Fill(DrabeDexDataSet2.HWXX1)
            HWXX1TableAdapter.Connection.Close()
        End If
        '---------------------------------------------------------------------
        If ToolStripComboBox1.Text = "物品类型" Then
            If ToolStripTextBox1.Text <> "" Then
                HWXX1TableAdapter.FillByLX(DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                HWXX1TableAdapter.Connection.Close()
            End If

        End If
        '---------------------------------------------------------------------
        If ToolStripComboBox1.Text = "物品名称" Then
            If ToolStripTextBox1.Text <> "" Then
                HWXX1TableAdapter.FillByMC(DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                HWXX1TableAdapter.Connection.Close()
            End If

        End If
        '------------------------------------------------------------------------
        If ToolStripComboBox1.Text = "品牌" Then
            If ToolStripTextBox1.Text <> "" Then
                HWXX1TableAdapter.FillByPP(DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                HWXX1TableAdapter.Connection.Close()
            End If

        End If
        '------------------------------------------------------------------------
        If ToolStripComboBox1.Text = "计量单位" Then
            If ToolStripTextBox1.Text <> "" Then
                HWXX1TableAdapter.FillByJLDW(DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                HWXX1TableAdapter.Connection.Close()
            End If

        End If


    End Sub

End Class
