''' <summary>
''' Lets the user pick a GYS value, shows the matching GYSXZ rows in a grid, and copies those rows
''' into CGDDNR under the order number held on frmCGDD. Button4 inserts one CGDDNR record per grid
''' row, calls XD with each row's cell 6, and sums the line totals. It then writes the GYS text, the
''' XJDBH number and the total back onto frmCGDD. Button3 reloads CGDDNR for that order number and
''' closes the form. Every fill closes its adapter's connection straight afterwards.
''' </summary>
Public Class frmGYSXD
    Private Sub frmGYSXD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.GYSXZ1TableAdapter.FillDis(Me.DrabeDexDataSet3.GYSXZ1)
        Me.GYSXZ1TableAdapter.Connection.Close()
        Call GYS()
        ' Reads frmCGDD's default instance, so the grid opens filtered by whatever GYS is already
        ' chosen there, or unfiltered through FillByXZ when that box is empty.
        If frmCGDD.GYSComboBox.Text = "" Then
            Me.GYSXZTableAdapter.FillByXZ(Me.DrabeDexDataSet3.GYSXZ)
            Me.GYSXZTableAdapter.Connection.Close()
        Else
            Me.GYSXZTableAdapter.FillByGYSXZ(Me.DrabeDexDataSet3.GYSXZ, frmCGDD.GYSComboBox.Text)
            Me.GYSXZTableAdapter.Connection.Close()
        End If
    End Sub
    ''' <summary>
    ''' Items are cleared first so repeated calls don't duplicate entries. Every element of the
    ''' collection returned by ShowGYSDis is cast to GYSXZ by the For Each, so any other type
    ''' throws.
    ''' </summary>
    Public Sub GYS()
        GYSComboBox.Items.Clear()
        Dim i As New eCommDBCall
        Dim records As Collection
        records = i.ShowGYSDis
        For Each data As GYSXZ In records
            GYSComboBox.Items.Add(data.GYS)
        Next
    End Sub

    Private Sub XJDBHLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GYSXZDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GYSXZDataGridView.CellContentClick

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Refreshes the CGDDNR table for the current order number so the dataset holds the rows
        ' Button4 inserted.
        Me.CGDDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.CGDDNR, frmCGDD.BHTextBox.Text)
        Me.CGDDNRTableAdapter.Connection.Close()
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Only an empty box is rejected. Any typed text passes, even text that isn't in the list.
        If GYSComboBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation, "提示 ")
            GYSComboBox.Focus()
        Else
            Try
                Dim bh, sqdbh, xjdbh, price, shul As String
                Dim gys As String
                Dim bm As String
                Dim mc, guig, jldw As String
                ' Nothing makes the Decimal start at 0. Each Double product is added to it, so a
                ' price of "12.5" and a quantity of "4" add 50.
                Dim zje As Decimal = Nothing
                For i As Integer = 0 To Me.GYSXZDataGridView.RowCount - 1
                    '写入数据
                    bh = Me.GYSXZDataGridView.Rows(i).Cells(0).Value
                    sqdbh = Me.GYSXZDataGridView.Rows(i).Cells(1).Value
                    price = Me.GYSXZDataGridView.Rows(i).Cells(3).Value
                    shul = Me.GYSXZDataGridView.Rows(i).Cells(2).Value
                    mc = Convert.ToString(Me.GYSXZDataGridView.Rows(i).Cells(4).Value)
                    guig = Convert.ToString(Me.GYSXZDataGridView.Rows(i).Cells(5).Value)

                    ' An empty or non-numeric price or quantity makes CDbl throw. The general
                    ' Catch then reports it, and rows inserted in earlier passes stay in the
                    ' database.
                    zje += CDbl(price) * CDbl(shul)
                    Me.CGDDNRTableAdapter.InsertQuery(frmCGDD.BHTextBox.Text, bh, sqdbh, price, shul, mc, guig, Me.GYSXZDataGridView.Rows(i).Cells(6).Value)
                    Me.GYSXZTableAdapter.XD(Me.GYSXZDataGridView.Rows(i).Cells(6).Value)
                Next
                ' Runs only if every row was inserted. PriceTextBox receives the Decimal total as
                ' text.
                frmCGDD.GYSComboBox.Text = Trim(GYSTextBox.Text)
                frmCGDD.DYSQDBHTextBox.Text = XJDBHTextBox.Text
                frmCGDD.PriceTextBox.Text = zje
                MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
            Catch eDB As Data.DBConcurrencyException

                ' Only the message is shown. Records already written by this loop are not undone.
                MsgBox(eDB.Message, MsgBoxStyle.Exclamation, "提示")
            Catch eAll As Exception

                MsgBox(eAll.Message, MsgBoxStyle.Exclamation, "提示")
            End Try
        End If
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

    End Sub

    Private Sub GYSXZDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles GYSXZDataGridView.CellFormatting
        '修改DataGridView背景颜色
        If e.RowIndex Mod 2 = 0 Then
            ' The format event fires for each cell as it paints, so rows 0, 2, 4… are AntiqueWhite
            ' and rows 1, 3, 5… are PowderBlue.
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If

    End Sub

    Private Sub ComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Like the GotFocus, LostFocus and TextChanged handlers below it, this has no Handles clause
    ''' and only runs if attached with AddHandler.
    ''' </summary>
    Private Sub GYSComboBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.GYSXZTableAdapter.FillByGYSXZ(Me.DrabeDexDataSet3.GYSXZ, GYSComboBox.Text)
        Me.GYSXZTableAdapter.Connection.Close()
    End Sub

    Private Sub GYSComboBox_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.GYSXZ1TableAdapter.FillDis(Me.DrabeDexDataSet3.GYSXZ1)
        Me.GYSXZ1TableAdapter.Connection.Close()
    End Sub

    Private Sub GYSComboBox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.GYSXZTableAdapter.FillByGYSXZ(Me.DrabeDexDataSet3.GYSXZ, GYSComboBox.Text)
        Me.GYSXZTableAdapter.Connection.Close()
    End Sub

    Private Sub GYSComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GYSComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.GYSXZTableAdapter.FillByGYSXZ(Me.DrabeDexDataSet3.GYSXZ, GYSComboBox.Text)
        Me.GYSXZTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Click, LostFocus and TextChanged each requery the grid with the current text, so typing
    ''' queries once per keystroke.
    ''' </summary>
    Private Sub GYSComboBox_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GYSComboBox.Click
        Me.GYSXZTableAdapter.FillByGYSXZ(Me.DrabeDexDataSet3.GYSXZ, GYSComboBox.Text)
        Me.GYSXZTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Reloads GYSXZ1 on each focus so that table is current whenever the box is entered.
    ''' </summary>
    Private Sub GYSComboBox_GotFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GYSComboBox.GotFocus
        Me.GYSXZ1TableAdapter.FillDis(Me.DrabeDexDataSet3.GYSXZ1)
        Me.GYSXZ1TableAdapter.Connection.Close()
    End Sub

    Private Sub GYSComboBox_LostFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GYSComboBox.LostFocus
        Me.GYSXZTableAdapter.FillByGYSXZ(Me.DrabeDexDataSet3.GYSXZ, GYSComboBox.Text)
        Me.GYSXZTableAdapter.Connection.Close()
    End Sub

    Private Sub GYSComboBox_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GYSComboBox.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Also fires when a list item is picked, since that changes the text.
    ''' </summary>
    Private Sub GYSComboBox_TextChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GYSComboBox.TextChanged
        Me.GYSXZTableAdapter.FillByGYSXZ(Me.DrabeDexDataSet3.GYSXZ, GYSComboBox.Text)
        Me.GYSXZTableAdapter.Connection.Close()
    End Sub
End Class
