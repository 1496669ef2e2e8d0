' Records the counting of returned hire items into stock. On load it fills the current-stock,
' stock-header and hire tables, lists warehouses and handlers in two combo boxes, and turns off
' the report button when a permission check fails. Clicking a hire row in DataGridView1 loads that
' record's return lines into DataGridView2, and clicking a line copies its fields into the edit
' boxes. Button1 then writes the counted quantity back to the line and adds matching stock rows.
' Button1 depends on that order, since it reads the hire number from TextBox7 and the line key
' from TextBox3.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Public Class frmGHQD


    '聘请数量
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    '到货数量
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    '以付数量
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Only code 248 has an effect, disabling the report button ToolStripButton3; 249 matches a
    ''' case that does nothing, and 247 matches no case.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)

        Select Case i
            Case 248 '归还登记报表
                ToolStripButton3.Enabled = False
            Case 249

        End Select

    End Sub
    Private Sub frmGHQD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each Fill is followed by closing the adapter's connection, and every later FillByBH in
        ' this form does the same.
        Me.DQKCTableAdapter.Fill(Me.DrabeDexDataSet3.DQKC)
        DQKCTableAdapter.Connection.Close()
        Me.KCZTableAdapter.Fill(Me.DrabeDexDataSet3.KCZ)
        KCZTableAdapter.Connection.Close()
        Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
        HireTableAdapter.Connection.Close()
        Dim i As Integer

        ' The combo lists are rebuilt before the permission checks, and GetPo receives the text of
        ' frmMain's fifth status label.
        Em()
        Me.CK()
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        ' Checks codes 247, 248 and 249 in turn and passes each failing code to DisableMenu.
        For i = 247 To 249
            If Not TestPower(i) Then
                DisableMenu(i)
            End If

        Next
    End Sub
    'CK
    Public Sub CK()

        ' The list is cleared first so that calling CK again does not duplicate warehouse names;
        ' each item is the MC text of one CK returned by ShowCK.
        Me.CKComboBox.Items.Clear()

        Dim vccol As Collection
        Dim VCC As New eCommDBCall
        Dim ck1 As CK

        vccol = VCC.ShowCK

        For Each ck1 In vccol


            Me.CKComboBox.Items.Add(ck1.MC)

        Next
    End Sub
    Public Sub Em()

        ' Follows the same pattern as CK: clear the list, then add the EmployeeName of each
        ' Employee returned by ShowEmployee.
        Me.JBRComboBox.Items.Clear()

        Dim jbrcol As Collection
        Dim jbr As New eCommDBCall
        Dim JBR1 As Employee

        jbrcol = jbr.ShowEmployee

        For Each JBR1 In jbrcol


            Me.JBRComboBox.Items.Add(JBR1.EmployeeName)

        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Column 1 of the clicked hire row filters the return lines here and, through TextBox7,
        ' becomes the stock document number that Button1 inserts.
        Me.HireghNRTableAdapter.FillByBH(Me.DrabeDexDataSet6.HireghNR, DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireghNRTableAdapter.Connection.Close()
        Me.TextBox7.Text = DataGridView1.CurrentRow.Cells(1).Value


    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Alternates row colours by index parity, so row 0 is AntiqueWhite, row 1 PowderBlue, and
        ' row 2 AntiqueWhite again.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView2_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView2_CellMouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseDown


    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' TextBox8 holds column 9 of the selected line, and any non-empty value means the line was
        ' already counted into stock, so the save stops.
        If Me.TextBox8.Text <> "" Then
            MsgBox("该记录已经清点入库，不能重复操作！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.BMTextBox.Text = "" Then
            MsgBox("归还内容不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        ElseIf Not IsNumeric(Me.TextBox2.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        ElseIf Me.TextBox2.Text = 0 Then
            MsgBox("归还内容不能为0！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.CKComboBox.Text = "" Then
            MsgBox("归还仓库不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Dim tkcbm As String = Me.BMTextBox.Text
        ' The unit price stays 0, so the amount sent to the current-stock row, tkczl * tkcdj, is
        ' always 0; for example, a count of 5 gives 5 * 0 = 0.
        Dim tkcdj As Single = 0
        ' The stock rows take their quantity from the counted quantity in TextBox2, the same
        ' value written to the return record.
        Dim tkczl As Integer = Me.TextBox2.Text
        Dim tkcgg As String = Me.GuiGTextBox.Text
        Dim tkcdw As String = Me.JLDWTextBox.Text
        '归还数量
        Me.HireghNRTableAdapter.UpdateQuery(Me.TextBox2.Text, Me.DescriTextBox.Text, Me.DateTimePicker1.Value, Me.TextBox3.Text)
        '插入有效期内库存
        Me.KCZTableAdapter.InsertQuery(Me.TextBox7.Text, Me.DateTimePicker1.Value, "归还入库", Me.CKComboBox.Text, "", Me.JBRComboBox.Text, "", Me.DescriTextBox.Text)
        '插入当前库存
        Me.DQKCTableAdapter.InsertQuery(Me.TextBox7.Text, tkcbm, tkcdj, tkczl, tkczl * tkcdj, Me.DateTimePicker1.Value, Me.CKComboBox.Text)

        ' Adds the detail row for the stock document keyed by TextBox7, carrying the selected
        ' line's code, name, quantity, zero price, spec and unit.
        Me.KCZNRTableAdapter.InsertQuery(Me.TextBox7.Text, tkcbm, Me.MCTextBox.Text, tkczl, tkcdj, tkcgg, tkcdw, Me.DescriTextBox.Text)

        ' Reloads the return lines for the hire row still selected in DataGridView1 so the updated
        ' line shows, then resets the edit boxes, including TextBox8, so the next selection fills
        ' them afresh.
        Me.HireghNRTableAdapter.FillByBH(Me.DrabeDexDataSet6.HireghNR, DataGridView1.CurrentRow.Cells(1).Value)
        Me.HireghNRTableAdapter.Connection.Close()
        Me.TextBox2.Text = 0
        Me.DescriTextBox.Text = ""
        Me.TextBox3.Text = ""
        Me.BMTextBox.Text = ""
        Me.TextBox1.Text = ""
        Me.MCTextBox.Text = ""
        Me.GuiGTextBox.Text = ""
        Me.JLDWTextBox.Text = ""
        Me.SLTextBox.Text = ""

        Me.TextBox8.Text = ""

    End Sub

    Private Sub DataGridView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView2.Click
        ' Guards against an empty grid, since CurrentRow would then be Nothing for the cell reads
        ' below.
        If Me.DataGridView2.Rows.Count = 0 Then
            MsgBox("归还内容不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Resets the count to 0 and copies columns 0 to 7 of the chosen line. Column 0 is the key
        ' Button1 updates, 1 the code, 3 the name, 4 the spec, 5 the unit and 7 a quantity; column
        ' 8 is not read.
        Me.TextBox2.Text = 0
        Me.DescriTextBox.Text = ""
        Me.TextBox3.Text = Me.DataGridView2.CurrentRow.Cells(0).Value
        Me.BMTextBox.Text = Me.DataGridView2.CurrentRow.Cells(1).Value
        Me.TextBox1.Text = Me.DataGridView2.CurrentRow.Cells(2).Value
        Me.MCTextBox.Text = Me.DataGridView2.CurrentRow.Cells(3).Value
        Me.GuiGTextBox.Text = Me.DataGridView2.CurrentRow.Cells(4).Value
        Me.JLDWTextBox.Text = Me.DataGridView2.CurrentRow.Cells(5).Value

        Me.DateTimePicker2.Value = Me.DataGridView2.CurrentRow.Cells(6).Value
        Me.SLTextBox.Text = Me.DataGridView2.CurrentRow.Cells(7).Value
        ' ToString turns a DBNull in column 9 into an empty string, which lets Button1 treat the
        ' line as not yet counted.
        Me.TextBox8.Text = Me.DataGridView2.CurrentRow.Cells(9).Value.ToString

    End Sub

    Private Sub SplitContainer2_Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Panel2.Paint

    End Sub

    Private Sub ToolStripButton9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Opens frmGHQDP modally, so this form waits until it closes.
        frmGHQDP.ShowDialog()

    End Sub




    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        'generate report
        DgVprint1.Alignment = StringAlignment.Center
        ' Prints the rows of DataGridView2 as a centred table titled as the counting detail sheet;
        ' this is the button that DisableMenu turns off for code 248.
        DgVprint1.MainTitle = "清点明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.table
        DgVprint1.Print(DataGridView2, False)

    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
