''' <summary>
''' A dialog that loads three tables into a shared dataset and lets the user choose a CGSQ record,
''' see its CGSQNR lines, stage those lines in LSXJNR, and then write the staged lines to frmCGXJA.
''' The usual order is: click a CGSQ row to load its lines, use the add menu item to stage them and
''' insert an XJDYDD row, then press Button1 to write to frmCGXJA and clear the staging table.
''' Button2 runs the same DeleteQuery and closes without writing anything. frmCGXJA is used through
''' its default instance, and its Text3 and Combo2 values are read here.
''' </summary>
Public Class frmXJGLDDA

    Private Sub frmXJGLDDA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each fill is followed by an explicit close of that adapter's connection; CGSQ is loaded
        ' through FillBySH rather than a plain Fill.
        Me.XJDYDDTableAdapter.Fill(Me.DrabeDexDataSet3.XJDYDD)
        XJDYDDTableAdapter.Connection.Close()
        Me.LSXJNRTableAdapter.Fill(Me.DrabeDexDataSet3.LSXJNR)
        LSXJNRTableAdapter.Connection.Close()
        Me.CGSQTableAdapter.FillBySH(Me.DrabeDexDataSet3.CGSQ)
        CGSQTableAdapter.Connection.Close()
    End Sub

    Private Sub CGSQNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub CGSQNRDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGSQNRDataGridView.CellFormatting
        ' Rows alternate by index parity: rows 0 and 2 get AntiqueWhite, row 1 gets PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub


    Private Sub CGSQDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGSQDataGridView.CellFormatting
        ' Uses the same banding as the CGSQNR grid.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CGSQDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CGSQDataGridView.Click
        ' With no rows there is no CurrentRow, so the key lookup below cannot run.
        If CGSQDataGridView.RowCount = 0 Then
            MsgBox("内容为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Column 0 of the selected CGSQ row is the key passed to FillBH, so the CGSQNR grid shows
        ' only that record's lines.
        Me.CGSQNRTableAdapter.FillBH(DrabeDexDataSet3.CGSQNR, CGSQDataGridView.CurrentRow.Cells(0).Value.ToString)

        CGSQNRTableAdapter.Connection.Close()

    End Sub

    Private Sub 添加ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 添加ToolStripMenuItem.Click
        If CGSQNRDataGridView.RowCount = 0 Then
            Dim s As String = "内容为空。"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim sResult As Object
        sResult = MsgBox("您是否确定要添加该项记录", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
        If sResult = MsgBoxResult.Yes Then
            Dim x As Integer
            Dim BH, WP, GG, JLDW, DESCRI As String
            Dim dbCall As New eCommDBCall
            ' Each CGSQNR row is copied into LSXJNR. Convert.ToString turns a DBNull in columns 2
            ' or 3 into an empty string. InsertQuery takes its arguments in the order BH, WP, GG,
            ' DESCRI, JLDW, not in grid column order.
            For x = 0 To CGSQNRDataGridView.RowCount - 1
                BH = CGSQNRDataGridView.Rows(x).Cells(0).Value
                WP = CGSQNRDataGridView.Rows(x).Cells(1).Value
                JLDW = CGSQNRDataGridView.Rows(x).Cells(4).Value
                GG = Convert.ToString(CGSQNRDataGridView.Rows(x).Cells(2).Value)
                DESCRI = Convert.ToString(CGSQNRDataGridView.Rows(x).Cells(3).Value)
                Me.LSXJNRTableAdapter.InsertQuery(BH, WP, GG, DESCRI, JLDW)
            Next
            frmCGXJA.Combo2.Enabled = False

            '******插入询价采购单号	 
            On Error Resume Next

            ' Links frmCGXJA's Text3 value to the key of the currently selected CGSQ row.
            Me.XJDYDDTableAdapter.Insert(frmCGXJA.Text3.Text, CGSQDataGridView.CurrentRow.Cells(0).Value.ToString)
            If Err.Number <> 0 Then
                MsgBox(Err.Description, MsgBoxStyle.Exclamation, "提示 ")
                Err.Clear()
            End If
            Me.LSXJNRTableAdapter.FillByGroup(DrabeDexDataSet3.LSXJNR)
            Me.LSXJNRTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Runs LSXJNR's DeleteQuery before closing, the same step Button1 takes after copying.
        Me.LSXJNRTableAdapter.DeleteQuery()

        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If LSXJNRDataGridView.RowCount = 0 Then
            Dim s As String = "内容为空。"
            MsgBox(s, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim sResult As Object
        sResult = MsgBox("您是否确定要添加该项记录", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
        If sResult = MsgBoxResult.Yes Then
            Dim x As Integer
            Dim BH, WP, GG, JLDW, DESCRI As String
            Dim dbCall As New eCommDBCall
            For x = 0 To LSXJNRDataGridView.RowCount - 1
                BH = LSXJNRDataGridView.Rows(x).Cells(0).Value
                WP = LSXJNRDataGridView.Rows(x).Cells(1).Value
                JLDW = LSXJNRDataGridView.Rows(x).Cells(4).Value
                GG = Convert.ToString(LSXJNRDataGridView.Rows(x).Cells(2).Value)
                DESCRI = Convert.ToString(LSXJNRDataGridView.Rows(x).Cells(3).Value)

                ' Each staged row goes to AddCGXJNR with Text3 as the first argument, a literal 0
                ' in fifth place and Combo2's text after the description.
                dbCall.AddCGXJNR(frmCGXJA.Text3.Text, WP, BH, GG, 0, JLDW, DESCRI, frmCGXJA.Combo2.Text, "")

            Next
            frmCGXJA.Combo2.Enabled = False
            ' Sets frmCGXJA.ComboBox1 to the key of the CGSQ row selected here.
            frmCGXJA.ComboBox1.Text = CGSQDataGridView.CurrentRow.Cells(0).Value.ToString
            ' Errors after this point are ignored silently, so a failed refill still lets the
            ' delete and close run.
            On Error Resume Next
            frmCGXJA.CGXJNRTableAdapter.FillBy(frmCGXJA.DrabeDexDataSet3.CGXJNR, frmCGXJA.Text3.Text)
            frmCGXJA.CGXJNRTableAdapter.Connection.Close()
            Me.LSXJNRTableAdapter.DeleteQuery()
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub CGSQNRDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGSQNRDataGridView.CellContentClick

    End Sub
End Class
