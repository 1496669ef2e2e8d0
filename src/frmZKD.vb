' Keeps stock-transfer slips: a header table ZKD, its item lines in ZKDNR, and, once a slip is
' audited, stock rows posted to DQKC and KCZ. The slip number in BHTextBox ties these together.
' Its TextChanged handler reloads the item grid, and audit, un-audit and delete insert or remove
' DQKC, KCZ and KCZNR rows by that number. Adding and editing a header each use a pair of buttons
' that a toolbar button shows, Button1/Button2 for a new slip and Button3/Button4 for an edit;
' they hide again on cancel or after a successful save. While the status text reads "审核", saving
' an edit, deleting the slip and adding or removing item lines are refused until the audit is
' undone.
Imports Microsoft.Office.Interop
Imports System.IO.Path
Imports drabeDex.Module1
Public Class frmZKD

    ''' <summary>
    ''' Turns one permission code into the toolbar buttons it governs and disables them. A button
    ''' can be covered by more than one code, so ToolStripButton4 ends up disabled if either 55 or
    ''' 56 is denied. A code with no case here, such as 57, changes nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 55 '新建 
                ToolStripButton1.Enabled = False
                ToolStripButton4.Enabled = False
                ToolStripButton10.Enabled = False
                ToolStripButton14.Enabled = False
            Case 56 '修改
                ToolStripButton2.Enabled = False
                ToolStripButton4.Enabled = False
                ToolStripButton10.Enabled = False
                ToolStripButton14.Enabled = False
            Case 58 '审核
                ToolStripButton6.Enabled = False
                ToolStripButton7.Enabled = False
            Case 59 '打印
                ToolStripButton3.Enabled = False
            Case 60 '删除
                ToolStripButton8.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Fills DQKC, KCZNR and KCZ into DrabeDexDataSet3 and ZKD into DrabeDexDataSet5, closing each
    ''' adapter's connection right after its fill. ZKDNR is filled only for the number already in
    ''' BHTextBox, the same filter BHTextBox_TextChanged applies later.
    ''' </summary>
    Private Sub frmZKD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DQKCTableAdapter.Fill(Me.DrabeDexDataSet3.DQKC)
        Me.DQKCTableAdapter.Connection.Close()
        Me.KCZNRTableAdapter.Fill(Me.DrabeDexDataSet3.KCZNR)
        Me.KCZNRTableAdapter.Connection.Close()
        Me.KCZTableAdapter.Fill(Me.DrabeDexDataSet3.KCZ)
        Me.KCZTableAdapter.Connection.Close()

        Me.ZKDTableAdapter.Fill(Me.DrabeDexDataSet5.ZKD)
        Me.ZKDTableAdapter.Connection.Close()
        Me.ZKDNRTableAdapter.FillBy(Me.DrabeDexDataSet5.ZKDNR, Me.BHTextBox.Text)
        Me.ZKDNRTableAdapter.Connection.Close()

        ' CCK and RCK both read ShowCK, so the source and target warehouse boxes offer the same
        ' list of names.
        CCK()
        RCK()
        Em()
        BM()
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        Dim i As Integer
        ' Each code from 55 through 60 is tested with TestPower, and a False result disables that
        ' code's buttons through DisableMenu. A button stays enabled unless some denied code
        ' disables it.
        For i = 55 To 60
            If Not (TestPower(i)) Then
                DisableMenu(i)
            End If
        Next

    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmZKDNRA.Show()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmZKDNRM.Show()
    End Sub
    ''' <summary>
    ''' Rebuilds the source warehouse list from scratch, adding the MC value of each element ShowCK
    ''' returns, in the collection's order.
    ''' </summary>
    Sub CCK()
        CCKComboBox.Items.Clear()
        Dim rc As New eCommDBCall
        Dim cc As Collection
        cc = rc.ShowCK()
        Dim RC2 As CK
        For Each RC2 In cc
            CCKComboBox.Items.Add(RC2.MC)
        Next
    End Sub
    ''' <summary>
    ''' Same as CCK, filling the target warehouse list from its own call to ShowCK.
    ''' </summary>
    Sub RCK()
        RCKComboBox.Items.Clear()
        Dim rc As New eCommDBCall
        Dim cc As Collection
        cc = rc.ShowCK()
        Dim RC2 As CK
        For Each RC2 In cc
            RCKComboBox.Items.Add(RC2.MC)
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the handler list from the EmployeeName of each element ShowEmployee returns.
    ''' </summary>
    Sub Em()
        JBRComboBox.Items.Clear()

        Dim rc As New eCommDBCall
        Dim cc As Collection
        cc = rc.ShowEmployee()
        Dim RC2 As Employee
        For Each RC2 In cc
            JBRComboBox.Items.Add(RC2.EmployeeName)
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the department list from the MC value of each element ShowBM returns.
    ''' </summary>
    Sub BM()
        BMComboBox.Items.Clear()
        Dim rc As New eCommDBCall
        Dim cc As Collection
        cc = rc.ShowBM()
        Dim RC2 As BM
        For Each RC2 In cc
            BMComboBox.Items.Add(RC2.MC)
        Next
    End Sub
    
    ''' <summary>
    ''' Blanks the header fields before a new slip is typed in. DateOnDateTimePicker is not touched
    ''' here, which is why the new-slip button sets the date itself. Blanking BHTextBox fires
    ''' BHTextBox_TextChanged, so the item grid is refilled for an empty number.
    ''' </summary>
    Private Sub QK()
        BHTextBox.Text = ""
        ZKDIDTextBox.Text = ""

        CCKComboBox.Text = ""
        LXComboBox.Text = ""
        RCKComboBox.Text = ""
        StatusTextBox.Text = ""
        JBRComboBox.Text = ""
        BMComboBox.Text = ""
        DescriTextBox.Text = ""
    End Sub
    ''' <summary>
    ''' Starts a new slip. It shows the add pair Button1/Button2 and hides the edit pair
    ''' Button3/Button4, so only one save path is visible at a time.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
        ' Today has no time part, so a new slip's date is midnight of the current day until the
        ' user changes it.
        DateOnDateTimePicker.Value = Today
        ' QK has to run before the number is generated, because it blanks BHTextBox and would
        ' otherwise wipe out the new number.
        QK()
        ' The date parts are joined with zero padding. For example, 2011-01-05 03:04:09 gives
        ' ZKD20110105030409. Setting this text fires BHTextBox_TextChanged, which reloads the item
        ' lines for the new number.
        BHTextBox.Text = "ZKD" & Date.Now.ToString("yyyyMMddHHmmss")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (BHTextBox.Text = "") Then
            MsgBox("单号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If (LXComboBox.Text = "") Then
            MsgBox("入库类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If (CCKComboBox.Text = "") Then
            MsgBox("转出仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If (RCKComboBox.Text = "") Then
            MsgBox("转入仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
      
        If (JBRComboBox.Text = "") Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If (BMComboBox.Text = "") Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try '异常处理
            '添加新的记录
            Me.ZKDTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CCKComboBox.Text, RCKComboBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text)
            '更新数据网格视图控件中显示的数据
            Me.ZKDTableAdapter.Fill(Me.DrabeDexDataSet5.ZKD)
            Me.ZKDTableAdapter.Connection.Close()
        Catch err As DBConcurrencyException
            MsgBox(err.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try

        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button1.Visible = False
        Button2.Visible = False
        '更新数据网格视图控件中显示的数据
        Me.ZKDTableAdapter.Fill(Me.DrabeDexDataSet5.ZKD)
        Me.ZKDTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Close()
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (BHTextBox.Text = "") Then
            MsgBox("单号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If (LXComboBox.Text = "") Then
            MsgBox("转库类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If (CCKComboBox.Text = "") Then
            MsgBox("转出仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If (RCKComboBox.Text = "") Then
            MsgBox("转入仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
     
        If (JBRComboBox.Text = "") Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If (BMComboBox.Text = "") Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try '异常处理
            '修改记录
            Me.ZKDTableAdapter.UpdateQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CCKComboBox.Text, RCKComboBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, ZKDIDTextBox.Text)
            '更新数据网格视图控件中显示的数据
            Me.ZKDTableAdapter.Fill(Me.DrabeDexDataSet5.ZKD)
            Me.ZKDTableAdapter.Connection.Close()
        Catch err As DBConcurrencyException
            MsgBox(err.Message, MsgBoxStyle.Exclamation, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
        End Try

        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Button3.Visible = False
        Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Deletes the slip and everything keyed to it. That is the header by ZKDIDTextBox, each item
    ''' line by the value in its first cell, and then the DQKC, KCZ and KCZNR rows stored under the
    ''' slip number. It is refused when no ID is shown or while the status is "审核".
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If (ZKDIDTextBox.Text = "") Then '空值判断                
            Dim Str3 As String = "内容为空！删除无法进行。"
            MsgBox(Str3, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需删除请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Dim ctrl1 As Object
        ' DefaultButton2 makes No the default, so pressing Enter on this prompt leaves the data
        ' untouched. Nothing is written unless Yes is chosen.
        ctrl1 = MsgBox("您是否确定要删除该项记录", _
           MsgBoxStyle.YesNo _
           Or MsgBoxStyle.Critical _
           Or MsgBoxStyle.DefaultButton2, "提示")
        If ctrl1 = MsgBoxResult.Yes Then
            '删除一条记录
            Me.ZKDTableAdapter.DeleteQuery(ZKDIDTextBox.Text)
            ' IsNewRow skips the grid's blank entry row, which holds no item value in cell 0 to
            ' delete by.
            For Each r As DataGridViewRow In ZKDNRDataGridView.Rows
                If Not r.IsNewRow Then Me.ZKDNRTableAdapter.DeleteQuery(r.Cells(0).Value.ToString)
            Next
            ' These deletes go by slip number rather than by ID, because audit posts its KCZ and
            ' DQKC rows under BHTextBox.Text.
            Me.DQKCTableAdapter.DeleteQuery(BHTextBox.Text)
            Me.KCZTableAdapter.DeleteQuery(BHTextBox.Text)
            Me.KCZNRTableAdapter.DeleteQuery(BHTextBox.Text)
            '更新数据网格视图控件中显示的数据
            Me.ZKDTableAdapter.Fill(Me.DrabeDexDataSet5.ZKD)
            Me.ZKDTableAdapter.Connection.Close()
        Else '不执行操作    
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Audits the shown slip after confirmation. It posts two KCZ rows, then two DQKC rows for each
    ''' item line, all under the slip number. Then it passes "审核" and the slip ID to SH and reloads
    ''' the slip list. It is refused when no ID is shown or the status already reads "审核", so this
    ''' button cannot post the same slip twice.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If (ZKDIDTextBox.Text = "") Then '空值判断                
            Dim Str3 As String = "内容为空！审核无法进行。"
            MsgBox(Str3, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，不能重复审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Dim ctrl1 As Object
        ctrl1 = MsgBox("您是否确定要审核该项记录", _
           MsgBoxStyle.YesNo _
           Or MsgBoxStyle.Critical _
           Or MsgBoxStyle.DefaultButton2, "提示")
        If ctrl1 = MsgBoxResult.Yes Then

            '记录仓库转出、转入
            KCZTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CCKComboBox.Text, "", JBRComboBox.Text, BMComboBox.Text, "转出")
            KCZTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, RCKComboBox.Text, "", JBRComboBox.Text, BMComboBox.Text, "转入")

            '单据内容
            Dim MC, MC2, SL, Price, gg As String
            Dim i As Integer
            ' Item cells are read by column index, with 2 giving MC, 4 the quantity SL and 5 the
            ' Price. Reordering the grid's columns therefore changes what is posted.
            For i = 0 To ZKDNRDataGridView.RowCount - 1
                MC = ZKDNRDataGridView.Rows.Item(i).Cells(2).Value
                MC2 = ZKDNRDataGridView.Rows.Item(i).Cells(3).Value
                ' SL and Price are Strings, so -SL and Price * SL depend on Visual Basic
                ' converting them to numbers at run time. A value that cannot be read as a number
                ' raises an exception inside the loop, and rows inserted before it stay in place.
                SL = ZKDNRDataGridView.Rows.Item(i).Cells(4).Value
                Price = ZKDNRDataGridView.Rows.Item(i).Cells(5).Value
                gg = Convert.ToString(ZKDNRDataGridView.Rows.Item(i).Cells(6).Value)
                Dim JLDW As String
                JLDW = Convert.ToString(ZKDNRDataGridView.Rows.Item(i).Cells(7).Value)
                Dim Descri As String
                Descri = Convert.ToString(ZKDNRDataGridView.Rows.Item(i).Cells(8).Value)
                Debug.Print(Price)
                ' Each item line posts two stock rows under this slip number: the quantity is
                ' taken out of the source warehouse and the same quantity is added to the target
                ' warehouse, the amount taking the quantity's sign. For example, SL 5 and Price 2.5
                ' give -5 and -12.5 for the source warehouse, and 5 and 12.5 for the target
                ' warehouse. The rows are dated Today, not with the slip's DateOn.
                DQKCTableAdapter.InsertQuery(BHTextBox.Text, MC, Price, -SL, Price * -SL, Today, CCKComboBox.Text)
                DQKCTableAdapter.InsertQuery(BHTextBox.Text, MC, Price, SL, Price * SL, Today, RCKComboBox.Text)

            Next

            ZKDTableAdapter.SH("审核", ZKDIDTextBox.Text)
            '更新数据网格视图控件中显示的数据
            Me.ZKDTableAdapter.Fill(Me.DrabeDexDataSet5.ZKD)
            Me.ZKDTableAdapter.Connection.Close()
        Else '不执行操作    
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Reverses an audit after confirmation. It passes "未审核" with the slip ID to SH, then deletes
    ''' the DQKC, KCZ and KCZNR rows under the slip number, which removes the stock rows the audit
    ''' posted. Only a trimmed status of exactly "未审核" stops it, so any other status, blank
    ''' included, goes ahead.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If (ZKDIDTextBox.Text = "") Then '空值判断                
            Dim Str3 As String = "内容为空！撤销审核无法进行。"
            MsgBox(Str3, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If Trim(StatusTextBox.Text) = "未审核" Then
            MsgBox("该单当前未审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Dim ctrl1 As Object
        ctrl1 = MsgBox("您是否确定要撤销审核该项记录", _
           MsgBoxStyle.YesNo _
           Or MsgBoxStyle.Critical _
           Or MsgBoxStyle.DefaultButton2, "提示")
        If ctrl1 = MsgBoxResult.Yes Then

            ZKDTableAdapter.SH("未审核", ZKDIDTextBox.Text)

            ' Only rows stored under the slip number are removed here. The ZKD header and its
            ' ZKDNR item lines are kept, so the slip can be edited and audited again.
            Me.DQKCTableAdapter.DeleteQuery(BHTextBox.Text)
            Me.KCZTableAdapter.DeleteQuery(BHTextBox.Text)
            Me.KCZNRTableAdapter.DeleteQuery(BHTextBox.Text)
            '更新数据网格视图控件中显示的数据
            Me.ZKDTableAdapter.Fill(Me.DrabeDexDataSet5.ZKD)
            Me.ZKDTableAdapter.Connection.Close()
        Else '不执行操作    
            Exit Sub
        End If
    End Sub
    

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (ZKDNRDataGridView.CurrentCell.Value.ToString = "") Then '空值判断                
            Dim Str3 As String = "内容为空！删除无法进行。"
            MsgBox(Str3, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Dim ctrl1 As Object
        ctrl1 = MsgBox("您是否确定要删除该项记录", _
           MsgBoxStyle.YesNo _
           Or MsgBoxStyle.Critical _
           Or MsgBoxStyle.DefaultButton2, "提示")
        If ctrl1 = MsgBoxResult.Yes Then
            '删除一条记录
            Me.ZKDNRTableAdapter.DeleteQuery(ZKDNRDataGridView.CurrentCell.Value.ToString)
            '更新数据网格视图控件中显示的数据
            Me.ZKDNRTableAdapter.FillBy(Me.DrabeDexDataSet5.ZKDNR, BHTextBox.Text)
            Me.ZKDTableAdapter.Connection.Close()
        Else '不执行操作    
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Enters edit mode by showing the edit pair Button3/Button4 and hiding the add pair, unless
    ''' the status is "审核". The update itself is done by Button3_Click_1.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，不能重复审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Button3.Visible = True
        Button4.Visible = True
        Button1.Visible = False
        Button2.Visible = False

    End Sub

    ''' <summary>
    ''' Prints ZKDDataGridView, the slip list rather than the item grid, centred and under the title
    ''' set on DgVprint1 before Print is called.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "转库单明细表" '主标题内容
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.printdataGridViewDirect
        Me.DgVprint1.Print(ZKDDataGridView, False)
    End Sub

    Private Sub ZKDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ZKDNRDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Stripes the item grid by row index. Rows 0, 2, 4… get AntiqueWhite and rows 1, 3, 5… get
    ''' PowderBlue, worked out each time a cell is formatted.
    ''' </summary>
    Private Sub ZKDNRDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles ZKDNRDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else : e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ZKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ZKDDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Applies the same even/odd striping to the slip list.
    ''' </summary>
    Private Sub ZKDDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles ZKDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else : e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Refused while the status is "审核", because audit has already turned the item lines into DQKC
    ''' rows. Otherwise it opens frmZKDNRA.
    ''' </summary>
    Private Sub ToolStripButton4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需新增请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        frmZKDNRA.Show()
    End Sub

    ''' <summary>
    ''' Keeps the item grid in step with the slip number. Any change to BHTextBox, whether typed in,
    ''' generated for a new slip or blanked by QK, refills ZKDNR for that number.
    ''' </summary>
    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        Me.ZKDNRTableAdapter.FillBy(Me.DrabeDexDataSet5.ZKDNR, Me.BHTextBox.Text)
    End Sub

    ''' <summary>
    ''' Saves a new slip header. The six required fields are checked in a fixed order, and the first
    ''' empty one stops the save with its own message. DescriTextBox may be left empty, and no ID is
    ''' passed to InsertQuery.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If (BHTextBox.Text = "") Then
            MsgBox("单号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If (LXComboBox.Text = "") Then

            MsgBox("转库类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If (CCKComboBox.Text = "") Then
            MsgBox("转出仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If (RCKComboBox.Text = "") Then
            MsgBox("转入仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
       
        If (JBRComboBox.Text = "") Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If (BMComboBox.Text = "") Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' On any exception the message is shown and the handler exits, so the success message and
        ' hiding the add pair happen only after both the insert and the reload succeed.
        ' DBConcurrencyException must come before Exception because the first matching Catch wins.
        Try '异常处理
            '添加新的记录
            Me.ZKDTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CCKComboBox.Text, RCKComboBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text)
            '更新数据网格视图控件中显示的数据
            Me.ZKDTableAdapter.Fill(Me.DrabeDexDataSet5.ZKD)
            Me.ZKDTableAdapter.Connection.Close()
        Catch err As DBConcurrencyException
            MsgBox(err.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try

        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Button1.Visible = False
        Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Cancels a new slip by hiding the add pair and reloading the full slip list, which drops the
    ''' half-entered header from view.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button1.Visible = False
        Button2.Visible = False
        '更新数据网格视图控件中显示的数据
        Me.ZKDTableAdapter.Fill(Me.DrabeDexDataSet5.ZKD)
        Me.ZKDTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Saves edits to the shown header. It is refused while the status is "审核", then runs the same
    ''' six checks as adding. UpdateQuery then gets ZKDIDTextBox.Text as its last argument to choose
    ''' the row.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If (BHTextBox.Text = "") Then
            MsgBox("单号不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If (LXComboBox.Text = "") Then
            MsgBox("转库类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If (CCKComboBox.Text = "") Then
            MsgBox("转出仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If (RCKComboBox.Text = "") Then
            MsgBox("转入仓库不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
     
        If (JBRComboBox.Text = "") Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If (BMComboBox.Text = "") Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try '异常处理
            '修改记录
            Me.ZKDTableAdapter.UpdateQuery(BHTextBox.Text, DateOnDateTimePicker.Value, LXComboBox.Text, CCKComboBox.Text, RCKComboBox.Text, JBRComboBox.Text, BMComboBox.Text, DescriTextBox.Text, ZKDIDTextBox.Text)
            '更新数据网格视图控件中显示的数据
            Me.ZKDTableAdapter.Fill(Me.DrabeDexDataSet5.ZKD)
            Me.ZKDTableAdapter.Connection.Close()
        Catch err As DBConcurrencyException
            MsgBox(err.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try

        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Button3.Visible = False
        Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Cancels an edit by hiding the edit pair and refilling ZKD with FillBy on the current slip
    ''' number. That is the query the "转库单编号" search uses, so afterwards the list holds what that
    ''' query returns for this number, not every slip.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Button3.Visible = False
        Button4.Visible = False
        '更新数据网格视图控件中显示的数据
        Me.ZKDTableAdapter.FillBy(Me.DrabeDexDataSet5.ZKD, Me.BHTextBox.Text)
    End Sub

    ''' <summary>
    ''' Refused while the status is "审核", for the same reason as adding a line; otherwise it opens
    ''' frmZKDNRM.
    ''' </summary>
    Private Sub ToolStripButton10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需新增请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        frmZKDNRM.Show()
    End Sub

    ''' <summary>
    ''' Deletes the item line under the current row, then refills the item grid for the slip number.
    ''' It is refused while the status is "审核" or when the grid has no rows.
    ''' </summary>
    Private Sub ToolStripButton14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click

        If Trim(StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需新增请先撤销审核。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If (ZKDNRDataGridView.RowCount = 0) Then '空值判断                
            Dim Str3 As String = "内容为空！删除无法进行。"
            MsgBox(Str3, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Dim ctrl1 As Object
        ctrl1 = MsgBox("您是否确定要删除该项记录", _
           MsgBoxStyle.YesNo _
           Or MsgBoxStyle.Critical _
           Or MsgBoxStyle.DefaultButton2, "提示")
        If ctrl1 = MsgBoxResult.Yes Then
            '删除一条记录
            Me.ZKDNRTableAdapter.DeleteQuery(ZKDNRDataGridView.CurrentRow.Cells(0).Value.ToString)
            '更新数据网格视图控件中显示的数据
            Me.ZKDNRTableAdapter.FillBy(Me.DrabeDexDataSet5.ZKDNR, Me.BHTextBox.Text)
            Me.ZKDTableAdapter.Connection.Close()
        Else '不执行操作    
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Filters the slip list by the field named in ToolStripComboBox1, compared as exact text. The
    ''' Ifs are independent, but the literals differ, so at most one matches. "显示全部" reloads
    ''' everything whatever the search box holds. The other choices do nothing when the box is
    ''' empty, and an unknown choice leaves the list as it was.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click


        If ToolStripComboBox1.Text = "显示全部" Then
            Me.ZKDTableAdapter.Fill(Me.DrabeDexDataSet5.ZKD)
            Me.ZKDTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "转库单编号" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.ZKDTableAdapter.FillBy(Me.DrabeDexDataSet5.ZKD, ToolStripTextBox1.Text)
                Me.ZKDTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "转库类型" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.ZKDTableAdapter.FillByLX(Me.DrabeDexDataSet5.ZKD, ToolStripTextBox1.Text)
                Me.ZKDTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "转出仓库" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.ZKDTableAdapter.FillByCCK(Me.DrabeDexDataSet5.ZKD, ToolStripTextBox1.Text)
                Me.ZKDTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "转入仓库" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.ZKDTableAdapter.FillByRCK(Me.DrabeDexDataSet5.ZKD, ToolStripTextBox1.Text)
                Me.ZKDTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "状态" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.ZKDTableAdapter.FillBySTATUS(Me.DrabeDexDataSet5.ZKD, ToolStripTextBox1.Text)
                Me.ZKDTableAdapter.Connection.Close()
            End If
        End If

        

        If ToolStripComboBox1.Text = "经办人" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.ZKDTableAdapter.FillByJBR(Me.DrabeDexDataSet5.ZKD, ToolStripTextBox1.Text)
                Me.ZKDTableAdapter.Connection.Close()
            End If
        End If

        If ToolStripComboBox1.Text = "部门" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.ZKDTableAdapter.FillByBM(Me.DrabeDexDataSet5.ZKD, ToolStripTextBox1.Text)
                Me.ZKDTableAdapter.Connection.Close()
            End If
        End If

        ' A time search first requires ToolStripTextBox1 to parse as a date. An empty box fails
        ' the parse too and gets the format message. The queries receive the box's text, not the
        ' parsed value t.
        If ToolStripComboBox1.Text = "转库时间" Then

            Dim t As Date
            If (Date.TryParse(ToolStripTextBox1.Text, t)) Then

            Else
                MessageBox.Show("时间格式错误 ")
                ToolStripTextBox1.Focus()
                Exit Sub
            End If

            If ToolStripTextBox1.Text <> "" Then
                ' ToolStripComboBox2 picks the comparison, one fill method per operator. Any other
                ' operator text, blank included, runs no query, so the list keeps its previous
                ' rows.
                If ToolStripComboBox2.Text = "=" Then
                    Me.ZKDTableAdapter.FillBySJ(Me.DrabeDexDataSet5.ZKD, ToolStripTextBox1.Text)
                    Me.ZKDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = ">" Then
                    Me.ZKDTableAdapter.FillBySJD(Me.DrabeDexDataSet5.ZKD, ToolStripTextBox1.Text)
                    Me.ZKDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = "<" Then
                    Me.ZKDTableAdapter.FillBySJX(Me.DrabeDexDataSet5.ZKD, ToolStripTextBox1.Text)
                    Me.ZKDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = "<=" Then
                    Me.ZKDTableAdapter.FillBySJXD(Me.DrabeDexDataSet5.ZKD, ToolStripTextBox1.Text)
                    Me.ZKDTableAdapter.Connection.Close()
                End If
                If ToolStripComboBox2.Text = ">=" Then
                    Me.ZKDTableAdapter.FillBySJDD(Me.DrabeDexDataSet5.ZKD, ToolStripTextBox1.Text)
                    Me.ZKDTableAdapter.Connection.Close()
                End If
                
            End If
        End If
    End Sub
End Class
