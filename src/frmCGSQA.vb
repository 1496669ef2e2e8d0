''' <summary>
''' Collects a header record and its line items, likely for a purchase request. On load it puts the
''' current date in the picker, builds a number from the current time and fills four combo boxes
''' from eCommDBCall lookups. Command1 validates the header, saves it through AddCGSQ and then
''' disables itself. ToolStripButton4 opens frmCGSQNRA only once Command1 is disabled, so lines can
''' only be added after the header is saved. CGSQNRSerach lists lines keyed "e"+ID, and fromKey
''' strips that prefix back off so a focused line can be deleted.
''' </summary>
Public Class frmCGSQA
    ''' <summary>
    ''' Every way of dismissing the form passes through here, including Command2's Me.Close, so
    ''' frmCGSQ.Showcgsq is called however the form is closed.
    ''' </summary>
    Private Sub frmCGSQA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmCGSQ.Showcgsq()
    End Sub

    Private Sub frmCGSQA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Today() carries a midnight time part; SQSJ later reads this value.
        DateTimePicker1.Value = Today()
        ' Two forms opened in the same second get the same number.
        Text3.Text = "CGSQD" & DateTime.Now.ToString("yyyyMMddHHmmss")
        ' Each lookup loader clears its combo before refilling, so calling one again does not
        ' duplicate entries.
        CGShow()
        BMShow()
        CKShow()
        EmShow()
    End Sub
    Sub CGShow()
        ComboBox1.Items.Clear()
        Dim dbCall As New eCommDBCall
        ' For Each casts every Collection element to CGLX. Only the MC text is added, so the saved
        ' type is whatever name the user picks or types.
        Dim dataCGLX As Collection = dbCall.ShowCGLX()
        Dim m As CGLX
        For Each m In dataCGLX
            ComboBox1.Items.Add(m.MC)
        Next
    End Sub
    Sub EmShow()
        Combo3.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim dataEmployee As Collection = dbCall.ShowEmployee
        Dim m As Employee
        For Each m In dataEmployee
            Combo3.Items.Add(m.EmployeeName)
        Next
    End Sub
    Sub CKShow()
        ComboBox2.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim dataCK As Collection = dbCall.ShowCK()
        Dim m As CK
        For Each m In dataCK
            ComboBox2.Items.Add(m.MC)
        Next
    End Sub
    Sub BMShow()
        ComboBox3.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim dataBM As Collection = dbCall.ShowBM()
        Dim m As BM
        For Each m In dataBM
            ComboBox3.Items.Add(m.MC)
        Next
    End Sub



    ''' <summary>
    ''' Me.Close raises FormClosing, which runs the Showcgsq call.
    ''' </summary>
    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order: number, type, handler, warehouse, department. The first empty
    ''' field shows its message, gets focus and stops the save. The remark in Text5 may be empty.
    ''' </summary>
    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        If Text3.Text = "" Then
            MsgBox("编号不能为空", MsgBoxStyle.Information, "提示")
            Text3.Focus()
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            MsgBox("采购类型不能为空", MsgBoxStyle.Information, "提示")
            ComboBox1.Focus()
            Exit Sub
        End If
        If Combo3.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Information, "提示")
            Combo3.Focus()
            Exit Sub
        End If
        If ComboBox2.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Information, "提示")
            ComboBox2.Focus()
            Exit Sub
        End If
        If ComboBox3.Text = "" Then
            MsgBox("申请部门不能为空", MsgBoxStyle.Information, "提示")
            ComboBox3.Focus()
            Exit Sub
        End If

        Dim CGLX As String
        Dim CGZQ As String
        Dim SQSJ As String
        Dim JBR As String
        Dim CK As String
        Dim SQBM As String
        Dim BZ As String


        CGLX = ComboBox1.Text
        CGZQ = Text3.Text
        ' Assigning a Date to a String converts it in the current culture's format.
        SQSJ = DateTimePicker1.Value
        JBR = Combo3.Text
        CK = ComboBox2.Text
        SQBM = ComboBox3.Text
        BZ = Text5.Text

        Dim dbcall As New eCommDBCall
        ' Arguments go in the order AddCGSQ expects: number, date, type, warehouse, handler,
        ' department, remark. This differs from the order the fields were read above.
        Call dbcall.AddCGSQ(CGZQ, SQSJ, CGLX, CK, JBR, SQBM, BZ)
        dbcall = Nothing
        ' The disabled state serves as the "header saved" flag that ToolStripButton4 tests.
        ' Nothing in this form re-enables the button, so each form instance saves one header.
        Command1.Enabled = False
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        If Text3.Text = "" Then
            MsgBox("编号不能为空", MsgBoxStyle.Information, "提示")
            Text3.Focus()
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            MsgBox("采购类型不能为空", MsgBoxStyle.Information, "提示")
            ComboBox1.Focus()
            Exit Sub
        End If
        If Combo3.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Information, "提示")
            Combo3.Focus()
            Exit Sub
        End If
        If ComboBox2.Text = "" Then
            MsgBox("仓库不能为空", MsgBoxStyle.Information, "提示")
            ComboBox2.Focus()
            Exit Sub
        End If
        If ComboBox3.Text = "" Then
            MsgBox("申请部门不能为空", MsgBoxStyle.Information, "提示")
            ComboBox3.Focus()
            Exit Sub
        End If

        ' An enabled Command1 means the header has not been saved yet.
        If Command1.Enabled = True Then
            MsgBox("请先确定采购申请单", MsgBoxStyle.Information, "提示")
            Command1.Focus()
            Exit Sub
        End If

        frmCGSQNRA.Show()

    End Sub
    ''' <summary>
    ''' For example, ID 15 becomes the key "e15". The parameter is untyped, so any value is
    ''' concatenated as text.
    ''' </summary>
    Function toKey(ByVal ID) As String
        Return ("e" & ID)
    End Function
    ''' <summary>
    ''' Rebuilds the list for number sBH. Stripes follow i: rows 0 and 2 are AntiqueWhite, rows 1
    ''' and 3 are PowderBlue.
    ''' </summary>
    Sub CGSQNRSerach(ByVal sBH As String)
        Dim i As Integer = 0
        lstCGSQNR.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim data As Collection = dbCall.ShowCGSQNRByBH(sBH)
        Dim m As CGSQNR
        For Each m In data
            ' Add(key, text, imageKey) makes BM the first subitem, column 0.
            lstCGSQNR.Items.Add(toKey(m.ID), m.BM, "")
            With lstCGSQNR.Items.Item(toKey(m.ID))
                ' Inserting at positions 1 through 5 in turn appends each value after the one
                ' before it, matching the column order.
                lstCGSQNR.Items.Item(toKey(m.ID)).SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, m.MC))
                lstCGSQNR.Items.Item(toKey(m.ID)).SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, m.GuiG))
                lstCGSQNR.Items.Item(toKey(m.ID)).SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, m.JLDW))
                lstCGSQNR.Items.Item(toKey(m.ID)).SubItems.Insert(4, New ListViewItem.ListViewSubItem(Nothing, m.SL))
                lstCGSQNR.Items.Item(toKey(m.ID)).SubItems.Insert(5, New ListViewItem.ListViewSubItem(Nothing, m.Descri))
                If i Mod 2 = 0 Then
                    lstCGSQNR.Items.Item(toKey(m.ID)).BackColor = Color.AntiqueWhite
                Else
                    lstCGSQNR.Items.Item(toKey(m.ID)).BackColor = Color.PowderBlue
                End If
                i = i + 1
            End With
        Next
    End Sub
    Private Sub lstCGSQNR_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lstCGSQNR.ColumnClick
        ' Setting a new sorter sorts the list immediately. Clicking the same column again yields
        ' the same ascending order.
        lstCGSQNR.ListViewItemSorter = New ListViewItemComparer(e.Column)
    End Sub
    Public Class ListViewItemComparer
        Implements IComparer
        Private col As Integer
        Public Sub New()
            col = 0
        End Sub
        Public Sub New(ByVal column As Integer)
            col = column
        End Sub
        ''' <summary>
        ''' Columns compare as text, so a quantity of "10" sorts before "9".
        ''' </summary>
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Return [String].Compare(CType(x, ListViewItem).SubItems(col).Text, CType(y, ListViewItem).SubItems(col).Text)
        End Function
    End Class
    Private Sub lstCGSQNR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCGSQNR.SelectedIndexChanged

    End Sub
    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        ' Acts on FocusedItem rather than the selection, so the last focused row counts even if it
        ' is not highlighted.
        If lstCGSQNR.FocusedItem Is Nothing = False Then
            frmCGSQNRM.Show()
        Else
            MsgBox("没有选择修改内容或内容为空", MsgBoxStyle.Information, "提示")
        End If
    End Sub
    Function fromKey(ByRef Key As String)
        Return Mid(Key, 2)
    End Function
    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click

        If lstCGSQNR.FocusedItem Is Nothing = False Then
            Dim intAns As Object
            ' DefaultButton2 makes No the default answer.
            intAns = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + +MsgBoxStyle.DefaultButton2, "提示")
            If intAns = MsgBoxResult.Yes Then
                Dim NRID As Integer = fromKey(lstCGSQNR.FocusedItem.Name)
                Dim dbCall As New eCommDBCall
                Call dbCall.DeleteCGSQNR(NRID)
                dbCall = Nothing
            Else
                Exit Sub
            End If
        Else
            MsgBox("没有选择删除内容或内容为空", MsgBoxStyle.Information, "提示")
        End If
        ' The list refreshes after a confirmed delete and after the no-selection message, but not
        ' after answering No, which exits first.
        CGSQNRSerach(Text3.Text)
    End Sub

End Class
