''' <summary>
''' Maintains the department list: lstBM shows each department, picking a row fills the text boxes,
''' and the toolbar's new, edit and delete buttons act on those boxes through eCommDBCall.
''' BMIDTextBox holds the state the handlers share: the ID of the department on show, empty after
''' QK, and edit and delete refuse to run while it is empty. New and edit each show their own
''' save/cancel pair, and a successful save or a delete reloads the whole list with BMShow, so
''' changes appear only through that reload.
''' </summary>
Public Class frmBM

    ''' <summary>
    ''' Lists every department in lstBM, in the order ShowBM returns them. The key of each item is
    ''' its ID with a leading "e" (toKey), which fromKey turns back into the ID.
    ''' </summary>
    Public Sub BMShow()
        ' Counts the rows so they alternate colours: row 0 is AntiqueWhite, row 1 PowderBlue, row
        ' 2 AntiqueWhite again.
        Dim i As Integer = 0
        lstBM.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim data As Collection = dbCall.ShowBM()
        Dim m As BM
        For Each m In data
            ' The key becomes the item's Name, which lstBM_SelectedIndexChanged reads back; the
            ' item's own text, the first column, is the department's BH.
            lstBM.Items.Add(toKey(m.ID), m.BH, "")
            With lstBM.Items.Item(toKey(m.ID))
                ' Inserted at 1 to 3 after the item text, giving the columns BH, MC, FZR, Phone in
                ' that order.
                .SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, m.MC))
                .SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, m.FZR))
                .SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, m.Phone))
                If i Mod 2 = 0 Then
                    .BackColor = Color.AntiqueWhite
                Else
                    .BackColor = Color.PowderBlue
                End If
            End With
            i = i + 1
        Next
    End Sub
    Function toKey(ByVal ID) As String
        Return ("e" & ID)
    End Function
    ''' <summary>
    ''' Mid from position 2 drops the "e" that toKey added, so "e12" gives "12".
    ''' </summary>
    Function fromKey(ByRef Key As String)
        Return Mid(Key, 2)
    End Function

    ''' <summary>
    ''' Fills the fields with the department whose ID is sBMID; BMIDTextBox keeps the ID that
    ''' 修改 and 删除 act on.
    ''' </summary>
    Public Sub BMShowByID(ByVal sBMID As Short)
        Dim dbCall As New eCommDBCall
        Dim data As Collection = dbCall.ShowBMByID(sBMID)
        Dim m As BM
        ' With no matching row the loop does not run and the boxes keep what they held; with
        ' several, the last row's values remain.
        For Each m In data
            Me.BMIDTextBox.Text = m.ID
            Me.BHTextBox.Text = m.BH
            Me.MCTextBox.Text = m.MC
            Me.FZRTextBox.Text = m.FZR
            Me.PhoneTextBox.Text = m.Phone
        Next
    End Sub

    ''' <summary>
    ''' Clearing BMIDTextBox as well means edit and delete report that nothing is chosen until a row
    ''' is picked again.
    ''' </summary>
    Private Sub QK()
        Me.BMIDTextBox.Text = ""
        Me.BHTextBox.Text = ""
        Me.MCTextBox.Text = ""
        Me.FZRTextBox.Text = ""
        Me.PhoneTextBox.Text = ""
    End Sub

    Private Sub frmBM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BMShow()
    End Sub

    Private Sub lstBM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstBM.SelectedIndexChanged
        If lstBM.SelectedItems.Count > 0 Then
            ' The text from fromKey is converted to the Short parameter, so "e12" reaches
            ' BMShowByID as 12; the ID must fit in a Short.
            BMShowByID(fromKey(lstBM.SelectedItems(0).Name))
        End If
    End Sub

    ''' <summary>
    ''' Button1/Button2 save and cancel a new record, and Button3/Button4 cancel and save an edit.
    ''' Both pairs sit on top of each other, so only one pair is ever shown.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        QK()
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only the name is required; number, phone and head may be saved empty.
        If Me.MCTextBox.Text = "" Then
            MsgBox("部门名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            Dim dbCall As New eCommDBCall
            dbCall.AddBM(Me.BHTextBox.Text, Me.MCTextBox.Text, Me.PhoneTextBox.Text, Me.FZRTextBox.Text)
            dbCall = Nothing
        Catch ex As Exception
            ' On failure the save/cancel pair stays visible and the typed values stay, so the user
            ' can correct them and save again.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        ' The list is reloaded so the new department appears; the boxes keep the values just
        ' saved.
        BMShow()
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        QK()
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If Me.BMIDTextBox.Text = "" Then
            MsgBox("没有选择修改内容或内容为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = True
        Me.Button4.Visible = True
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.MCTextBox.Text = "" Then
            MsgBox("部门名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            Dim dbCall As New eCommDBCall
            ' The ID goes to ModifyBM as the text of BMIDTextBox, the department last picked or
            ' reloaded.
            dbCall.ModifyBM(Me.BMIDTextBox.Text, Me.BHTextBox.Text, Me.MCTextBox.Text, Me.PhoneTextBox.Text, Me.FZRTextBox.Text)
            dbCall = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        BMShow()
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Cancelling an edit reloads the department from the database, so what was typed is lost.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Me.BMIDTextBox.Text <> "" Then BMShowByID(Me.BMIDTextBox.Text)
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If Me.BMIDTextBox.Text = "" Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' DefaultButton2 makes No the default, so pressing Enter does not delete.
        Dim bck As Object = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示")
        If bck = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            dbCall.DeleteBM(Me.BMIDTextBox.Text)
            dbCall = Nothing
            ' QK empties BMIDTextBox before the reload, so the deleted ID cannot be edited or
            ' deleted again.
            QK()
            BMShow()
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
End Class
