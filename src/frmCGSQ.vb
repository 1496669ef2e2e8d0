' Lists the purchase requisition headers from table cgsq in the upper grid and, when a cell is
' clicked, the matching cgsqnr lines in the lower grid, joined on the bh column. On load it calls
' GetPo with the text of a status label on frmMain, then checks TestPower for slots 1 to 6 and
' switches off the toolbar buttons for any slot that fails. The approve, revoke, complete and
' delete buttons all read the Status cell (index 6) of the current master row, refuse certain
' values, and ask for confirmation. They then pass the row's bh to an eCommDBCall method and
' reload the master grid through Showcgsq. The query button reloads the same grid through one of
' the Showcgsq variants, each selecting the same eight columns with a single equality filter.
Imports System.Data.SqlClient
Public Class frmCGSQ
    ''' <summary>
    ''' Maps a permission slot to toolbar buttons. Slot 4 covers both ToolStripButton6 and
    ''' ToolStripButton7, so one failed check disables approve and revoke together. Slot 3 and any
    ''' number outside 1, 2, 4, 5 and 6 match no case and disable nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 1
                ToolStripButton1.Enabled = False
            Case 2
                ToolStripButton2.Enabled = False
            Case 4
                ToolStripButton6.Enabled = False
                ToolStripButton7.Enabled = False
            Case 5
                ToolStripButton3.Enabled = False
            Case 6
                ToolStripButton8.Enabled = False
        End Select
    End Sub

    Private Sub frmCGSQ_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

    End Sub
    ''' <summary>
    ''' GetPo must run before the TestPower loop, so the permission checks come after whatever GetPo
    ''' sets up from the frmMain label.
    ''' </summary>
    Private Sub frmCGSQ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        ' Each slot is tested on its own. For example, if TestPower(2) is False, only
        ' ToolStripButton2 is disabled. Buttons 5, 9 and 10 are never touched by this loop.
        For i As Integer = 1 To 6
            If TestPower(i) = False Then DisableMenu(i)
        Next
        '显示采购记录
        Dim cn1 As New SqlClient.SqlConnection(myConnection1)
        Dim da1 As New SqlClient.SqlDataAdapter
        Dim ds1 As New DataSet
        Dim dt1 As New DataTable
        cn1.Open()
        ' Only this initial load sorts newest first. Showcgsq and the filtered queries have no
        ' ORDER BY, so their row order is whatever the server returns.
        Dim sql1 As String = "select bh,DateOn,LX,CK,Employee,BM,Status,Descri from cgsq order by dateon desc"
        Dim cmd1 As New SqlClient.SqlCommand(sql1, cn1)
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "cgsq")
        dt1 = ds1.Tables("cgsq")
        cn1.Close()
        CGSQDataGridView.AutoGenerateColumns = True
        CGSQDataGridView.DataSource = dt1
        ' The headers are set by column position, so they depend on the column order in the SELECT
        ' above. Reordering the select list would put these captions on the wrong columns.
        CGSQDataGridView.Columns(0).HeaderText = "申请单编号"
        CGSQDataGridView.Columns(1).HeaderText = "时间"
        CGSQDataGridView.Columns(2).HeaderText = "采购类型"
        CGSQDataGridView.Columns(3).HeaderText = "仓库"
        CGSQDataGridView.Columns(4).HeaderText = "经办人"
        CGSQDataGridView.Columns(5).HeaderText = "部门"
        CGSQDataGridView.Columns(6).HeaderText = "状态"
        CGSQDataGridView.Columns(7).HeaderText = "备注"
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        frmCGSQA.Show()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If CGSQDataGridView.RowCount = 0 Then Exit Sub
        frmCGSQM.Show()
    End Sub

    ''' <summary>
    ''' Fills the detail grid for whichever master row is current; the clicked cell has already made
    ''' it current. It fires only on CellContentClick, so clicking empty cell space does not refresh
    ''' the details.
    ''' </summary>
    Private Sub CGSQDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGSQDataGridView.CellContentClick
        If CGSQDataGridView.RowCount = 0 Then Exit Sub
        Dim cn1 As New SqlClient.SqlConnection(myConnection1)
        Dim da1 As New SqlClient.SqlDataAdapter
        Dim ds1 As New DataSet
        Dim dt1 As New DataTable
        cn1.Open()
        Dim sql1 As String = "select BH, BM, MC, GuiG, JLDW, SL, Descri from cgsqnr where bh=@bh"
        Dim cmd1 As New SqlClient.SqlCommand(sql1, cn1)
        ' Column 0 is bh. Concatenating it with an empty string turns the cell value into a string
        ' before it becomes the @bh parameter.
        cmd1.Parameters.AddWithValue("@bh", "" & CGSQDataGridView.CurrentRow.Cells(0).Value)
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "cgsqnr")
        dt1 = ds1.Tables("cgsqnr")
        cn1.Close()
        CGSQNRDataGridView.AutoGenerateColumns = True
        CGSQNRDataGridView.DataSource = dt1
        ' The same position-based captions as the master grid apply here, matching the seven
        ' columns selected above.
        CGSQNRDataGridView.Columns(0).HeaderText = "编号"
        CGSQNRDataGridView.Columns(1).HeaderText = "产品编码"
        CGSQNRDataGridView.Columns(2).HeaderText = "名称"
        CGSQNRDataGridView.Columns(3).HeaderText = "规格"
        CGSQNRDataGridView.Columns(4).HeaderText = "单位"
        CGSQNRDataGridView.Columns(5).HeaderText = "数量"
        CGSQNRDataGridView.Columns(6).HeaderText = "备注"


    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub frmCGSQ_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus

    End Sub

    ''' <summary>
    ''' Approves the current requisition. It refuses when the trimmed status is "审核" or "已询价"; every
    ''' other status, including "询价完成", goes on to the confirmation and is set to "审核".
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If CGSQDataGridView.RowCount = 0 Then Exit Sub
        ' Compared with Trim, like the other status checks, so a padded "审核" also matches here.
        If Trim(CGSQDataGridView.CurrentRow.Cells(6).Value) = "审核" Then
            Dim ist As Object = MsgBox("该单已经审核，不能重复审核。", MsgBoxStyle.Information, "提示")
            Exit Sub
        Else
            If Trim(CGSQDataGridView.CurrentRow.Cells(6).Value) = "已询价" Then
                Dim isd As Object = MsgBox("该单已经询价。", MsgBoxStyle.Information, "提示")
                Exit Sub
            Else

                ' DefaultButton2 makes No the default, so pressing Enter cancels instead of
                ' approving.
                Dim i As Object = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
                If i = MsgBoxResult.Yes Then

                    ' The bh is read before the status update, and Showcgsq reloads the whole grid
                    ' afterwards, so the new status is seen by reading from the database again
                    ' rather than by editing the bound row.
                    Dim bh As String = CGSQDataGridView.CurrentRow.Cells(0).Value
                    Dim Status As String = "审核"
                    '定义申请审核事务
                    Dim ec1 As New eCommDBCall
                    '更新申请审核状态
                    ec1.CGSQSH1(bh, Status)
                    ec1 = Nothing
                    Call Showcgsq()
                Else

                    Exit Sub
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Revokes approval by setting the status back to "未审核". Only "未审核" and "已询价" are refused, so a
    ''' row in "询价完成" also reaches the confirmation.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If CGSQDataGridView.RowCount = 0 Then Exit Sub
        If Trim(CGSQDataGridView.CurrentRow.Cells(6).Value) = "未审核" Then
            Dim ist As Object = MsgBox("该单未审核，不能撤销审核。", MsgBoxStyle.Information, "提示")
            Exit Sub
        Else
            If Trim(CGSQDataGridView.CurrentRow.Cells(6).Value) = "已询价" Then
                Dim isd As Object = MsgBox("该单已经询价。", MsgBoxStyle.Information, "提示")
                Exit Sub
            Else
                ' As with approve, No is the default button, so an accidental Enter leaves the
                ' status unchanged.
                Dim i As Object = MsgBox("您是否确定要撤销该项记录的审核", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
                If i = MsgBoxResult.Yes Then
                    Dim bh As String = CGSQDataGridView.CurrentRow.Cells(0).Value
                    Dim Status As String = "未审核"
                    '定义申请审核事务
                    Dim ec1 As New eCommDBCall
                    '更新申请审核状态
                    ec1.CGSQSH1(bh, Status)
                    ec1 = Nothing
                    ' The reload replaces the DataSource, so the current row selection goes back
                    ' to the grid's default.
                    Call Showcgsq()
                Else

                    Exit Sub
                End If
            End If

        End If


    End Sub

    ''' <summary>
    ''' Deletion is allowed only when the status is none of "审核", "已询价" or "询价完成". For example, an
    ''' "未审核" row passes all three checks and reaches the confirmation.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If CGSQDataGridView.RowCount = 0 Then Exit Sub
        If Trim(CGSQDataGridView.CurrentRow.Cells(6).Value) = "审核" Then
            Dim ist As Object = MsgBox("该单已经审核，如需删除请撤销审核。", MsgBoxStyle.Information, "提示")
            Exit Sub
        Else
            If Trim(CGSQDataGridView.CurrentRow.Cells(6).Value) = "已询价" Then
                Dim isd As Object = MsgBox("该单已经询价。", MsgBoxStyle.Information, "提示")
                Exit Sub
            Else
                If Trim(CGSQDataGridView.CurrentRow.Cells(6).Value) = "询价完成" Then
                    Dim isd As Object = MsgBox("该单已经完成询价。", MsgBoxStyle.Information, "提示")
                    Exit Sub
                Else
                    Dim i As Object = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
                    If i = MsgBoxResult.Yes Then
                        '删除采购申请详细事务
                        Dim bh As String = CGSQDataGridView.CurrentRow.Cells(0).Value
                        ' The same bh is passed first to DeleteCGSQ1 and then to DeleteCGSQNRByBH,
                        ' as two separate calls on one eCommDBCall instance.
                        Dim ecd1 As New eCommDBCall

                        '删除采购申请事务
                        ecd1.DeleteCGSQ1(bh)
                        ecd1.DeleteCGSQNRByBH(bh)
                        ecd1 = Nothing
                    Else
                        Exit Sub
                    End If
                    ' Sits after the inner If but is reached only when Yes was chosen, because the
                    ' No branch exits first.
                    Call Showcgsq()
                End If
            End If

        End If


    End Sub

    ''' <summary>
    ''' Each If compares the combo box text with one fixed caption, so at most one branch runs.
    ''' "显示全部" ignores the text box. Every other choice does nothing while the text box is empty,
    ''' and a caption not listed here leaves the grid as it is.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        '查询
        If ToolStripComboBox1.Text = "显示全部" Then Call Showcgsq()
        ' The value is passed unchanged to an exact-match parameter. The match is on the whole
        ' value, so part of a number does not match.
        If ToolStripComboBox1.Text = "编号" Then If ToolStripTextBox1.Text <> "" Then Call ShowcgsqByBH(ToolStripTextBox1.Text)
        If ToolStripComboBox1.Text = "采购类型" Then If ToolStripTextBox1.Text <> "" Then Call ShowcgsqByLX(ToolStripTextBox1.Text)
        If ToolStripComboBox1.Text = "仓库" Then If ToolStripTextBox1.Text <> "" Then Call ShowcgsqByCK(ToolStripTextBox1.Text)
        If ToolStripComboBox1.Text = "状态" Then If ToolStripTextBox1.Text <> "" Then Call ShowcgsqByStatus(ToolStripTextBox1.Text)
        If ToolStripComboBox1.Text = "经办人" Then If ToolStripTextBox1.Text <> "" Then Call ShowcgsqByEM(ToolStripTextBox1.Text)
        If ToolStripComboBox1.Text = "申请部门" Then If ToolStripTextBox1.Text <> "" Then Call ShowcgsqByBM(ToolStripTextBox1.Text)

    End Sub

    ''' <summary>
    ''' Alternates row colours by index: row 0 is AntiqueWhite, row 1 is PowderBlue, and so on.
    ''' Because the colour is set per formatting call, it follows the row index after a sort or
    ''' reload.
    ''' </summary>
    Private Sub CGSQDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGSQDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub


    Private Sub CGSQNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGSQNRDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Uses the same alternating scheme as the master grid, so both grids look alike.
    ''' </summary>
    Private Sub CGSQNRDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGSQNRDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

 
    ''' <summary>
    ''' Prints the master grid only. The detail grid is not included.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "采购申请明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.两行式标题
        DgVprint1.Print(CGSQDataGridView, False)
    End Sub

    ''' <summary>
    ''' Reloads every cgsq row without the header captions or the ordering that the load handler
    ''' applies. Because the grid regenerates its columns from the new table, the captions shown
    ''' afterwards come from the column names.
    ''' </summary>
    Function Showcgsq() As Collection
        '显示单体采购记录
        Dim cn1 As New SqlClient.SqlConnection(myConnection1)
        Dim da1 As New SqlClient.SqlDataAdapter
        Dim ds1 As New DataSet
        Dim dt1 As New DataTable
        cn1.Open()
        Dim sql1 As String = "select bh,DateOn,LX,CK,Employee,BM,Status,Descri from cgsq"
        Dim cmd1 As New SqlClient.SqlCommand(sql1, cn1)
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "cgsq")
        dt1 = ds1.Tables("cgsq")
        cn1.Close()
        CGSQDataGridView.AutoGenerateColumns = True
        CGSQDataGridView.DataSource = dt1
    End Function

    ''' <summary>
    ''' Filters on an exact bh match. If() replaces a Nothing argument with an empty string, so the
    ''' parameter always gets a value.
    ''' </summary>
    Function ShowcgsqByBH(ByVal sBH As String) As Collection
        '显示单体采购记录
        Dim cn1 As New SqlClient.SqlConnection(myConnection1)
        Dim da1 As New SqlClient.SqlDataAdapter
        Dim ds1 As New DataSet
        Dim dt1 As New DataTable
        cn1.Open()
        Dim sql1 As String = "select bh,DateOn,LX,CK,Employee,BM,Status,Descri from cgsq where bh=@bh"
        Dim cmd1 As New SqlClient.SqlCommand(sql1, cn1)
        cmd1.Parameters.AddWithValue("@bh", If(sBH, ""))
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "cgsq")
        dt1 = ds1.Tables("cgsq")
        cn1.Close()
        CGSQDataGridView.AutoGenerateColumns = True
        CGSQDataGridView.DataSource = dt1
    End Function

    ''' <summary>
    ''' The same pattern with the LX column as the filter. An empty result simply leaves the grid
    ''' with no rows.
    ''' </summary>
    Function ShowcgsqByLX(ByVal sLX As String) As Collection
        '显示单体采购记录
        Dim cn1 As New SqlClient.SqlConnection(myConnection1)
        Dim da1 As New SqlClient.SqlDataAdapter
        Dim ds1 As New DataSet
        Dim dt1 As New DataTable
        cn1.Open()
        Dim sql1 As String = "select bh,DateOn,LX,CK,Employee,BM,Status,Descri from cgsq where LX=@lx"
        Dim cmd1 As New SqlClient.SqlCommand(sql1, cn1)
        cmd1.Parameters.AddWithValue("@lx", If(sLX, ""))
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "cgsq")
        dt1 = ds1.Tables("cgsq")
        cn1.Close()
        CGSQDataGridView.AutoGenerateColumns = True
        CGSQDataGridView.DataSource = dt1
    End Function
    ''' <summary>
    ''' The same pattern filtered on CK.
    ''' </summary>
    Function ShowcgsqByCK(ByVal sCK As String) As Collection
        '显示单体采购记录
        Dim cn1 As New SqlClient.SqlConnection(myConnection1)
        Dim da1 As New SqlClient.SqlDataAdapter
        Dim ds1 As New DataSet
        Dim dt1 As New DataTable
        cn1.Open()
        Dim sql1 As String = "select bh,DateOn,LX,CK,Employee,BM,Status,Descri from cgsq where CK=@ck"
        Dim cmd1 As New SqlClient.SqlCommand(sql1, cn1)
        cmd1.Parameters.AddWithValue("@ck", If(sCK, ""))
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "cgsq")
        dt1 = ds1.Tables("cgsq")
        cn1.Close()
        CGSQDataGridView.AutoGenerateColumns = True
        CGSQDataGridView.DataSource = dt1
    End Function
    ''' <summary>
    ''' The same pattern filtered on EMPLOYEE, which is the column selected as Employee.
    ''' </summary>
    Function ShowcgsqByEM(ByVal sEM As String) As Collection
        '显示单体采购记录
        Dim cn1 As New SqlClient.SqlConnection(myConnection1)
        Dim da1 As New SqlClient.SqlDataAdapter
        Dim ds1 As New DataSet
        Dim dt1 As New DataTable
        cn1.Open()
        Dim sql1 As String = "select bh,DateOn,LX,CK,Employee,BM,Status,Descri from cgsq where EMPLOYEE=@em"
        Dim cmd1 As New SqlClient.SqlCommand(sql1, cn1)
        cmd1.Parameters.AddWithValue("@em", If(sEM, ""))
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "cgsq")
        dt1 = ds1.Tables("cgsq")
        cn1.Close()
        CGSQDataGridView.AutoGenerateColumns = True
        CGSQDataGridView.DataSource = dt1
    End Function
    ''' <summary>
    ''' The same pattern filtered on Status. The text has to equal the stored value exactly, for
    ''' example "未审核".
    ''' </summary>
    Function ShowcgsqByStatus(ByVal sStatus As String) As Collection
        '显示单体采购记录
        Dim cn1 As New SqlClient.SqlConnection(myConnection1)
        Dim da1 As New SqlClient.SqlDataAdapter
        Dim ds1 As New DataSet
        Dim dt1 As New DataTable
        cn1.Open()
        Dim sql1 As String = "select bh,DateOn,LX,CK,Employee,BM,Status,Descri from cgsq where Status=@status"
        Dim cmd1 As New SqlClient.SqlCommand(sql1, cn1)
        cmd1.Parameters.AddWithValue("@status", If(sStatus, ""))
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "cgsq")
        dt1 = ds1.Tables("cgsq")
        cn1.Close()
        CGSQDataGridView.AutoGenerateColumns = True
        CGSQDataGridView.DataSource = dt1
    End Function
    ''' <summary>
    ''' The same pattern filtered on BM.
    ''' </summary>
    Function ShowcgsqByBM(ByVal sBM As String) As Collection
        '显示单体采购记录
        Dim cn1 As New SqlClient.SqlConnection(myConnection1)
        Dim da1 As New SqlClient.SqlDataAdapter
        Dim ds1 As New DataSet
        Dim dt1 As New DataTable
        cn1.Open()
        Dim sql1 As String = "select bh,DateOn,LX,CK,Employee,BM,Status,Descri from cgsq where BM=@bm"
        Dim cmd1 As New SqlClient.SqlCommand(sql1, cn1)
        cmd1.Parameters.AddWithValue("@bm", If(sBM, ""))
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "cgsq")
        dt1 = ds1.Tables("cgsq")
        cn1.Close()
        CGSQDataGridView.AutoGenerateColumns = True
        CGSQDataGridView.DataSource = dt1
    End Function

    ''' <summary>
    ''' Marks the inquiry as complete. Only "未审核" is refused, so an approved row, an "已询价" row, or a
    ''' row already in "询价完成" all reach the confirmation and are set to "询价完成".
    ''' </summary>
    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        If CGSQDataGridView.RowCount = 0 Then Exit Sub
        If Trim(CGSQDataGridView.CurrentRow.Cells(6).Value) = "未审核" Then
            Dim ist As Object = MsgBox("该单还未审核。", MsgBoxStyle.Information, "提示")
            Exit Sub
        Else
            ' No is again the default button, so confirming needs an explicit Yes.
            Dim i As Object = MsgBox("您是否确定要完成该项记录的询价", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
            If i = MsgBoxResult.Yes Then
                Dim bh As String = CGSQDataGridView.CurrentRow.Cells(0).Value
                Dim Status As String = "询价完成"
                '定义申请审核事务
                Dim ec1 As New eCommDBCall
                '更新申请审核状态
                ec1.CGSQSH1(bh, Status)
                ec1 = Nothing
                Call Showcgsq()
            Else

                Exit Sub
            End If


        End If
    End Sub
End Class
