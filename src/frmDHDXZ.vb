''' <summary>
''' Shows 到货单 header rows (DHD) and their item lines (DHDNR) from DrabeDexDataSet3, and copies
''' selected data into the frmRKD 入库单 form. Loading fills four tables, closing each adapter's
''' connection right after its fill. Editing BHTextBox refilters the item lines to that number.
''' Button4 copies the header fields to frmRKD, and the 确认入库 menu item inserts the current item line
''' as an RKDNR row under frmRKD's number, then refreshes frmRKD's grid.
''' </summary>
Public Class frmDHDXZ
    Private Sub DHDBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the focused control's pending edit, EndEdit pushes it into the DHD row,
        ' and UpdateAll then writes every changed table in the data set.
        Me.Validate()
        Me.DHDBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet3)

    End Sub

    Private Sub frmDHDXZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RKDNRTableAdapter.Fill(Me.DrabeDexDataSet3.RKDNR)
        Me.RKDNRTableAdapter.Connection.Close()
        Me.DQKCTableAdapter.Fill(Me.DrabeDexDataSet3.DQKC)
        Me.DQKCTableAdapter.Connection.Close()
        Me.DHDTableAdapter.FillBySH(Me.DrabeDexDataSet3.DHD)
        Me.DHDTableAdapter.Connection.Close()
        ' The item lines are filtered by whatever BHTextBox holds at this point, so an empty box
        ' gives lines matching an empty number.
        Me.DHDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.DHDNR, BHTextBox.Text)
        Me.DHDNRTableAdapter.Connection.Close()
    End Sub

    Private Sub 确认入库ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 确认入库ToolStripMenuItem.Click
        ' With no rows CurrentRow would be Nothing, so the reads below need this guard.
        If DHDNRDataGridView.RowCount = 0 Then
            Dim str As String
            str = "内容为空！选择无法进行。"
            MsgBox(str, MsgBoxStyle.Exclamation, "提示 ")
        Else

            frmRKD.DHDTextBox.Text = BHTextBox.Text '入库单中到货单编号等于到货单中标号
            Dim RKDBH = frmRKD.BHTextBox.Text '入库单的编号

            Dim BM As String
            ' Columns are read by position 2 to 8, so reordering or inserting grid columns
            ' silently shifts which value lands in each variable.
            BM = DHDNRDataGridView.CurrentRow.Cells(2).Value.ToString
            Dim MC As String
            MC = DHDNRDataGridView.CurrentRow.Cells(3).Value.ToString
            Dim SL As Single
            ' The cell text is converted to Single implicitly using the current culture, e.g.
            ' "3.5" gives 3.5. An empty or non-numeric cell throws here, outside the Try below.
            SL = DHDNRDataGridView.CurrentRow.Cells(4).Value.ToString
            Dim Price As Single
            Price = DHDNRDataGridView.CurrentRow.Cells(5).Value.ToString
            Dim Guig As String
            Guig = DHDNRDataGridView.CurrentRow.Cells(6).Value.ToString
            Dim JLDW As String
            JLDW = DHDNRDataGridView.CurrentRow.Cells(7).Value.ToString
            Dim Descri As String
            Descri = DHDNRDataGridView.CurrentRow.Cells(8).Value.ToString
            '日期
            Dim DaetOn As Date
            DaetOn = frmRKD.DateOnDateTimePicker.Value.ToString
            Dim CK As String
            CK = frmRKD.CKComboBox.Text

            Dim JE As Single
            JE = SL * Price '金额==数量*单价

            Try
                ' The new RKDNR row is keyed by frmRKD's BH number, and refilling frmRKD's RKDNR
                ' table with that same number makes the added line show up there.
                RKDNRTableAdapter.InsertQuery(RKDBH, BM, MC, SL, Price, Guig, JLDW, Descri)
                MsgBox("该物品已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
                ''显示入库单内容
                frmRKD.RKDNRTableAdapter.FillBy(frmRKD.DrabeDexDataSet3.RKDNR, frmRKD.BHTextBox.Text)
                frmRKD.RKDNRTableAdapter.Connection.Close()
            Catch ex As DBConcurrencyException
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示 ")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示 ")
            End Try
        End If

    End Sub

    Private Sub DHDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DHDNRDataGridView.CellContentClick

    End Sub

    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DHDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.DHDNR, BHTextBox.Text)
        Me.DHDNRTableAdapter.Connection.Close()
    End Sub

    Private Sub DHDNRDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DHDNRDataGridView.CellFormatting
        ' Row 0 and other even rows get AntiqueWhite, and odd rows such as row 1 get PowderBlue.
        ' This runs for each cell every time it is formatted.
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DHDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DHDDataGridView.CellContentClick

    End Sub

    Private Sub DHDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DHDDataGridView.CellFormatting
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' An empty number means no 到货单 is selected, so nothing is copied.
        If BHTextBox.Text = "" Then
            Dim str As String
            str = "内容为空！选择无法进行。"
            MsgBox(str, MsgBoxStyle.Exclamation, "提示 ")
        Else
            ' The values are set through the Text of frmRKD's combo boxes, so they need not match
            ' an item in each list.
            frmRKD.GYSComboBox.Text = GYSTextBox.Text ''供应商
            frmRKD.LXComboBox.Text = CGLXTextBox.Text ''采购类型
            frmRKD.CKComboBox.Text = CKTextBox.Text ''仓库
            frmRKD.JBRComboBox.Text = JBRTextBox.Text ''经办人
            frmRKD.BMComboBox.Text = BMTextBox.Text ''部门
            frmRKD.DescriTextBox.Text = DescriTextBox.Text ''备注
            frmRKD.DHDTextBox.Text = BHTextBox.Text
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This is the handler actually bound to TextChanged. The copy above has the same body but no
    ''' Handles clause.
    ''' </summary>
    Private Sub BHTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        Me.DHDNRTableAdapter.FillByBH(Me.DrabeDexDataSet3.DHDNR, BHTextBox.Text)
        Me.DHDNRTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Does the same as Button3.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
End Class
