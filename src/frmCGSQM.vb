''' <summary>
''' Edits the header of an existing purchase requisition and lists its detail lines. On load it
''' takes the requisition number from the row selected in frmCGSQ's grid and fills the four lookup
''' combo boxes. It then loads the header fields, keeps the record's ID in seq, and lists the lines
''' under keys built by toKey. Saving sends the edited header back through ModifyCGSQ with that seq.
''' Deleting a line turns the focused item's key back into an ID with fromKey and reloads the list,
''' while adding and editing lines are handed to frmCGSQNAG and frmCGSQNMG.
''' </summary>
Public Class frmCGSQM
    Dim seq As Integer

    ''' <summary>
    ''' Undoes toKey by dropping the first character, so "e42" gives "42". The result is untyped and
    ''' is converted to Integer by the caller.
    ''' </summary>
    Function fromKey(ByRef Key As String)
        '采购申请单编号
        fromKey = Mid(Key, 2)
    End Function

    Private Sub frmCGSQM_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' Depends on frmCGSQ having a current row, because cell 0 of that row supplies the number to
    ''' load.
    ''' </summary>
    Private Sub frmCGSQ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sBH As String
        sBH = frmCGSQ.CGSQDataGridView.CurrentRow.Cells(0).Value

        ' The combo boxes are filled before the record is read, so their item lists exist when the
        ' loop sets their Text.
        LX()
        CK()
        Em()
        BM()

        Dim CM As New eCommDBCall
        Dim ColCGSQ As New Collection
        Dim ACGSQ As New CGSQ

        ColCGSQ = CM.ShowCGSQByBH(sBH)
        ' Each returned record overwrites the fields, so if several match, the last one's values
        ' remain.
        For Each ACGSQ In ColCGSQ
            DateTimePicker1.Value = ACGSQ.DateOn
            ' Kept at form level because Command1_Click passes it to ModifyCGSQ to identify the
            ' record being saved.
            seq = ACGSQ.ID
            Text3.Text = ACGSQ.BH
            Text5.Text = ACGSQ.Descri
            Combo3.Text = ACGSQ.Employee
            ComboBox1.Text = ACGSQ.LX
            ComboBox2.Text = ACGSQ.CK
            ComboBox3.Text = ACGSQ.BM
        Next ACGSQ

        CGSQNRSerach(Text3.Text)
        ' When cell 6 of the selected grid row reads as the reviewed status once trimmed, saving
        ' and the line toolbar are both disabled, so the form becomes view-only.
        If Trim(frmCGSQ.CGSQDataGridView.CurrentRow.Cells(6).Value) = "审核" Then
            Command1.Enabled = False
            ToolStrip2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Builds the ListView item key from a line ID, so ID 42 becomes "e42". fromKey reverses this
    ''' when a line is deleted.
    ''' </summary>
    Function toKey(ByVal ID) As String
        '采购申请单编号

        toKey = "e" & ID

    End Function

    Sub LX()

        ComboBox1.Items.Clear()
        Dim CM As New eCommDBCall
        Dim ColCGLX As Collection
        Dim ACGLX As CGLX
        ColCGLX = CM.ShowCGLX
        For Each ACGLX In ColCGLX
            ComboBox1.Items.Add(ACGLX.MC)
        Next ACGLX
    End Sub

    Sub CK()

        ComboBox2.Items.Clear()
        Dim CM As New eCommDBCall
        Dim ColCK As Collection
        Dim ACK As CK
        ColCK = CM.ShowCK
        For Each ACK In ColCK
            ComboBox2.Items.Add(ACK.MC)
        Next ACK
    End Sub

    Sub BM()
        ComboBox3.Items.Clear()
        Dim CM As New eCommDBCall
        Dim ColBM As Collection
        Dim ABM As BM

        ColBM = CM.ShowBM
        For Each ABM In ColBM
            ComboBox3.Items.Add(ABM.MC)
        Next ABM

    End Sub

    Sub Em()
        '经办人
        Combo3.Items.Clear()
        Dim CM As New eCommDBCall
        Dim Colemp As Collection
        Dim empACE As Employee

        Colemp = CM.ShowEmployee
        For Each empACE In Colemp
            Combo3.Items.Add(empACE.EmployeeName)
        Next empACE

    End Sub
    ''' <summary>
    ''' Clears and refills the detail list for one requisition number, giving each line its
    ''' key-based name so later lookups and deletes can find it by ID.
    ''' </summary>
    Sub CGSQNRSerach(ByVal sBH As String)
        Dim iCount As Integer = 0
        lstCGSQNR.Items.Clear()

        Dim CM As New eCommDBCall
        Dim ColCGSQNR As Collection
        Dim ACGSQNR As CGSQNR

        ColCGSQNR = CM.ShowCGSQNRByBH(sBH)

        For Each ACGSQNR In ColCGSQNR
            '货品编号
            lstCGSQNR.Items.Add(toKey(ACGSQNR.ID), ACGSQNR.BM, "")
            Dim lst As ListViewItem
            lst = lstCGSQNR.Items(toKey(ACGSQNR.ID))
            ' Subitems are inserted at positions 1 to 5 in column order, so their order must match
            ' the list's column headers.
            lstCGSQNR.Items(toKey(ACGSQNR.ID)).SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, ACGSQNR.MC))
            lstCGSQNR.Items(toKey(ACGSQNR.ID)).SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, ACGSQNR.GuiG))
            lstCGSQNR.Items(toKey(ACGSQNR.ID)).SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, ACGSQNR.JLDW))
            lstCGSQNR.Items(toKey(ACGSQNR.ID)).SubItems.Insert(4, New ListViewItem.ListViewSubItem(Nothing, ACGSQNR.SL))
            lstCGSQNR.Items(toKey(ACGSQNR.ID)).SubItems.Insert(5, New ListViewItem.ListViewSubItem(Nothing, ACGSQNR.Descri))
            ' The colours alternate by row count rather than by ID. Rows 0, 2 and 4 get
            ' AntiqueWhite, and rows 1 and 3 get PowderBlue.
            If iCount Mod 2 = 0 Then
                lstCGSQNR.Items(toKey(ACGSQNR.ID)).BackColor = Color.AntiqueWhite
            Else
                lstCGSQNR.Items(toKey(ACGSQNR.ID)).BackColor = Color.PowderBlue
            End If
            lst = Nothing
            iCount = iCount + 1
        Next ACGSQNR
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        Dim sDH, sDate, sDept, sCK, sEmployee, sLX, sDescri As String
        Dim Msg As Boolean

        ' The required fields are checked in a fixed order. The first empty one shows a message,
        ' takes the focus and stops the save.
        If Text3.Text = "" Then
            Msg = MsgBox("编号不能为空", MsgBoxStyle.Information, "提示")
            Text3.Focus()
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            Msg = MsgBox("采购类型不能为空", MsgBoxStyle.Information, "提示")
            ComboBox1.Focus()
            Exit Sub
        End If
        If Combo3.Text = "" Then
            Msg = MsgBox("经办人不能为空", MsgBoxStyle.Information, "提示")
            Combo3.Focus()
            Exit Sub
        End If
        If ComboBox2.Text = "" Then
            Msg = MsgBox("仓库不能为空", MsgBoxStyle.Information, "提示")
            ComboBox2.Focus()
            Exit Sub
        End If


        If ComboBox3.Text = "" Then
            Msg = MsgBox("申请部门不能为空", MsgBoxStyle.Information, "提示")
            ComboBox3.Focus()
            Exit Sub
        End If


        sLX = ComboBox1.Text
        sDH = Text3.Text
        sDate = DateTimePicker1.Value
        sEmployee = Combo3.Text
        sCK = ComboBox2.Text
        sDept = ComboBox3.Text
        sDescri = Text5.Text


        Dim CM As New eCommDBCall
        ' The requisition number is not passed, so only the date, type, warehouse, employee,
        ' department and note are updated for the record at seq.
        Call CM.ModifyCGSQ(seq, sDate, sLX, sCK, sEmployee, sDept, sDescri)
        CM = Nothing

        Me.Close()

    End Sub
    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    Private Sub lstCGSQNR_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lstCGSQNR.ColumnClick
        ' Assigning a new sorter makes the ListView re-sort at once by the clicked column.
        lstCGSQNR.ListViewItemSorter = New ListViewItemComparer(e.Column)
    End Sub

    Private Sub lstCGSQNR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCGSQNR.SelectedIndexChanged

    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        If Me.lstCGSQNR.FocusedItem IsNot Nothing Then
            frmCGSQNMG.Show()
        Else
            Dim Msg As Boolean
            Msg = MsgBox("没有选择修改内容或内容为空", MsgBoxStyle.Information, "提示")
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click

        frmCGSQNAG.Show()

    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        If Me.lstCGSQNR.FocusedItem IsNot Nothing Then
            Dim Msg
            ' The second button is the default, so pressing Enter answers No and keeps the line.
            Msg = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示")
            ' This local variable hides the form's seq, so deleting a line never changes the ID
            ' used for saving the header.
            Dim seq As Integer
            If Msg = vbYes Then
                seq = Me.fromKey(Me.lstCGSQNR.FocusedItem.Name)
                Dim CM As New eCommDBCall
                Call CM.DeleteCGSQNR(seq)
                CM = Nothing
            Else
                Exit Sub
            End If
        Else
            Dim Msg
            Msg = MsgBox("没有选择删除内容或内容为空", MsgBoxStyle.Information, "提示")
        End If
        ' The list is reloaded after a delete and after the no-selection message. Answering No
        ' returns earlier and skips the reload.
        Call CGSQNRSerach(Text3.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    ''' <summary>
    ''' Compares two ListView items by the text of one column, using column 0 when created without
    ''' an argument.
    ''' </summary>
    Public Class ListViewItemComparer
        Implements IComparer
        Private col As Integer
        Public Sub New()
            col = 0
        End Sub
        Public Sub New(ByVal column As Integer)
            col = column
        End Sub
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            ' The comparison is by text, so quantities sort as strings and "10" comes before "9".
            Return [String].Compare(CType(x, ListViewItem).SubItems(col).Text, CType(y, ListViewItem).SubItems(col).Text)
        End Function
    End Class
End Class
