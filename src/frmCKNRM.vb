' Edits one line item of a document that is open in frmCKD. On load it fills the HWXX1 product
' grid, then loads the CKDNR row whose ID sits in the first cell of frmCKD's current grid row.
' Clicking a product copies its fields into the edit boxes, and the toolbar search refills that
' grid by the chosen field. Button1 validates the input, saves it through UpdateQuery, refreshes
' frmCKD's CKDNR grid and closes; frmCKD must stay open throughout, because its controls are read
' directly.
Imports System.Data.SqlClient
Public Class frmCKNRM
    Private Sub frmCKNRM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every fill in this form is followed by closing that adapter's connection.
        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)
        Me.HWXX1TableAdapter.Connection.Close()
        ' Needs a current row in frmCKD.CKDNRDataGridView; if there is none, CurrentRow is Nothing
        ' and this line throws, and CDec throws if the cell text is not numeric.
        Me.CKDNRTableAdapter.FillByID(Me.DrabeDexDataSet4.CKDNR, CDec(frmCKD.CKDNRDataGridView.CurrentRow.Cells(0).Value.ToString))
        Me.CKDNRTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure with a message, so nothing is saved until
    ''' all pass; the IsNumeric checks keep the CDec calls on SL and Price from failing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If BMTextBox.Text = "" Then
            Dim msg As String = "物品编码不能为空！"
            MsgBox(msg, vbOKOnly + vbExclamation, "提示 ")
        
        ElseIf MCTextBox.Text = "" Then
            Dim msg As String = "物品名称不能为空！"
            MsgBox(msg, vbOKOnly + vbExclamation, "提示 ")
           
        ElseIf SLTextBox.Text = "" Then
            MsgBox("数量不能为空", vbOKOnly + vbExclamation, "提示 ")

        ElseIf IsNumeric(SLTextBox.Text) = False Then
            MsgBox("类型错误", vbOKOnly + vbExclamation, "提示 ")
            
        ElseIf PriceTextBox.Text = "" Then
            MsgBox("金额不能为空", vbOKOnly + vbExclamation, "提示 ")
           
        ElseIf IsNumeric(PriceTextBox.Text) = False Then
            MsgBox("类型错误", vbOKOnly + vbExclamation, "提示 ")
            
        Else
            Try
                ' The row is picked by the last argument, CKDNRIDTextBox, which is not validated
                ' above, so a bad value there is caught by the general Catch.
                Me.CKDNRTableAdapter.UpdateQuery(frmCKD.BHTextBox.Text, BMTextBox.Text, MCTextBox.Text, CDec(SLTextBox.Text), CDec(PriceTextBox.Text), GuiGTextBox.Text, JLDWTextBox.Text, DescriTextBox.Text, CDec(CKDNRIDTextBox.Text))
                ' Refills frmCKD's grid with the same BH value passed to the update, so the owning
                ' form shows the changed row.
                frmCKD.CKDNRTableAdapter.FillBy(frmCKD.DrabeDexDataSet4.CKDNR, frmCKD.BHTextBox.Text)
                frmCKD.CKDNRTableAdapter.Connection.Close()
                MsgBox("记录已经成功修改", vbOKOnly + vbExclamation, "提示 ")
                ' Reached only on success; on any exception the form stays open with the entered
                ' values.
                Close()
            Catch ex As System.Data.DBConcurrencyException 'Add User-Friendly DBConcurrencyException Handling
                MsgBox(ex.Message, vbOKOnly + vbExclamation, "提示")
            Catch ex As Exception
                MsgBox(ex.Message, vbOKOnly + vbExclamation, "提示")
            End Try
            
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Close()
    End Sub


    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub


    Private Sub HWXX1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting

        ' Applied per cell as it is painted: rows 0, 2, 4 get AntiqueWhite and rows 1, 3, 5 get
        ' PowderBlue.
        If e.RowIndex Mod 2 = 0 Then '偶数行
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue '奇数行
        End If
    End Sub

    Private Sub HWXX1DataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        If HWXX1DataGridView.CurrentRow Is Nothing Then
            Return
        End If
        ' Fixed column indexes 0, 2, 3 and 6 depend on the grid's column order; quantity and price
        ' are left for the user to type.
        BMTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString
        MCTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString
        GuiGTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        JLDWTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Only one branch can match the combo text. "显示全部" ignores the search box, while the other
        ' filters do nothing on empty text, so the grid keeps its previous rows.
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.HWXX1TableAdapter.Fill(DrabeDexDataSet2.HWXX1)
            Me.HWXX1TableAdapter.Connection.Close()
        End If

        If ToolStripComboBox1.Text = "物品类型" Then
            If ToolStripTextBox1.Text <> "" Then

                Me.HWXX1TableAdapter.FillByLX(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "物品名称" Then
            If ToolStripTextBox1.Text <> "" Then

                Me.HWXX1TableAdapter.FillByMC(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "品牌" Then
            If ToolStripTextBox1.Text <> "" Then

                Me.HWXX1TableAdapter.FillByPP(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "计量单位" Then
            If ToolStripTextBox1.Text <> "" Then

                Me.HWXX1TableAdapter.FillByJLDW(Me.DrabeDexDataSet2.HWXX1, ToolStripTextBox1.Text)
                Me.HWXX1TableAdapter.Connection.Close()
            End If
        End If
    End Sub
End Class
