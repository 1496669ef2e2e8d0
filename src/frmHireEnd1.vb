' Runs a form that closes out hire contracts. On load it fills the contract and stock tables,
' builds the warehouse and employee drop-downs, and disables toolbar buttons for permission codes
' that fail TestPower. Typing a key into BHTextBox reloads that contract's lines into
' RKDNRDataGridView. Button1 moves a contract with status "审核" to "合同完成". ToolStripButton6 then
' writes every grid line into DQKC and KCZNR with a negative quantity under one new KCZ header and
' sets status "完成出库". ToolStripButton7 writes the same lines with positive quantities and sets
' "撤销出库". Each action refills Hire1 afterwards.
Imports System.Data.OleDb

Public Class frmHireEnd1

    ''' <summary>
    ''' Maps a permission code to the buttons it guards. Any other code, including 286 from the load
    ''' loop, changes nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 287
                Me.ToolStripButton3.Enabled = False
            Case 288
                Me.ToolStripButton6.Enabled = False
                Me.ToolStripButton7.Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' Fills all tables first. It then builds both drop-downs, passes the main form's fifth status
    ''' label text to GetPo, and checks codes 286 to 288, disabling the matching buttons for each
    ''' code where TestPower returns False.
    ''' </summary>
    Private Sub frmHireEnd1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DQKCTableAdapter.Fill(Me.DrabeDexDataSet3.DQKC)
        KCZNRTableAdapter.Fill(Me.DrabeDexDataSet3.KCZNR)
        KCZTableAdapter.Fill(Me.DrabeDexDataSet3.KCZ)
        Hire1TableAdapter.Fill(Me.DrabeDexDataSet2.Hire1)
        Dim i As Integer
        Call CKShow()
        Call EMShow()
        Call GetPo(frmMain.ToolStripStatusLabel5.Text)
        For i = 286 To 288
            If TestPower(i) = False Then
                DisableMenu(i)
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Rebuilds the warehouse list from the MC of each CK that ShowCK returns. Clearing first keeps
    ''' repeated calls from duplicating entries.
    ''' </summary>
    Public Sub CKShow()

        ComboBox2.Items.Clear()
        Dim lc As New eCommDBCall
        Dim col As Collection
        Dim prd As CK
        col = lc.ShowCK
        For Each prd In col
            ComboBox2.Items.Add(prd.MC)
        Next prd
    End Sub
    ''' <summary>
    ''' Works like CKShow for employee names, but also calls Class_Terminate_Renamed on the helper
    ''' once the list is built.
    ''' </summary>
    Public Sub EMShow()
        JBRComboBox.Items.Clear()
        Dim lc As New eCommDBCall
        Dim col As Collection
        Dim prd As Employee
        col = lc.ShowEmployee
        For Each prd In col
            JBRComboBox.Items.Add(prd.EmployeeName)
        Next prd
        lc.Class_Terminate_Renamed()
    End Sub

    Private Sub RKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RKDDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Alternates row colours: even row indexes (0, 2, 4) get AntiqueWhite and odd ones get
    ''' PowderBlue.
    ''' </summary>
    Private Sub RKDDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles RKDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so HireNR1 is re-queried for each partial key and the line grid
    ''' follows whatever text is currently typed.
    ''' </summary>
    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        Me.HireNR1TableAdapter.FillByBH(Me.DrabeDexDataSet2.HireNR1, Me.BHTextBox.Text)
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub RKDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RKDNRDataGridView.CellContentClick

    End Sub

    Private Sub RKDNRDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles RKDNRDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Only status "审核" can be closed. TextBox2 must be numeric because CDec turns it into the
    ''' amount passed to GuiHuan along with the return date, description, new status, handler and
    ''' TextBox1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If StatusTextBox.Text <> "审核" Then
            MsgBox("该单已经完成。", vbExclamation, "提示 ")
        Else
            If Not IsNumeric(TextBox2.Text) Then
                Dim msg As String = "退押金款应为数字！"
                MsgBox(msg, vbExclamation, "提示 ")
                Exit Sub
            End If
            Me.Hire1TableAdapter.GuiHuan(Me.DateTimePicker2.Value, Me.DescriTextBox.Text, "合同完成", CDec(Me.TextBox2.Text), Me.JBRComboBox.Text, CDec(Me.TextBox1.Text))
            Me.Hire1TableAdapter.Fill(Me.DrabeDexDataSet2.Hire1)
        End If
    End Sub

    ''' <summary>
    ''' Posting needs a nonempty TextBox1, a status other than "审核" or "完成出库", a chosen warehouse
    ''' and a Yes answer. DefaultButton2 makes No the default.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If TextBox1.Text = "" Then
            Dim msg As String = "内容为空！审核无法进行。"
            MsgBox(msg, vbExclamation, "提示 ")
            Exit Sub
        End If
        If Me.StatusTextBox.Text = "审核" Then
            MsgBox("该合同还没有完成。", vbExclamation, "提示 ")
            Exit Sub
        End If
        If Me.StatusTextBox.Text = "完成出库" Then
            MsgBox("该合同已经完成出库。", vbExclamation, "提示 ")
            Exit Sub
        End If
        If ComboBox2.Text = "" Then
            MsgBox("仓库不能为空。", vbExclamation, "提示 ")
            Exit Sub
        End If
        Dim response
        response = MsgBox("您是否确定要审核出库该项记录", vbYesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
        If response = vbYes Then
            ' Writes one KCZ header of type "租入出库" before any line rows. The header and all lines
            ' share BHTextBox's key.
            KCZTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, "租入出库", ComboBox2.Text, "", JBRComboBox.Text, "", "")
            Dim MC As String
            Dim GG As String
            Dim SL As String
            Dim DW As String
            Dim DJ As String
            Dim ZJ As String
            Dim BZ As String
            Dim i As Integer = 0
            ' Cells are read by position (1, 3, 6, 7, 4, 5), so reordering the grid's columns
            ' changes what is posted.
            While i < Me.RKDNRDataGridView.RowCount
                MC = Me.RKDNRDataGridView.Rows(i).Cells(1).Value
                GG = Me.RKDNRDataGridView.Rows(i).Cells(3).Value
                SL = CSng(Me.RKDNRDataGridView.Rows(i).Cells(6).Value)
                DW = Me.RKDNRDataGridView.Rows(i).Cells(7).Value
                DJ = Me.RKDNRDataGridView.Rows(i).Cells(4).Value
                ZJ = Me.RKDNRDataGridView.Rows(i).Cells(5).Value
                BZ = ""
                ' Negates the quantity so stock goes down, while the amount DW * SL keeps its
                ' sign. For example, quantity 5 with a column 7 value of 2 posts -5 and 10.
                Me.DQKCTableAdapter.InsertQuery(Me.BHTextBox.Text, MC, CDec(DW), -SL, DW * SL, Today, Me.ComboBox2.Text)
                Me.KCZNRTableAdapter.InsertQuery(Me.BHTextBox.Text, MC, GG, -SL, CDec(DW), DJ, ZJ, "")
                i = i + 1
            End While
            ' Status changes only after the loop finishes. If an insert throws midway, the earlier
            ' rows stay written and the status is left as it was.
            Me.Hire1TableAdapter.Shenhe("完成出库", CDec(Me.TextBox1.Text))
            Me.Hire1TableAdapter.Fill(Me.DrabeDexDataSet2.Hire1)
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Undo needs a nonempty TextBox1, status exactly "完成出库", a chosen warehouse and a Yes answer.
    ''' Once undone, status "撤销出库" blocks a second undo.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If TextBox1.Text = "" Then
            Dim msg As String = "内容为空！审核无法进行。"
            MsgBox(msg, vbExclamation, "提示 ")
            Exit Sub
        End If
        If Me.StatusTextBox.Text = "撤销出库" Then
            MsgBox("该合同已经撤销出库。", vbExclamation, "提示 ")
            Exit Sub
        End If
        If Me.StatusTextBox.Text <> "完成出库" Then
            MsgBox("该合同还未出库，无法撤销。", vbExclamation, "提示 ")
            Exit Sub
        End If
        If ComboBox2.Text = "" Then
            MsgBox("仓库不能为空。", vbExclamation, "提示 ")
            Exit Sub
        End If
        Dim response
        response = MsgBox("您是否确定要撤销出库该项记录", vbYesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
        If response = vbYes Then
            ' Writes a KCZ header of type "撤销出库" so the reversal is recorded as its own entry
            ' rather than by deleting the earlier rows.
            KCZTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, "撤销出库", ComboBox2.Text, "", JBRComboBox.Text, "", "")
            Dim MC As String
            Dim GG As String
            Dim SL As String
            Dim DW As String
            Dim DJ As String
            Dim ZJ As String
            Dim BZ As String
            Dim i As Integer = 0
            While i < Me.RKDNRDataGridView.RowCount
                MC = Me.RKDNRDataGridView.Rows(i).Cells(1).Value
                GG = Me.RKDNRDataGridView.Rows(i).Cells(3).Value
                SL = CSng(Me.RKDNRDataGridView.Rows(i).Cells(6).Value)
                DW = Me.RKDNRDataGridView.Rows(i).Cells(7).Value
                DJ = Me.RKDNRDataGridView.Rows(i).Cells(4).Value
                ZJ = Me.RKDNRDataGridView.Rows(i).Cells(5).Value
                BZ = ""
                ' Uses the same columns as posting but keeps the quantity positive, so each line
                ' adds back what ToolStripButton6 removed. The amount DW * SL is the same in both
                ' directions.
                Me.DQKCTableAdapter.InsertQuery(Me.BHTextBox.Text, MC, CDec(DW), CDec(SL), DW * SL, Today, Me.ComboBox2.Text)
                Me.KCZNRTableAdapter.InsertQuery(Me.BHTextBox.Text, MC, GG, CDec(SL), CDec(DW), DJ, ZJ, "")
                i = i + 1
            End While
            ' Setting "撤销出库" means a later ToolStripButton6 click passes its status checks again,
            ' so the contract can be posted out once more.
            Me.Hire1TableAdapter.Shenhe("撤销出库", CDec(Me.TextBox1.Text))
            Me.Hire1TableAdapter.Fill(Me.DrabeDexDataSet2.Hire1)
        Else
            Exit Sub
        End If
    End Sub
End Class
