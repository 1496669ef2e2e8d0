''' <summary>
''' Shows the current-stock table in DataGridView1 by filling DrabeDexDataSet121.DQKC through
''' DQKCTableAdapter, once when the form loads and again each time the filter button is clicked.
''' Every fill is followed at once by closing the adapter's connection. On load the form first calls
''' GetPo with the main form's ToolStripStatusLabel5 text, then checks TestPower for codes 67 to 72
''' and passes each failing code to DisableMenu. Rows are shaded in alternating colours, and the
''' grid can be printed through DgVprint1.
''' </summary>
Public Class frmDQKC
    ''' <summary>
    ''' 禁用子窗体没有相应权限的菜单i按钮
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        ' Only codes 69 and 71 change anything: 69 disables the filter button ToolStripButton5 and
        ' 71 disables the print button ToolStripButton3. Codes 67, 68, 70 and 72, and any other
        ' value, leave the toolbar unchanged.
        Select Case i
            Case 67

            Case 68

            Case 69
                ToolStripButton5.Enabled = False
            Case 70

            Case 71
                ToolStripButton3.Enabled = False
            Case 72

        End Select
    End Sub
    ''' <summary>
    ''' 窗体加载时，读取数据库
    ''' </summary>
    Private Sub frmDQKC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DQKCTableAdapter.Fill(Me.DrabeDexDataSet121.DQKC)
        Me.DQKCTableAdapter.Connection.Close()
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        ' Only codes in this range are checked, so a case added to DisableMenu outside 67 to 72
        ' would never be reached from here.
        For i As Integer = 67 To 72
            If TestPower(i) = False Then
                DisableMenu(i)
            End If
        Next
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Title, alignment and print type are set again before each Print call, and the rows
        ' printed are whatever DataGridView1 holds at that moment, including after a filter.
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "当前库存明细表"
        DgVprint1.PrintType = 1
        Me.DgVprint1.Print(DataGridView1, False)
    End Sub
    ''' <summary>
    ''' 按用户选择的条件显示相关数据
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Each branch compares the combo text with one fixed label. "显示全部" reloads every row and
        ' ignores the text box, while the other five labels run a narrower FillBy query using the
        ' text box value. Combo text that matches no label does nothing.
        If ToolStripComboBox1.Text = "显示全部" Then
            DQKCTableAdapter.Fill(DrabeDexDataSet121.DQKC)
            DQKCTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "物品编码" Then
            ' An empty text box skips the query, so the grid keeps the rows it already showed.
            If ToolStripTextBox1.Text <> "" Then
                DQKCTableAdapter.FillByBM(DrabeDexDataSet121.DQKC, ToolStripTextBox1.Text)
                DQKCTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "物品名称" Then
            If ToolStripTextBox1.Text <> "" Then

                DQKCTableAdapter.FillByMC(DrabeDexDataSet121.DQKC, ToolStripTextBox1.Text)
                DQKCTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "物品类型" Then
            If ToolStripTextBox1.Text <> "" Then
                DQKCTableAdapter.FillByLX(DrabeDexDataSet121.DQKC, ToolStripTextBox1.Text)
                DQKCTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "仓库" Then
            If ToolStripTextBox1.Text <> "" Then
                DQKCTableAdapter.FillByCK(DrabeDexDataSet121.DQKC, ToolStripTextBox1.Text)
                DQKCTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "品牌" Then
            If ToolStripTextBox1.Text <> "" Then
                DQKCTableAdapter.FillByPP(DrabeDexDataSet121.DQKC, ToolStripTextBox1.Text)
                DQKCTableAdapter.Connection.Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' 关闭窗体
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
    Private Sub DataTable4DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataTable4DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue    '还可以自己改颜色
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Rows with index 0, 2, 4 get AntiqueWhite and rows 1, 3, 5 get PowderBlue. The colour
        ' follows the row's position in the grid, so the banding stays correct after a refill.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue    '还可以自己改颜色
        End If
    End Sub
End Class
