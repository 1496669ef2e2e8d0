''' <summary>
''' Maintains the list of units of measure. Loading the form fills lstJLDW through JLDWShow. The
''' toolbar's add button opens an entry in MCTextBox, which Button1 saves through AddJLDW and
''' Button2 drops. The delete button removes the selected name after a Yes. Every successful change
''' rebuilds the whole list from the database.
''' </summary>
Public Class frmJLDW

    ''' <summary>
    ''' Lists every unit in lstJLDW, in the order ShowJLDW returns them. The key of each item is
    ''' its ID with a leading "e" (toKey).
    ''' </summary>
    Public Sub JLDWShow()
        Dim i As Integer = 0
        lstJLDW.Items.Clear()
        Dim dbCall As New eCommDBCall
        Dim data As Collection = dbCall.ShowJLDW()
        Dim m As JLDW
        For Each m In data
            lstJLDW.Items.Add(toKey(m.ID), m.MC, "")
            ' Colours alternate by position: the first row (i = 0) is AntiqueWhite, the second
            ' PowderBlue, and so on.
            If i Mod 2 = 0 Then
                lstJLDW.Items.Item(toKey(m.ID)).BackColor = Color.AntiqueWhite
            Else
                lstJLDW.Items.Item(toKey(m.ID)).BackColor = Color.PowderBlue
            End If
            i = i + 1
        Next
    End Sub
    ''' <summary>
    ''' ID is untyped, so any value joins the text; an ID of 7 gives the key "e7".
    ''' </summary>
    Function toKey(ByVal ID) As String
        Return ("e" & ID)
    End Function

    Private Sub frmJLDW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        JLDWShow()
    End Sub

    ''' <summary>
    ''' Button1/Button2 save and cancel the new name; they show only while one is being typed.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.MCTextBox.Text = ""
        Me.MCTextBox.Focus()
        Me.Button1.Visible = True
        Me.Button2.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only an empty text is refused; a name of spaces is passed on.
        If Me.MCTextBox.Text = "" Then
            MsgBox("计量单位不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            Dim dbCall As New eCommDBCall
            dbCall.AddJLDW(Me.MCTextBox.Text)
            dbCall = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        JLDWShow()
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.MCTextBox.Text = ""
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    ''' <summary>
    ''' DeleteJLDW removes by name, so every unit of the picked name goes.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If lstJLDW.SelectedItems.Count = 0 Then
            MsgBox("没有选择删除内容或内容为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' DefaultButton2 makes No the default, so pressing Enter does not delete.
        Dim bck As Object = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示")
        If bck = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            ' Only the first selected item's text is passed, even when several are selected.
            dbCall.DeleteJLDW(lstJLDW.SelectedItems(0).Text)
            dbCall = Nothing
            JLDWShow()
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
End Class
