' Lets the user browse CGDD records in a grid, filter them from the toolbar, and copy the current
' record's detail values into frmYFD. On load and after each search, one of the CGDDTableAdapter
' fill queries reloads DrabeDexDataSet3.CGDD, and the adapter's connection is closed straight
' afterwards. Whatever values the detail controls show when Button1 is clicked are what frmYFD
' receives. ToolStripButton9 and Button2 both close this form without touching frmYFD.
Option Explicit On
Public Class frmCGDDXZ1

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click

        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        frmYFD.CGDHTextBox.Text = BHTextBox.Text
        frmYFD.GYSComboBox.Text = GYSComboBox.Text
        frmYFD.PhoneTextBox.Text = PhoneTextBox.Text
        frmYFD.SFKPComboBox.Text = SFKPComboBox.Text
        frmYFD.FPLXComboBox.Text = FPLXComboBox.Text
        frmYFD.JKFSComboBox.Text = JSFSComboBox.Text
        frmYFD.FKFSComboBox.Text = JSFSComboBox.Text
        frmYFD.Price1TextBox.Text = PriceTextBox.Text

    End Sub

    ''' <summary>
    ''' Fills the table with the FillByCZ query when the form opens. This is the same query the
    ''' "显示全部" (show all) search option uses, so choosing that option restores the starting list.
    ''' </summary>
    Private Sub frmCGDDXZ1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '这行代码将数据加载到表“DrabeDexDataSet3.CGDD”中。您可以根据需要移动或删除它。
        Me.CGDDTableAdapter.FillByCZ(Me.DrabeDexDataSet3.CGDD)
        ' Closes the adapter's connection explicitly after the fill, so it is not left open
        ' between searches.
        Me.CGDDTableAdapter.Connection.Close()


    End Sub

    Private Sub CGDDDataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub CGDDDataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If (e.RowIndex Mod 2) = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If


    End Sub

    Private Sub CGDDDataGridView1_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGDDDataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Colours rows by index parity. For example, rows 0 and 2 get AntiqueWhite and row 1 gets
    ''' PowderBlue, which gives alternating bands.
    ''' </summary>
    Private Sub CGDDDataGridView1_CellFormatting1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGDDDataGridView1.CellFormatting
        If (e.RowIndex Mod 2) = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If

    End Sub

    ''' <summary>
    ''' The combo box text picks which fill query runs, and ToolStripTextBox1 supplies its single
    ''' parameter. For example, "供应商" with text "A1" calls FillByGYS with "A1". The five filtered
    ''' options do nothing when the text box is empty, so the grid keeps its previous rows. Any
    ''' combo text that matches no option also leaves the grid unchanged.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.CGDDTableAdapter.FillByCZ(DrabeDexDataSet3.CGDD)
            Me.CGDDTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "采购订单号" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CGDDTableAdapter.FillBy(DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text)
                Me.CGDDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "合同编号" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CGDDTableAdapter.FillByHTBH(DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text)
                Me.CGDDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "采购类型" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CGDDTableAdapter.FillByLX(DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text)
                Me.CGDDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "供应商" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CGDDTableAdapter.FillByGYS(DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text)
                Me.CGDDTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "仓库" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.CGDDTableAdapter.FillByCK(DrabeDexDataSet3.CGDD, ToolStripTextBox1.Text)
                Me.CGDDTableAdapter.Connection.Close()
            End If
        End If
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Writes into the default instance of frmYFD and leaves this form open. JSFSComboBox feeds
    ''' both JKFSComboBox and FKFSComboBox, and PriceTextBox goes to Price1TextBox.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        frmYFD.CGDHTextBox.Text = BHTextBox.Text
        frmYFD.GYSComboBox.Text = GYSComboBox.Text
        frmYFD.PhoneTextBox.Text = PhoneTextBox.Text
        frmYFD.SFKPComboBox.Text = SFKPComboBox.Text
        frmYFD.FPLXComboBox.Text = FPLXComboBox.Text
        frmYFD.JKFSComboBox.Text = JSFSComboBox.Text
        frmYFD.FKFSComboBox.Text = JSFSComboBox.Text
        frmYFD.Price1TextBox.Text = PriceTextBox.Text

    End Sub
End Class
