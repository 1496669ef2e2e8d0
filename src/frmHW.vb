''' <summary>
''' Edits goods records. A ListView lists them, and a set of fields holds the one being edited.
''' Selecting a row loads that record by ID through HWShowByID, which also stores the ID in
''' HWXXIDTextBox; edit, cancel-edit and delete all read the ID from there. QK clears the ID, so the
''' edit and delete toolbar buttons refuse until a row is loaded again. Writes go through
''' eCommDBCall and are followed by HWShow, which rebuilds the whole list. The search button builds
''' a SQL statement and hands it to ShowHWXXByWN.
''' </summary>
Public Class frmHW

    ''' <summary>
    ''' Shows the goods in data in lstHW. The key of each item is its ID with a leading "e"
    ''' (toKey), which fromKey turns back into the ID.
    ''' </summary>
    Private Sub HWList(ByVal data As Collection)
        ' i counts rows, so the colours alternate: rows 0 and 2 get AntiqueWhite and row 1 gets
        ' PowderBlue.
        Dim i As Integer = 0
        lstHW.Items.Clear()
        Dim m As HWXX
        For Each m In data
            ' This Add overload makes BH the first column and stores the key as the item's Name,
            ' which the selection handler reads back.
            lstHW.Items.Add(toKey(m.ID), m.BH, "")
            ' The item just added is found again by the same key so that its remaining columns can
            ' be filled.
            With lstHW.Items.Item(toKey(m.ID))
                ' Sub-item 0 already holds BH, so inserting at positions 1 through 9 puts the
                ' other fields in column order after it.
                .SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, m.CPLX))
                .SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, m.CPMC))
                .SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, m.GuiG))
                .SubItems.Insert(4, New ListViewItem.ListViewSubItem(Nothing, m.PP))
                .SubItems.Insert(5, New ListViewItem.ListViewSubItem(Nothing, m.JLDW))
                .SubItems.Insert(6, New ListViewItem.ListViewSubItem(Nothing, m.JHJ))
                .SubItems.Insert(7, New ListViewItem.ListViewSubItem(Nothing, m.Price))
                .SubItems.Insert(8, New ListViewItem.ListViewSubItem(Nothing, m.DKC))
                .SubItems.Insert(9, New ListViewItem.ListViewSubItem(Nothing, m.GKC))
                If i Mod 2 = 0 Then
                    .BackColor = Color.AntiqueWhite
                Else
                    .BackColor = Color.PowderBlue
                End If
            End With
            i = i + 1
        Next
    End Sub
    Public Sub HWShow()
        Dim dbCall As New eCommDBCall
        HWList(dbCall.ShowHWXX())
    End Sub
    Public Sub HWSerachWN(ByVal sStr As String)
        Dim dbCall As New eCommDBCall
        HWList(dbCall.ShowHWXXByWN(sStr))
    End Sub
    ''' <summary>
    ''' ID is untyped and is simply joined as text: ID 15 gives "e15".
    ''' </summary>
    Function toKey(ByVal ID) As String
        Return ("e" & ID)
    End Function
    Function fromKey(ByRef Key As String)
        ' Mid from position 2 drops the one-character prefix, so "e15" gives back "15".
        Return Mid(Key, 2)
    End Function

    ''' <summary>
    ''' Fills the type, name and unit lists from the product types, product names and units.
    ''' </summary>
    Public Sub ListShow()
        ' Clearing first lets ListShow run again, for example from the new-record button, without
        ' doubling the entries.
        CPLXComboBox.Items.Clear()
        CPMCComboBox.Items.Clear()
        JLDWComboBox.Items.Clear()
        Dim mLX As CPLX
        For Each mLX In New eCommDBCall().ShowCPLX()
            CPLXComboBox.Items.Add(mLX.MC)
        Next
        Dim mMC As CPMC
        For Each mMC In New eCommDBCall().ShowCPMC()
            CPMCComboBox.Items.Add(mMC.MC)
        Next
        Dim mDW As JLDW
        For Each mDW In New eCommDBCall().ShowJLDW()
            JLDWComboBox.Items.Add(mDW.MC)
        Next
    End Sub

    ''' <summary>
    ''' Fills the fields with the goods whose ID is sHWXXID; HWXXIDTextBox keeps the ID that 修改
    ''' and 删除 act on.
    ''' </summary>
    Public Sub HWShowByID(ByVal sHWXXID As Short)
        Dim dbCall As New eCommDBCall
        ' The lookup returns a Collection, and the loop below copies each element into the fields.
        Dim data As Collection = dbCall.ShowHWXXByID(sHWXXID)
        Dim m As HWXX
        ' If several records match, the fields end up holding the last one; if none match, they
        ' keep their previous values.
        For Each m In data
            ' Edit, cancel-edit and delete all depend on this ID being filled here.
            Me.HWXXIDTextBox.Text = m.ID
            Me.BHTextBox.Text = m.BH
            Me.CPLXComboBox.Text = m.CPLX
            Me.CPMCComboBox.Text = m.CPMC
            Me.GuiGTextBox.Text = m.GuiG
            Me.TXMTextBox.Text = m.TXM
            Me.PPTextBox.Text = m.PP
            Me.JLDWComboBox.Text = m.JLDW
            Me.JHJTextBox.Text = m.JHJ
            Me.PriceTextBox.Text = m.Price
            Me.Price1TextBox.Text = m.Price1
            Me.Price2TextBox.Text = m.Price2
            Me.Price3TextBox.Text = m.Price3
            Me.Price4TextBox.Text = m.Price4
            Me.DKCTextBox.Text = m.DKC
            Me.GKCTextBox.Text = m.GKC
            Me.DescriTextBox.Text = m.Descri
        Next
    End Sub

    ''' <summary>
    ''' Resets the editor. The ID and text fields are emptied, and the numeric fields are set to "0"
    ''' so that they pass CheckInput's IsNumeric test if left untouched.
    ''' </summary>
    Private Sub QK()
        Me.HWXXIDTextBox.Text = ""
        Me.BHTextBox.Text = ""
        Me.CPLXComboBox.Text = ""
        Me.CPMCComboBox.Text = ""
        Me.GuiGTextBox.Text = ""
        Me.TXMTextBox.Text = ""
        Me.PPTextBox.Text = ""
        Me.JLDWComboBox.Text = ""
        Me.JHJTextBox.Text = "0"
        Me.PriceTextBox.Text = "0"
        Me.Price1TextBox.Text = "0"
        Me.Price2TextBox.Text = "0"
        Me.Price3TextBox.Text = "0"
        Me.Price4TextBox.Text = "0"
        Me.DKCTextBox.Text = "0"
        Me.GKCTextBox.Text = "0"
        Me.DescriTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' True when the name is given and every price and stock mark is a number; otherwise says
    ''' which is wrong.
    ''' </summary>
    Private Function CheckInput() As Boolean
        If Me.CPMCComboBox.Text = "" Then
            MsgBox("物品名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Return False
        End If
        ' IsNumeric("") is False, so an emptied field also fails here. Focus moves to the first
        ' field that fails.
        For Each t As TextBox In New TextBox() {JHJTextBox, PriceTextBox, Price1TextBox, Price2TextBox, Price3TextBox, Price4TextBox, DKCTextBox, GKCTextBox}
            If Not IsNumeric(t.Text) Then
                MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                t.Focus()
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub frmHW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The drop-down lists are filled before the goods list, so a record's values can be shown
        ' against populated lists.
        ListShow()
        HWShow()
    End Sub

    Private Sub lstHW_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstHW.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared, and the count check skips
        ' that case.
        If lstHW.SelectedItems.Count > 0 Then
            ' The key's ID text is converted to Short for HWShowByID, so "e15" loads record 15.
            HWShowByID(fromKey(lstHW.SelectedItems(0).Name))
        End If
    End Sub

    ''' <summary>
    ''' Button1/Button2 save and cancel a new record, and Button3/Button4 cancel and save an edit.
    ''' Both pairs sit on top of each other, so only one pair is ever shown.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        QK()
        ListShow()
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Validation runs before any write, so a failed check leaves both the database and the
        ' buttons unchanged.
        If Not CheckInput() Then Exit Sub
        Try
            Dim dbCall As New eCommDBCall
            dbCall.AddHWXX(Me.BHTextBox.Text, Me.CPLXComboBox.Text, Me.CPMCComboBox.Text, Me.GuiGTextBox.Text, Me.TXMTextBox.Text, Me.PPTextBox.Text, Me.JLDWComboBox.Text, Me.JHJTextBox.Text, Me.PriceTextBox.Text, Me.Price1TextBox.Text, Me.Price2TextBox.Text, Me.Price3TextBox.Text, Me.Price4TextBox.Text, Me.DescriTextBox.Text, Me.DKCTextBox.Text, Me.GKCTextBox.Text)
            dbCall = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        ' The list is reloaded only after a successful add; on an error the message shows and the
        ' save pair stays visible for another try.
        HWShow()
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' QK also clears the ID, so edit and delete stay blocked until a row is selected again.
        QK()
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' An empty ID means no record is loaded, because only HWShowByID fills this box and QK
        ' empties it.
        If Me.HWXXIDTextBox.Text = "" Then
            MsgBox("没有选择修改内容或内容为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = True
        Me.Button4.Visible = True
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Not CheckInput() Then Exit Sub
        Try
            Dim dbCall As New eCommDBCall
            ' The first argument is the stored ID, which ties the change to the record last loaded
            ' into the fields.
            dbCall.ModifyHWXX(Me.HWXXIDTextBox.Text, Me.BHTextBox.Text, Me.CPLXComboBox.Text, Me.CPMCComboBox.Text, Me.GuiGTextBox.Text, Me.TXMTextBox.Text, Me.PPTextBox.Text, Me.JLDWComboBox.Text, Me.JHJTextBox.Text, Me.PriceTextBox.Text, Me.Price1TextBox.Text, Me.Price2TextBox.Text, Me.Price3TextBox.Text, Me.Price4TextBox.Text, Me.DescriTextBox.Text, Me.DKCTextBox.Text, Me.GKCTextBox.Text)
            dbCall = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        HWShow()
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Reloading the same record discards any typed changes. The ID text is converted to Short
        ' for the call.
        If Me.HWXXIDTextBox.Text <> "" Then HWShowByID(Me.HWXXIDTextBox.Text)
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If Me.HWXXIDTextBox.Text = "" Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' With DefaultButton2, No is the default, so pressing Enter does not delete.
        Dim bck As Object = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示")
        If bck = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            dbCall.DeleteHWXX(Me.HWXXIDTextBox.Text)
            dbCall = Nothing
            ' The fields are cleared before the reload, so the deleted record's ID cannot be
            ' edited or deleted again.
            QK()
            HWShow()
        End If
    End Sub

    ''' <summary>
    ''' 显示全部, or an empty search text, lists all goods; otherwise the chosen field must contain
    ''' the text. Quotes are doubled so the text stays inside the SQL string literal.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' The fixed hwxxID>=1 condition lets any further condition be appended with " and ".
        Dim sStr As String = "select * from hwxx where hwxxID>=1"
        Dim sField As String = ""
        Select Case ToolStripComboBox1.Text
            Case "物品编号"
                sField = "BH"
            Case "物品类型"
                sField = "CPLX"
            Case "物品名称"
                sField = "CPMC"
            Case "品牌"
                sField = "PP"
        End Select
        If sField <> "" AndAlso ToolStripTextBox1.Text <> "" Then
            ' For field CPMC and the text a'b, this appends " and CPMC like '%a''b%'".
            sStr = sStr & " and " & sField & " like '%" & Replace(ToolStripTextBox1.Text, "'", "''") & "%'"
        End If
        ' HWSerachWN passes the finished statement to ShowHWXXByWN and lists the results the same
        ' way HWShow does.
        HWSerachWN(sStr)
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
End Class
