''' <summary>
''' Maintains purchase-return notes. The CGTH table fills the note grid, and the first tab edits one
''' note, whose number also drives the line-item grid through BHTextBox's change handler. Load fills
''' the seven lookup drop-downs from eCommDBCall before filling the grid. Visible buttons tell the
''' modes apart: Button1/Button2 for a new note, Button3/Button4 for an edit, and Button5 in both.
''' Both saves validate through Check, write through the table adapter and then refill the whole
''' table.
''' </summary>
Public Class frmCGTH

    Private Sub frmCGTH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CK()
        GYS()
        CGLX()
        Em()
        BM()
        THFS()
        THYY()
        ' Fill replaces the grid's rows with every stored note. The connection is closed straight
        ' after, as after every adapter call in this form.
        Me.CGTHTableAdapter.Fill(Me.DrabeDexDataSet3.CGTH)
        Me.CGTHTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Blanks every entry field except the date picker. Clearing BHTextBox fires its change
    ''' handler, so the line-item grid is refilled for an empty number.
    ''' </summary>
    Private Sub QK()
        BHTextBox.Text = ""
        DYDDTextBox.Text = ""
        HTBHTextBox.Text = ""
        GYSComboBox.Text = ""
        LXComboBox.Text = ""
        PhoneTextBox.Text = ""
        JBRComboBox.Text = ""
        PriceTextBox.Text = ""
        BMComboBox.Text = ""
        CKComboBox.Text = ""
        AddressTextBox.Text = ""
        THFSComboBox.Text = ""
        THYYComboBox.Text = ""
        DescriTextBox.Text = ""
    End Sub

    '创建仓库下拉列表
    Public Sub CK()
        CKComboBox.Items.Clear()
        Dim bCk As New eCommDBCall
        Dim oCK As CK
        For Each oCK In bCk.ShowCK
            CKComboBox.Items.Add(oCK.MC)
        Next
    End Sub

    '创建采购类型下拉列表
    Public Sub CGLX()
        LXComboBox.Items.Clear()
        Dim bCGLX As New eCommDBCall
        Dim oCGLX As CGLX
        For Each oCGLX In bCGLX.ShowCGLX
            LXComboBox.Items.Add(oCGLX.MC)
        Next
    End Sub

    '创建员工下拉列表
    Public Sub Em()
        JBRComboBox.Items.Clear()
        Dim bEm As New eCommDBCall
        Dim user As Employee
        For Each user In bEm.ShowEmployee
            JBRComboBox.Items.Add(user.EmployeeName)
        Next
    End Sub

    '创建供应商下拉列表
    Public Sub GYS()
        GYSComboBox.Items.Clear()
        Dim GYSs As New eCommDBCall
        Dim oGYS As GYS
        For Each oGYS In GYSs.ShowGYS
            GYSComboBox.Items.Add(oGYS.MC)
        Next
    End Sub

    Public Sub BM()
        BMComboBox.Items.Clear()
        Dim BMs As New eCommDBCall
        Dim oBM As BM
        For Each oBM In BMs.ShowBM
            BMComboBox.Items.Add(oBM.MC)
        Next
    End Sub

    '创建退货方式下拉列表
    Public Sub THFS()
        THFSComboBox.Items.Clear()
        Dim db As New eCommDBCall
        Dim o As THFS
        For Each o In db.ShowTHFS
            THFSComboBox.Items.Add(o.MC)
        Next
    End Sub

    '创建退货原因下拉列表
    Public Sub THYY()
        THYYComboBox.Items.Clear()
        Dim db As New eCommDBCall
        Dim o As THYY
        For Each o In db.ShowTHYY
            THYYComboBox.Items.Add(o.MC)
        Next
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Call QK()
        TabControl1.SelectedTab = TabPage1
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = True
        ' The number is CGTH plus a 14-digit timestamp, 18 characters in all, so two clicks within
        ' the same second give the same number. Setting it refills the line-item grid for that
        ' number, normally with no rows.
        BHTextBox.Text = "CGTH" & Date.Now.ToString("yyyyMMddHHmmss")
    End Sub

    ''' <summary>
    ''' Edit mode needs a current note. It loads that note into the fields and shows the edit pair
    ''' instead of the new pair.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If CGTHBindingSource.Current Is Nothing Then
            MsgBox("请选择需要修改的内容", MsgBoxStyle.Information, "提示")
            Exit Sub
        End If
        ShowCurrent()
        TabControl1.SelectedTab = TabPage1
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = True
        Button4.Visible = True
        Button5.Visible = True
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    '退货单列表中选中的单据显示在退货单页
    Private Sub ShowCurrent()
        ' Current is the DataRowView under the note grid's selection, and every caller checks that
        ' it is not Nothing first.
        Dim r As DataRowView = CGTHBindingSource.Current
        ' QK runs before the fields are set, so the type, phone, amount, department, address,
        ' return mode and reason boxes stay empty for an existing note.
        QK()
        BHTextBox.Text = r("BH").ToString
        GYSComboBox.Text = r("MC").ToString
        CKComboBox.Text = r("CK").ToString
        JBRComboBox.Text = r("Employee").ToString
        DescriTextBox.Text = r("Descri").ToString
        ' A null date leaves the picker at whatever value it already held.
        If Not IsDBNull(r("DateOn")) Then DateOnDateTimePicker.Value = r("DateOn")
    End Sub

    Private Sub CGTHDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CGTHDataGridView.DoubleClick
        If CGTHBindingSource.Current Is Nothing Then Exit Sub
        ShowCurrent()
        TabControl1.SelectedTab = TabPage1
    End Sub

    ''' <summary>
    ''' Checks number, supplier and handler in that order. The first empty one shows its message and
    ''' returns False, so one message appears per attempt.
    ''' </summary>
    Private Function Check() As Boolean
        If BHTextBox.Text = "" Then
            MsgBox("退货单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Return False
        End If
        If GYSComboBox.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Return False
        End If
        If JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Return False
        End If
        Return True
    End Function

    '保存新退货单
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not Check() Then Exit Sub
        Try
            ' Only number, warehouse, supplier, date, handler and note text are stored, and the
            ' other entry fields are not written. Status always starts as 未审核.
            Dim r As DataRow = DrabeDexDataSet3.CGTH.NewRow()
            r("BH") = BHTextBox.Text
            r("CK") = CKComboBox.Text
            r("MC") = GYSComboBox.Text
            r("DateOn") = DateOnDateTimePicker.Value
            r("Employee") = JBRComboBox.Text
            r("Descri") = DescriTextBox.Text
            r("Status") = "未审核"
            DrabeDexDataSet3.CGTH.Rows.Add(r)
            ' Update inserts the added row, then Fill reloads every note. If Update throws, the
            ' row already added to the local table stays there and the new-mode buttons stay
            ' visible.
            CGTHTableAdapter.Update(DrabeDexDataSet3.CGTH)
            CGTHTableAdapter.Fill(DrabeDexDataSet3.CGTH)
            CGTHTableAdapter.Connection.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        QK()
        Button1.Visible = False
        Button2.Visible = False
        Button5.Visible = False
    End Sub

    '保存修改
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Not Check() Then Exit Sub
        Try
            ' The edit writes into the current row view. BH is not written, so a note's number
            ' cannot change through an edit.
            Dim r As DataRowView = CGTHBindingSource.Current
            r("CK") = CKComboBox.Text
            r("MC") = GYSComboBox.Text
            r("DateOn") = DateOnDateTimePicker.Value
            r("Employee") = JBRComboBox.Text
            r("Descri") = DescriTextBox.Text
            ' EndEdit commits the pending row-view edit so that Update sees the changed values.
            CGTHBindingSource.EndEdit()
            CGTHTableAdapter.Update(DrabeDexDataSet3.CGTH)
            CGTHTableAdapter.Fill(DrabeDexDataSet3.CGTH)
            CGTHTableAdapter.Connection.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Button3.Visible = False
        Button4.Visible = False
        Button5.Visible = False
        ' Cancel reloads the fields from the current row. Nothing reaches the row before Button4,
        ' so there is nothing to undo there.
        ShowCurrent()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        frmCGTHCZ.Show()
    End Sub

    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        ' Runs on every change to the number, including each keystroke and each set from code, so
        ' the line items always follow BHTextBox.
        THNRTableAdapter.FillByBH(DrabeDexDataSet4.THNR, BHTextBox.Text)
        THNRTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Line items can be added only once the note is saved, with the new-mode save button
        ' hidden, and a number is present.
        If Button1.Visible = True Or BHTextBox.Text = "" Then
            MsgBox("请先确定退货单", MsgBoxStyle.Information, "提示")
            Exit Sub
        End If
        frmTHNRA.Show()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        ' Editing a line item needs a current row in the line-item grid.
        If THNRDataGridView.CurrentRow Is Nothing Then
            MsgBox("没有选择修改内容或内容为空", MsgBoxStyle.Information, "提示")
            Exit Sub
        End If
        frmTHNRM.Show()
    End Sub

    ''' <summary>
    ''' One handler colours both grids: even row indexes AntiqueWhite, odd ones PowderBlue.
    ''' </summary>
    Private Sub THNRDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles THNRDataGridView.CellFormatting, CGTHDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
End Class
