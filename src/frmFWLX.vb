''' <summary>
''' Maintains service types and the service names under each. ListBox1 lists the types; picking one
''' looks up its ID into Label3 and lists that type's names in ListBox2, and picking a name puts its
''' ID into Label4. The two labels hold the form's selection: the type's modify and every name
''' action read Label3, and the name's modify reads Label4. Each add, modify or delete goes through
''' eCommDBCall and then reloads the list it changed, which clears the matching label, so a record
''' must be picked again before the next modify.
''' </summary>
Public Class frmFWLX
    ''' <summary>
    ''' Names of the type shown in ListBox2, in the order they were listed, so list position i maps
    ''' to item i + 1 of this 1-based Collection.
    ''' </summary>
    Private MCIDs As Collection

    ''' <summary>
    ''' Reloads the types and resets everything that depends on a selected type, so Label3 and
    ''' Label4 stay empty until a type is picked again.
    ''' </summary>
    Public Sub FWLXShow()
        Dim dbCall As eCommDBCall
        Dim MyCts As Collection
        Dim tempFWLX As LX
        Me.ListBox1.Items.Clear()
        Me.ListBox2.Items.Clear()
        Me.Label3.Text = ""
        Me.Label4.Text = ""

        dbCall = New eCommDBCall
        MyCts = dbCall.ShowFWLX

        For Each tempFWLX In MyCts
            Me.ListBox1.Items.Add(tempFWLX.LX)
        Next

    End Sub

    ''' <summary>
    ''' Label3 takes the ID of the type named sMC.
    ''' </summary>
    Public Sub FWLXShowByMC(ByVal sMC As String)
        Dim SP2 As eCommDBCall
        Dim MyCts As Collection
        Dim tempFWLX As LX

        Me.Label3.Text = ""

        SP2 = New eCommDBCall
        MyCts = SP2.ShowFWLXByMC(sMC)

        ' If the lookup returns several rows, the last one's ID stays; if it returns none, Label3
        ' stays empty and the caller skips the name list.
        For Each tempFWLX In MyCts
            Me.Label3.Text = tempFWLX.ID
        Next

    End Sub

    ''' <summary>
    ''' Lists the names of the type; the names' IDs are kept in MCIDs in the same order.
    ''' </summary>
    Public Sub FWMCShowByLX(ByVal sLXID As Int32)
        Dim SP2 As eCommDBCall
        Dim tempFWMC As MC

        Me.ListBox2.Items.Clear()
        Me.Label4.Text = ""

        SP2 = New eCommDBCall
        ' Replaced on each call, so it matches what ListBox2 currently shows.
        MCIDs = SP2.ShowFWMCByLX(sLXID)

        For Each tempFWMC In MCIDs
            Me.ListBox2.Items.Add(tempFWMC.MC)
        Next

    End Sub

    Private Sub frmFWLX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FWLXShow()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' TextBox1 gets the picked name so that the modify button can rename it in place.
        Me.TextBox1.Text = Me.ListBox1.Text
        FWLXShowByMC(Me.ListBox1.Text)
        ' With no matching type there is no ID to list names by.
        If Me.Label3.Text <> "" Then
            FWMCShowByLX(Me.Label3.Text)
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        Me.TextBox2.Text = Me.ListBox2.Text
        ' SelectedIndex is -1 when nothing is picked, and no ID is looked up then.
        If Me.ListBox2.SelectedIndex >= 0 Then
            ' ListBox indexes start at 0 and Collection items at 1: the third name, SelectedIndex
            ' 2, is MCIDs(3).
            Me.Label4.Text = MCIDs(Me.ListBox2.SelectedIndex + 1).ID
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.TextBox1.Text = "" Then
            MsgBox("服务类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        dbCall.AddLX(Me.TextBox1.Text)
        FWLXShow()
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Me.Label3.Text = "" Then
            MsgBox("请选择需要修改的内容", MsgBoxStyle.Information, "提示")
            Exit Sub
        End If
        If Me.TextBox1.Text = "" Then
            MsgBox("服务类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        ' The ID in Label3 picks the row to change, and TextBox1 supplies the new name.
        dbCall.ModifyFWLX(Me.Label3.Text, Me.TextBox1.Text)
        FWLXShow()
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' ListBox1.Text is empty only when no type is selected; the delete goes by that name, not
        ' by Label3's ID.
        If Me.ListBox1.Text = "" Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示") = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            dbCall.DeleteLX(Me.ListBox1.Text)
            FWLXShow()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' A name can only be added under a selected type, whose ID in Label3 becomes its parent.
        If Me.Label3.Text = "" Then
            MsgBox("服务类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.TextBox2.Text = "" Then
            MsgBox("服务名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        dbCall.AddFWMC(Me.Label3.Text, Me.TextBox2.Text)
        ' Only the current type's names are reloaded; Label3 keeps its ID, so further adds land
        ' under the same type.
        FWMCShowByLX(Me.Label3.Text)
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Me.Label4.Text = "" Then
            MsgBox("请选择需要修改的内容", MsgBoxStyle.Information, "提示")
            Exit Sub
        End If
        If Me.TextBox2.Text = "" Then
            MsgBox("服务名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        ' Label4 holds the picked name's ID; Label3 only decides which list is reloaded
        ' afterwards.
        dbCall.ModifyFWMC(Me.Label4.Text, Me.TextBox2.Text)
        FWMCShowByLX(Me.Label3.Text)
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If Me.ListBox2.Text = "" Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示") = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            ' Deletes by the name text shown, not by the ID in Label4.
            dbCall.DeleteFWMC(Me.ListBox2.Text)
            FWMCShowByLX(Me.Label3.Text)
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Close()
    End Sub
End Class
