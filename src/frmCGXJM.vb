''' <summary>
''' Edits the inquiry focused in frmCGXJ's list. Load copies that list item's columns into the
''' fields and loads its line items. The form refills the line items each time it is activated, so
''' changes made in frmXJGLDDM show on return. Prices are saved through frmCGXJA.SavePrices.
''' Command1 writes the header back with ModifyCGXJ and closes, and closing makes frmCGXJ search
''' again.
''' </summary>
Public Class frmCGXJM
    ''' <summary>
    ''' The record key sent to ModifyCGXJ: the focused list item's Name without its first character.
    ''' </summary>
    Private sID As String

    Private Sub frmCGXJM_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmCGXJ.CGXJSerach()
    End Sub

    '数据取自 frmCGXJ 中选中的询价单（列：0编号 1询价时间 2截止时间 3供应商 4部门 5经办人 6状态 7审核人 8关联申请单 9备注）
    Private Sub frmCGXJM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim it As ListViewItem = frmCGXJ.lstCGXJ.FocusedItem
        sID = Mid(it.Name, 2)
        GYSShow()
        BMShow()
        EmShow()
        Text3.Text = it.Text
        DateTimePicker1.Value = it.SubItems(1).Text
        DateTimePicker2.Value = it.SubItems(2).Text
        Combo2.Text = it.SubItems(3).Text
        ComboBox1.Text = it.SubItems(4).Text
        Combo3.Text = it.SubItems(5).Text
        Text1.Text = it.SubItems(8).Text
        Text2.Text = it.SubItems(9).Text
        ' A status of 审核 or 已定, ignoring surrounding spaces, disables saving and the line-item
        ' toolbar, so the inquiry can only be viewed.
        If Trim(it.SubItems(6).Text) = "审核" Or Trim(it.SubItems(6).Text) = "已定" Then
            Command1.Enabled = False
            ToolStrip2.Enabled = False
        End If
        NRShow()
    End Sub

    Sub NRShow()
        Me.CGXJNRTableAdapter.FillBy(Me.DrabeDexDataSet3.CGXJNR, Text3.Text)
        CGXJNRTableAdapter.Connection.Close()
    End Sub
    Sub GYSShow()
        Combo2.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim m As GYS
        For Each m In dbCall.ShowGYS
            Combo2.Items.Add(m.MC)
        Next
    End Sub
    ''' <summary>
    ''' In this form ComboBox1 is the department box, unlike frmCGXJA, where it holds the request
    ''' number.
    ''' </summary>
    Sub BMShow()
        ComboBox1.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim m As BM
        For Each m In dbCall.ShowBM
            ComboBox1.Items.Add(m.MC)
        Next
    End Sub
    Sub EmShow()
        Combo3.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim m As Employee
        For Each m In dbCall.ShowEmployee
            Combo3.Items.Add(m.EmployeeName)
        Next
    End Sub

    Private Sub frmCGXJM_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs whenever the form regains focus, so line items added or changed in another form
        ' appear on return.
        NRShow()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        If Combo2.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Information, "提示")
            Combo2.Focus()
            Exit Sub
        End If
        frmXJGLDDM.Show()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        frmCGXJA.SavePrices(CGXJNRDataGridView)
        NRShow()
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        If CGXJNRDataGridView.CurrentRow Is Nothing Then
            MsgBox("没有选择删除内容或内容为空", MsgBoxStyle.Information, "提示")
            Exit Sub
        End If
        ' DefaultButton2 makes No the default answer.
        If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示") = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            dbCall.DeleteCGXJNR(CGXJNRDataGridView.CurrentRow.Cells(0).Value.ToString)
            NRShow()
        End If
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        ' Unlike adding, saving here does not require any line items.
        If Combo2.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Information, "提示")
            Combo2.Focus()
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Information, "提示")
            ComboBox1.Focus()
            Exit Sub
        End If
        If Combo3.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Information, "提示")
            Combo3.Focus()
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        ' The reviewer, column 7, is read again from the parent's focused item and passed back
        ' unchanged. Text1 carries column 8, the linked request.
        dbCall.ModifyCGXJ(sID, Text3.Text, DateTimePicker1.Value, ComboBox1.Text, Text1.Text, DateTimePicker2.Value, Combo2.Text, Combo3.Text, frmCGXJ.lstCGXJ.FocusedItem.SubItems(7).Text, Text2.Text)
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Me.Close()
    End Sub

    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub
End Class
