''' <summary>
''' Keeps two linked lists of CPLX and CPMC records in step with the database through eCommDBCall.
''' ListBox1 holds CPLX MC values. Picking one puts its ID into Label3 and fills ListBox2 with that
''' ID's CPMC rows, whose collection stays in MCIDs so that picking a row in ListBox2 puts its ID
''' into Label4. Label3 and Label4 serve as the current selections, and an empty label means nothing
''' is picked. Buttons 1–3 add, modify and delete CPLX, Buttons 4–6 do the same for CPMC under
''' Label3's ID, and each change reloads the affected list.
''' </summary>
Public Class frmWPWH
    ''' <summary>
    ''' MCIDs lines up with ListBox2 by position. It is a VB Collection, so it is 1-based: list
    ''' index i matches MCIDs item i+1.
    ''' </summary>
    Private MCIDs As Collection

    Public Sub CPLXShow()
        Dim dbCall As eCommDBCall
        Dim MyCts As Collection
        Dim tempCPLX As CPLX
        ' The lists and both ID labels are cleared first, so the Label3 and Label4 checks in
        ' Buttons 2, 4 and 5 see no selection until the user picks again.
        Me.ListBox1.Items.Clear()
        Me.ListBox2.Items.Clear()
        Me.Label3.Text = ""
        Me.Label4.Text = ""

        dbCall = New eCommDBCall
        MyCts = dbCall.ShowCPLX

        For Each tempCPLX In MyCts
            Me.ListBox1.Items.Add(tempCPLX.MC)
        Next

    End Sub

    ''' <summary>
    ''' Label3 takes the ID of the type named sMC.
    ''' </summary>
    Public Sub CPLXShowByMC(ByVal sMC As String)
        Dim SP2 As eCommDBCall
        Dim MyCts As Collection
        Dim tempCPLX As CPLX

        Me.Label3.Text = ""

        SP2 = New eCommDBCall
        MyCts = SP2.ShowCPLXByMC(sMC)

        ' If several rows match, the last ID wins. If none match, Label3 stays empty, and
        ' ListBox1_SelectedIndexChanged then skips loading ListBox2.
        For Each tempCPLX In MyCts
            Me.Label3.Text = tempCPLX.ID
        Next

    End Sub

    ''' <summary>
    ''' Lists the names of the type; the names' IDs are kept in MCIDs in the same order.
    ''' </summary>
    Public Sub CPMCShowByLX(ByVal sCPLXID As Int32)
        Dim SP2 As eCommDBCall
        Dim tempCPMC As CPMC

        Me.ListBox2.Items.Clear()
        Me.Label4.Text = ""

        SP2 = New eCommDBCall
        ' MCIDs is replaced whole on each call, which keeps it aligned with the ListBox2 items
        ' added below in the same order.
        MCIDs = SP2.ShowCPMCByLX(sCPLXID)

        For Each tempCPMC In MCIDs
            Me.ListBox2.Items.Add(tempCPMC.MC)
        Next

    End Sub

    Private Sub frmWPWH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CPLXShow()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' TextBox1 gets the picked MC, so Button1 and Button2 start from it as the text to add or
        ' to rename to.
        Me.TextBox1.Text = Me.ListBox1.Text
        CPLXShowByMC(Me.ListBox1.Text)
        If Me.Label3.Text <> "" Then
            ' Label3's text is passed to an Int32 parameter, which relies on implicit conversion,
            ' so it must hold numeric text.
            CPMCShowByLX(Me.Label3.Text)
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        Me.TextBox2.Text = Me.ListBox2.Text
        ' SelectedIndex is -1 when nothing is selected, and MCIDs(0) would be out of range for the
        ' 1-based Collection.
        If Me.ListBox2.SelectedIndex >= 0 Then
            ' For example, picking the third item gives SelectedIndex 2, which reads MCIDs(3).
            Me.Label4.Text = MCIDs(Me.ListBox2.SelectedIndex + 1).ID
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.TextBox1.Text = "" Then
            MsgBox("产品类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        ' CPLXShow below clears Label3, ListBox2 and Label4, so the user must pick again before
        ' working on CPMC.
        dbCall.AddCPLX(Me.TextBox1.Text)
        CPLXShow()
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Me.Label3.Text = "" Then
            MsgBox("请选择需要修改的内容", MsgBoxStyle.Information, "提示")
            Exit Sub
        End If
        If Me.TextBox1.Text = "" Then
            MsgBox("产品类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        ' The record to change is found by the ID in Label3, not by the old name, so TextBox1 may
        ' hold any new name.
        dbCall.ModifyCPLX(Me.Label3.Text, Me.TextBox1.Text)
        CPLXShow()
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Me.ListBox1.Text = "" Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示") = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            ' The delete is keyed by the MC text shown in ListBox1, not by Label3's ID.
            dbCall.DeleteCPLX(Me.ListBox1.Text)
            CPLXShow()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.Label3.Text = "" Then
            MsgBox("产品类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.TextBox2.Text = "" Then
            MsgBox("产品名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        ' The new CPMC goes under the ID in Label3. Only ListBox2 is reloaded, so Label3 keeps its
        ' value for further additions.
        dbCall.AddCPMC(Me.Label3.Text, Me.TextBox2.Text)
        CPMCShowByLX(Me.Label3.Text)
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Me.Label4.Text = "" Then
            MsgBox("请选择需要修改的内容", MsgBoxStyle.Information, "提示")
            Exit Sub
        End If
        If Me.TextBox2.Text = "" Then
            MsgBox("产品名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        ' The row is found by its ID in Label4. CPMCShowByLX then clears Label4, so a second edit
        ' needs a new pick.
        dbCall.ModifyCPMC(Me.Label4.Text, Me.TextBox2.Text)
        CPMCShowByLX(Me.Label3.Text)
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If Me.ListBox2.Text = "" Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示") = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            ' The delete is keyed by the CPMC MC text shown in ListBox2, not by the ID in Label4.
            dbCall.DeleteCPMC(Me.ListBox2.Text)
            CPMCShowByLX(Me.Label3.Text)
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Close()
    End Sub
End Class
