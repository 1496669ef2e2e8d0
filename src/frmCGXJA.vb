''' <summary>
''' Creates a purchase inquiry. Load assigns a new CGXJD number and loads the line items stored
''' under it, which the helper forms add to. Prices typed in the grid are saved per row by
''' SavePrices, which frmCGXJM also calls. Command1 validates the header, writes it with AddCGXJ and
''' closes. Every close, saved or not, makes frmCGXJ search again.
''' </summary>
Public Class frmCGXJA
    Private Sub frmCGXJA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmCGXJ.CGXJSerach()
    End Sub

    Private Sub frmCGXJA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = Today()
        DateTimePicker2.Value = Today()
        Text3.Text = "CGXJD" & DateTime.Now.ToString("yyyyMMddHHmmss")
        GYSShow()
        BMShow()
        EmShow()
        SQShow()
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
    Sub BMShow()
        ComboBox2.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim m As BM
        For Each m In dbCall.ShowBM
            ComboBox2.Items.Add(m.MC)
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
    '已审核的采购申请单
    Sub SQShow()
        ComboBox1.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim m As CGSQ
        For Each m In dbCall.ShowCGSQSH
            ComboBox1.Items.Add(m.BH)
        Next
    End Sub

    ''' <summary>
    ''' Picking line items requires a supplier first.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        If Combo2.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Information, "提示")
            Combo2.Focus()
            Exit Sub
        End If
        frmXJGLDDA.Show()
    End Sub

    '保存各行的报价（单价），总额 = 单价 × 数量
    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        SavePrices(CGXJNRDataGridView)
        Me.CGXJNRTableAdapter.FillBy(Me.DrabeDexDataSet3.CGXJNR, Text3.Text)
        CGXJNRTableAdapter.Connection.Close()
    End Sub

    Friend Shared Function SavePrices(ByVal grid As DataGridView) As Boolean
        ' EndEdit commits a cell still being typed in, so its value is checked and saved.
        grid.EndEdit()
        Dim dbCall As New eCommDBCall
        ' Every row's column 6 is checked before any write, so one non-numeric or empty price
        ' stops the whole save with nothing changed.
        For Each r As DataGridViewRow In grid.Rows
            If Not IsNumeric(r.Cells(6).Value) Then
                MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                Return False
            End If
        Next
        For Each r As DataGridViewRow In grid.Rows
            Dim sID As String = r.Cells(0).Value.ToString
            Dim m As CGXJNR
            ' Column 0 is the line item's ID. Each record returned for it is rewritten with its
            ' stored fields, except for the price from column 6 and the amount, which is price
            ' times ShuiL: for example, 12 and 4 give 48.
            For Each m In dbCall.ShowCGXJNRByID(sID)
                dbCall.ModifyCGXJNR(sID, m.BH, m.MC, m.BM, m.GLDD, m.GuiG, CStr(r.Cells(6).Value), m.ShuiL, CStr(CDec(r.Cells(6).Value) * CDec(m.ShuiL)), m.Descri)
            Next
        Next
        Return True
    End Function

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        If CGXJNRDataGridView.CurrentRow Is Nothing Then
            MsgBox("没有选择删除内容或内容为空", MsgBoxStyle.Information, "提示")
            Exit Sub
        End If
        ' DefaultButton2 makes No the default, so pressing Enter does not delete.
        If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示") = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            dbCall.DeleteCGXJNR(CGXJNRDataGridView.CurrentRow.Cells(0).Value.ToString)
            Me.CGXJNRTableAdapter.FillBy(Me.DrabeDexDataSet3.CGXJNR, Text3.Text)
            CGXJNRTableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        If Combo2.Text = "" Then
            MsgBox("供应商不能为空", MsgBoxStyle.Information, "提示")
            Combo2.Focus()
            Exit Sub
        End If
        If ComboBox2.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Information, "提示")
            ComboBox2.Focus()
            Exit Sub
        End If
        If Combo3.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Information, "提示")
            Combo3.Focus()
            Exit Sub
        End If
        ' At least one line item must exist before the header is written.
        If CGXJNRDataGridView.RowCount = 0 Then
            MsgBox("请先添加询价内容", MsgBoxStyle.Information, "提示")
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        ' In this form ComboBox1 holds the approved request number and ComboBox2 the department.
        ' Close then triggers the parent refresh in FormClosing.
        dbCall.AddCGXJ(Text3.Text, DateTimePicker1.Value, ComboBox2.Text, ComboBox1.Text, DateTimePicker2.Value, Combo2.Text, Combo3.Text, "", Text1.Text)
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Me.Close()
    End Sub

    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub
End Class
