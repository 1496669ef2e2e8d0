Imports System.Data.SqlClient
Public Class frmCGXJ
    Private PowerS As String


    Public Function toKey(ByVal ID) As String
        toKey = "e" & CStr(ID)
    End Function
    Public Function TestPower(ByVal PowerId As Integer) As Boolean

        ' InStr returns 0 when the pattern is absent, and Nothing compares as 0 for an Integer, so
        ' any match position counts as granted. Wrapping the id in commas keeps 1 from matching
        ' inside 12, which means PowerS needs a leading and trailing comma: for ",7,9,", ids 7 and
        ' 9 pass and 8 fails. While PowerS is still unset, InStr treats it as empty and the result
        ' is False.
        If InStr(1, PowerS, "," & PowerId & ",", CompareMethod.Text) > Nothing Then
            TestPower = True
        Else
            TestPower = False
        End If
    End Function
    ''' <summary>
    ''' Loads the permission list for the given user name into PowerS. If the collection holds
    ''' several employees, the last one's Powers wins; if it is empty, PowerS keeps its previous
    ''' value.
    ''' </summary>
    Public Sub GetPo(ByVal sUserN As String)
        Dim o As New eCommDBCall
        Dim objClt As Collection
        objClt = o.GetPowerS(sUserN)
        For Each emp As Employee In objClt
            PowerS = emp.Powers
        Next

    End Sub
    ''' <summary>
    ''' Maps a permission id to the toolbar buttons it guards. Id 10 covers both the audit (6) and
    ''' revoke-audit (7) buttons, and id 9 disables nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 7
                ToolStripButton1.Enabled = False
            Case 8
                ToolStripButton2.Enabled = False
            Case 9

            Case 10
                ToolStripButton6.Enabled = False
                ToolStripButton7.Enabled = False

            Case 11
                ToolStripButton3.Enabled = False
            Case 12
                ToolStripButton8.Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' Clears the list and reloads every record from ShowCGXJ. Each row's key comes from toKey(ID)
    ''' and its text is BH, followed by nine sub-items in a fixed order. Other handlers read these
    ''' by index (6 is the status, and the export reads 1 to 9), so reordering the inserts shifts
    ''' those reads too.
    ''' </summary>
    Sub CGXJSerach()
        Dim num As Integer = 0
        lstCGXJ.Items.Clear()
        Dim oO As New eCommDBCall
        Dim objClt As Collection
        objClt = oO.ShowCGXJ
        Dim itmGroupXXX As CGXJD
        For Each itmGroupXXX In objClt
            ' The row is then fetched back by key, which returns the first item holding that key,
            ' so record IDs are expected to be unique within one load.
            lstCGXJ.Items.Add(toKey(itmGroupXXX.ID), CStr(itmGroupXXX.BH), "")
            With lstCGXJ.Items(toKey(itmGroupXXX.ID))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.DateOn)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.DateOff)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.GYS)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(4, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.BM)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(5, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.Employee)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(6, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.Status)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(7, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.SHR)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(8, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.GLDD)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(9, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.Descri)))

                ' num counts rows in load order, so even rows get one colour and odd rows the
                ' other. The colours stay attached to the items when the list is later re-sorted.
                If num Mod 2 = 0 Then
                    lstCGXJ.Items(toKey(itmGroupXXX.ID)).BackColor = Color.AntiqueWhite
                Else
                    lstCGXJ.Items(toKey(itmGroupXXX.ID)).BackColor = Color.PowderBlue
                End If

            End With
            num = num + 1

        Next


    End Sub
    ''' <summary>
    ''' Same row layout and colouring as CGXJSerach, but the rows come from ShowCGXJByWN using the
    ''' SQL text built in ToolStripButton5_Click.
    ''' </summary>
    Sub CGXJSerachWN(ByVal sStr As String)
        Dim num As Integer = 0
        lstCGXJ.Items.Clear()
        Dim oO As New eCommDBCall
        Dim objClt As Collection
        objClt = oO.ShowCGXJByWN(sStr)
        Dim itmGroupXXX As CGXJD
        For Each itmGroupXXX In objClt
            lstCGXJ.Items.Add(toKey(itmGroupXXX.ID), CStr(itmGroupXXX.BH), "")
            With lstCGXJ.Items(toKey(itmGroupXXX.ID))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.DateOn)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.DateOff)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.GYS)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(4, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.BM)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(5, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.Employee)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(6, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.Status)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(7, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.SHR)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(8, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.GLDD)))
                lstCGXJ.Items(toKey(itmGroupXXX.ID)).SubItems.Insert(9, New ListViewItem.ListViewSubItem(Nothing, CStr(itmGroupXXX.Descri)))


                If num Mod 2 = 0 Then
                    lstCGXJ.Items(toKey(itmGroupXXX.ID)).BackColor = Color.AntiqueWhite
                Else
                    lstCGXJ.Items(toKey(itmGroupXXX.ID)).BackColor = Color.PowderBlue
                End If

            End With
            num = num + 1

        Next


    End Sub
    Private Sub lstCGXJ_Click(sender As System.Object, e As System.EventArgs) Handles lstCGXJ.Click


    End Sub

    ''' <summary>
    ''' Setting ListViewItemSorter sorts the list at once, ascending, by the clicked column's text.
    ''' Dates and numbers are therefore ordered as strings, and clicking the same column again does
    ''' not reverse the order.
    ''' </summary>
    Private Sub lstCGXJ_ColumnClick(sender As Object, e As System.Windows.Forms.ColumnClickEventArgs) Handles lstCGXJ.ColumnClick
        Dim sort As New ListViewItemComparer(e.Column)
        Me.lstCGXJ.ListViewItemSorter = sort

    End Sub

    ''' <summary>
    ''' Opens the edit form only when a row has focus; otherwise the user is told to pick a row.
    ''' </summary>
    Private Sub lstCGXJ_DoubleClick(sender As Object, e As System.EventArgs) Handles lstCGXJ.DoubleClick

        If Me.lstCGXJ.FocusedItem IsNot Nothing Then
            frmCGXJM.Show()
        Else
            Dim bId As Object
            bId = MsgBox("请选择需要修改的内容", MsgBoxStyle.Information, "提示")
        End If
    End Sub

    Private Sub lstCGXJ_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles lstCGXJ.SelectedIndexChanged


    End Sub

    ''' <summary>
    ''' The list is filled before permissions are checked. GetPo has to run before the TestPower
    ''' loop, because TestPower reads the PowerS it sets. The user name is taken from the main
    ''' form's status label text.
    ''' </summary>
    Private Sub frmCGXJ_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        CGXJSerach()
        GetPo(frmMain.ToolStripStatusLabel5.Text)

        ' Ids 7 to 12 are the only ones DisableMenu acts on. A button stays enabled unless its id
        ' is missing from the user's permission list.
        For k As Integer = 7 To 12
            If TestPower(k) = False Then
                DisableMenu(k)
            End If
        Next
    End Sub

    Private Sub frmCGXJ_SizeChanged(sender As Object, e As System.EventArgs) Handles MyBase.SizeChanged

    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        frmCGXJA.Show()


    End Sub

    ''' <summary>
    ''' Sub-item 6 is the status column. The two messages are informational, and the edit form opens
    ''' for any focused row whatever its status.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        Dim x As Object
        If Me.lstCGXJ.FocusedItem IsNot Nothing Then
            If (Trim(Me.lstCGXJ.FocusedItem.SubItems.Item(6).Text) = "审核") Then
                x = MsgBox("该单已经审核，如需修改请撤销审核。", MsgBoxStyle.Information, "提示")
            End If
            If (Trim(Me.lstCGXJ.FocusedItem.SubItems.Item(6).Text) = "已定") Then
                x = MsgBox("该单已经审核。", MsgBoxStyle.Information, "提示")
            End If
            frmCGXJM.Show()
        Else
            x = MsgBox("请选择需要修改的内容", MsgBoxStyle.Information, "提示")
        End If


    End Sub
    ''' <summary>
    ''' Inverse of toKey: Mid from position 2 drops the leading "e", so "e42" gives "42".
    ''' </summary>
    Function fromKey(ByRef Key As String)
        fromKey = Mid(Key, 2)
    End Function
    ''' <summary>
    ''' Exports the rows currently shown, in their displayed order, to a new Excel workbook through
    ''' late-bound COM automation. This needs Excel installed, since CreateObject fails without it.
    ''' </summary>
    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
        Dim sss As New SaveFileDialog
        sss.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        sss.FileName = "采购询价表"
        sss.Filter = "所有文件 (*.*)|*.*|Excel 文件 (*.xls)|*.xls"
        If sss.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim path As String = sss.FileName
            Dim cout As Single = 0
            Dim mod1 As Object = CreateObject("Excel.Application")
            Dim mbx As Object = Nothing
            Dim msu As Object = Nothing
            Dim i As Integer
10:
            mbx = mod1.Workbooks.Add
            msu = mbx.Worksheets("sheet1")
            ' Data starts at row 2 so that row 1 can hold the headers written after the loop.
            ' Column A gets the zero-based row index, so the first item lands in row 2 with A2 =
            ' 0, and columns B to K take the item text and sub-items 1 to 9.
            For i = 0 To lstCGXJ.Items.Count - 1

                '表格总量 
                mod1.Range("a" & i + 2).Value = i '2017-06-21 修改 
                mod1.Range("b" & i + 2).Value = Me.lstCGXJ.Items(i).Text
                mod1.Range("c" & i + 2).Value = Me.lstCGXJ.Items(i).SubItems(1).Text
                mod1.Range("d" & i + 2).Value = Me.lstCGXJ.Items(i).SubItems(2).Text
                mod1.Range("e" & i + 2).Value = Me.lstCGXJ.Items(i).SubItems(3).Text
                mod1.Range("f" & i + 2).Value = Me.lstCGXJ.Items(i).SubItems(4).Text
                mod1.Range("g" & i + 2).Value = Me.lstCGXJ.Items(i).SubItems(5).Text
                mod1.Range("h" & i + 2).Value = Me.lstCGXJ.Items(i).SubItems(6).Text
                mod1.Range("i" & i + 2).Value = Me.lstCGXJ.Items(i).SubItems(7).Text
                mod1.Range("j" & i + 2).Value = Me.lstCGXJ.Items(i).SubItems(8).Text
                mod1.Range("k" & i + 2).Value = Me.lstCGXJ.Items(i).SubItems(9).Text

            Next
            mod1.Range("a1").Value = "编号"
            mod1.Range("b1").Value = "询价单编号"
            mod1.Range("c1").Value = "询价时间"
            mod1.Range("d1").Value = "截止时间"
            mod1.Range("e1").Value = "供货商"
            mod1.Range("f1").Value = "部门"
            mod1.Range("g1").Value = "经办人"
            mod1.Range("h1").Value = "状态"
            mod1.Range("i1").Value = "审核人"
            mod1.Range("j1").Value = "关联采购申请单"
            mod1.Range("k1").Value = "备注"

            ' SaveAs writes to the chosen path, and Quit then closes the Excel instance that
            ' CreateObject started.
            mbx.SaveAs(path)
            mod1.Quit()
        Else


        End If

    End Sub

    ''' <summary>
    ''' Deletes the focused record after checking its status and asking for confirmation. Records
    ''' whose status is 审核 or 已定 are refused before any prompt is shown.
    ''' </summary>
    Private Sub ToolStripButton8_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton8.Click
        Dim XX, xx2 As Object

        If Me.lstCGXJ.FocusedItem IsNot Nothing Then
            If (Trim(Me.lstCGXJ.FocusedItem.SubItems.Item(6).Text) = "审核") Then
                xx2 = MsgBox("该单已经审核，如需删除请撤销审核。", MsgBoxStyle.Information, "提示")
                Exit Sub
            End If
            If (Trim(Me.lstCGXJ.FocusedItem.SubItems.Item(6).Text) = "已定") Then
                xx2 = MsgBox("该单已经审核。", MsgBoxStyle.Information, "提示")
                Exit Sub
            End If
            '2017-06-21 添加
            XX = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
            If XX = MsgBoxResult.Yes Then
                ' The primary key is recovered from the item's key ("e" + ID). The header row is
                ' deleted by that key, while the detail rows and the table-adapter rows are
                ' deleted by the record number (BH).
                Dim ss As Integer = fromKey(Me.lstCGXJ.FocusedItem.Name) '抽取主键
                Dim bh As String = Me.lstCGXJ.FocusedItem.Text '采购询价编号

                Dim o As New eCommDBCall
                o.DeleteCGXJ(CStr(ss))
                o.DeleteCGXJNRByGLDD(bh)
                XJDYDDTableAdapter.DeleteQueryBH(bh)
                o = Nothing
            Else
                ' Cancelling leaves through Exit Sub and skips the reload below. When no row is
                ' focused, the message is shown and the list is still reloaded.
                Exit Sub
            End If
        Else
            xx2 = MsgBox("内容为空", MsgBoxStyle.Information, "提示")
        End If
        CGXJSerach()
    End Sub

    Private Sub ToolStripButton9_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Audit starts only for a record that is neither 审核 nor 已定, and only after a confirmation that
    ''' defaults to "No". The audit itself happens in frmXJSH.
    ''' </summary>
    Private Sub ToolStripButton6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton6.Click
        Dim XX, Xx1 As Object
        If Me.lstCGXJ.FocusedItem IsNot Nothing Then
            If (Trim(Me.lstCGXJ.FocusedItem.SubItems.Item(6).Text) = "审核") Then
                Xx1 = MsgBox("该单已经审核。", MsgBoxStyle.Information, "提示")
            ElseIf (Trim(Me.lstCGXJ.FocusedItem.SubItems.Item(6).Text) = "已定") Then
                Xx1 = MsgBox("该单已经审核。", MsgBoxStyle.Information, "提示")
            Else

                XX = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
                If XX = MsgBoxResult.Yes Then

                    Dim ss As Integer = fromKey(Me.lstCGXJ.FocusedItem.Name) '抽取主键
                    frmXJSH.Show()
                Else
                    Exit Sub
                End If
            End If
        Else

        End If

    End Sub

    ''' <summary>
    ''' Revoking an audit is refused for 未审核 and 已定 records, so it proceeds only for other statuses
    ''' such as 审核. It then opens the same frmXJSH form used for auditing.
    ''' </summary>
    Private Sub ToolStripButton7_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton7.Click
        Dim XX As Object, Xx1 As Boolean
        If Me.lstCGXJ.FocusedItem IsNot Nothing Then
            If (Trim(Me.lstCGXJ.FocusedItem.SubItems.Item(6).Text) = "未审核") Then
                Xx1 = MsgBox("该单未审核。", MsgBoxStyle.Information, "提示")
            ElseIf (Trim(Me.lstCGXJ.FocusedItem.SubItems.Item(6).Text) = "已定") Then
                Xx1 = MsgBox("该单已经已定。", MsgBoxStyle.Information, "提示")
            Else

                XX = MsgBox("您是否确定要撤销该项记录的审核", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
                If XX = MsgBoxResult.Yes Then

                    Dim ss As Integer = fromKey(Me.lstCGXJ.FocusedItem.Name) '抽取主键
                    frmXJSH.Show()
                Else
                    Exit Sub
                End If
            End If
        Else

        End If

    End Sub

    ''' <summary>
    ''' Builds a query from the field chosen in ToolStripComboBox1 and the text in
    ''' ToolStripTextBox1. Each field is checked with its own If, but the combo text equals at most
    ''' one of them, so at most one branch runs.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton5.Click

        If ToolStripComboBox1.Text = "显示全部" Then
            CGXJSerach()
        End If
        If ToolStripComboBox1.Text = "编号" Then
            ' "cgxjdID>=1" gives the WHERE clause a base condition so filters can always be
            ' appended with " and". With an empty text box, the query returns all records with an
            ' ID of 1 or more.
            Dim sStr = "select * from cgxjd where cgxjdID>=1"
            If ToolStripTextBox1.Text <> "" Then
                sStr = sStr & " and bh="
                ' Single quotes in the input are doubled so the value stays inside one SQL string
                ' literal; for example, a'b becomes 'a''b'.
                sStr = sStr & "'" & Replace(ToolStripTextBox1.Text, "'", "''") & "'"

            End If
            CGXJSerachWN(sStr)

        End If
        If ToolStripComboBox1.Text = "询价时间" Then

            Dim dateOn As DateTime

            ' The parse only validates the input. The parsed value is never used, and the raw text
            ' box text is what goes into the query.
            If DateTime.TryParse(ToolStripTextBox1.Text, dateOn) Then
                '验证通过
            Else
                MessageBox.Show("时间格式错误 ")
                ToolStripTextBox1.Focus()
                Exit Sub
            End If


            Dim sStr As String = "select * from cgxjd where cgxjdID>=1"

            ' ToolStripComboBox2 supplies the comparison operator placed between the column and
            ' the quoted value. For example, ">=" produces " and dateon>='<text>'", so its text
            ' has to be a valid SQL operator.
            If ToolStripComboBox2.Text = "" Then
                Dim XX As Boolean = MsgBox("请选择查询条件", MsgBoxStyle.Information, "提示")
                ToolStripComboBox2.Focus()
                Exit Sub
            End If
            ' The date column name is followed directly by the operator, with no space between
            ' them.
            sStr = sStr & " and dateon"
            sStr = sStr & ToolStripComboBox2.Text
            sStr = sStr & "'" & Replace(ToolStripTextBox1.Text, "'", "''") & "'"
            CGXJSerachWN(sStr)
        End If

        If ToolStripComboBox1.Text = "截止时间" Then

            Dim dateOn As DateTime

            If DateTime.TryParse(ToolStripTextBox1.Text, dateOn) Then
                '验证通过
            Else
                MessageBox.Show("时间格式错误 ")
                ToolStripTextBox1.Focus()
                Exit Sub
            End If
            Dim sStr As String = "select * from cgxjd where cgxjdID>=1"

            If ToolStripComboBox2.Text = "" Then
                Dim XX As Boolean = MsgBox("请选择查询条件", MsgBoxStyle.Information, "提示")
                ToolStripComboBox2.Focus()
                Exit Sub
            End If
            ' Same as the 询价时间 branch, but it filters on dateoff.
            sStr = sStr & " and dateoff"
            sStr = sStr & ToolStripComboBox2.Text
            sStr = sStr & "'" & Replace(ToolStripTextBox1.Text, "'", "''") & "'"
            Debug.Print(sStr)
            CGXJSerachWN(sStr)
        End If
        ' The 供货商, 部门, 经办人 and 状态 branches all test equality on one column and skip the filter
        ' when the text box is empty.
        If ToolStripComboBox1.Text = "供货商" Then
            Dim sStr = "select * from cgxjd where cgxjdID>=1"
            If ToolStripTextBox1.Text <> "" Then
                sStr = sStr & " and gys="
                sStr = sStr & "'" & Replace(ToolStripTextBox1.Text, "'", "''") & "'"

            End If
            CGXJSerachWN(sStr)
        End If
        If ToolStripComboBox1.Text = "部门" Then
            Dim sStr = "select * from cgxjd where cgxjdID>=1"
            If ToolStripTextBox1.Text <> "" Then
                sStr = sStr & " and bm="
                sStr = sStr & "'" & Replace(ToolStripTextBox1.Text, "'", "''") & "'"

            End If
            CGXJSerachWN(sStr)
        End If
        If ToolStripComboBox1.Text = "经办人" Then
            Dim sStr = "select * from cgxjd where cgxjdID>=1"
            If ToolStripTextBox1.Text <> "" Then
                sStr = sStr & " and employee="
                sStr = sStr & "'" & Replace(ToolStripTextBox1.Text, "'", "''") & "'"

            End If
            CGXJSerachWN(sStr)
        End If
        If ToolStripComboBox1.Text = "状态" Then
            Dim sStr = "select * from cgxjd where cgxjdID>=1"
            If ToolStripTextBox1.Text <> "" Then
                sStr = sStr & " and status="
                sStr = sStr & "'" & Replace(ToolStripTextBox1.Text, "'", "''") & "'"

            End If
            CGXJSerachWN(sStr)
        End If
    End Sub

    Private Sub ToolStripComboBox1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripComboBox1.Click


    End Sub

    Private Sub ToolStripComboBox1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ToolStripComboBox1.MouseDown


    End Sub

    Private Sub ToolStripComboBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripComboBox1.TextChanged

    End Sub
    ''' <summary>
    ''' IComparer used by lstCGXJ_ColumnClick to order ListView rows by the text of one sub-item.
    ''' </summary>
    Public Class ListViewItemComparer


        Implements System.Collections.IComparer
        ''' <summary>
        ''' col is the sub-item index to compare, and 0 means the item's own text. It has to be less
        ''' than each item's sub-item count, or SubItems(col) throws.
        ''' </summary>
        Private col As Integer

        Public Sub New()
            col = 0
        End Sub

        Public Sub New(ByVal column As Integer)
            col = column
        End Sub
        ''' <summary>
        ''' String.Compare here is culture-sensitive and case-sensitive, and it returns ascending
        ''' order.
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Return [String].Compare(DirectCast(x, ListViewItem).SubItems(col).Text, DirectCast(y, ListViewItem).SubItems(col).Text)
        End Function


    End Class

End Class
