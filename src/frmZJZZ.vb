''' <summary>
''' 户间转账: moves an amount from one account of ZHXX to another and posts both sides to the
''' account ledger ZHMX, the way frmZJRZ posts a direct entry (Dai goes out, Jie comes in).
''' </summary>
Public Class frmZJZZ
    Private Sub frmZJZZ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The ZHXX dataset is filled once here and refilled after each transfer.
        Me.ZHXXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHXX)
        Me.ZHXXTableAdapter.Connection.Close()
        Call ZH()     '账户
        Call Em()     '经办人
        Call BM() '部门
        ' Calling the New button's handler resets the fields and gives the form a fresh transfer
        ' number on opening.
        Call ToolStripButton1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The balance of the account named sMC, 0 when no account has that name.
    ''' </summary>
    Public Shared Function YEByMC(sMC As String) As Decimal
        Dim YH As New eCommDBCall
        Dim col2 As Collection
        col2 = YH.ShowZHXXByMC(sMC)
        ' When several accounts share the name, the last one with a numeric YE sets the result,
        ' and a non-numeric YE is ignored.
        YEByMC = 0
        Dim dbb As ZHXX
        For Each dbb In col2
            If IsNumeric(dbb.YE) Then YEByMC = CDec(dbb.YE)
        Next
    End Function

    ''账户
    Public Sub ZH()
        ' Both lists get every account, so either can be the paying or receiving side;
        ' Button1_Click rejects choosing the same name for both.
        Me.ZCZHComboBox.Items.Clear()
        Me.ZRZHComboBox.Items.Clear()
        Dim YH As New eCommDBCall
        Dim col2 As Collection
        col2 = YH.ShowZHXX()

        Dim dbb As ZHXX
        For Each dbb In col2
            Me.ZCZHComboBox.Items.Add(dbb.MC)
            Me.ZRZHComboBox.Items.Add(dbb.MC)
        Next
    End Sub
    ''经办人
    Public Sub Em()
        Me.JBRComboBox.Items.Clear()
        Dim YH As New eCommDBCall
        Dim col2 As Collection
        col2 = YH.ShowEmployee()
        Dim dbb As Employee
        For Each dbb In col2
            Me.JBRComboBox.Items.Add(dbb.EmployeeName)
        Next
    End Sub
    ''部门
    Public Sub BM()
        Me.BMComboBox.Items.Clear()
        Dim YH As New eCommDBCall
        Dim col2 As Collection
        col2 = YH.ShowBM()
        Dim dbb As BM
        For Each dbb In col2
            Me.BMComboBox.Items.Add(dbb.MC)
        Next
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Me.ZCZHComboBox.Text = ""
        Me.ZRZHComboBox.Text = ""
        Me.JETextBox.Text = "0.00"
        Me.DescriTextBox.Text = ""
        ' The number is "ZZD" plus the time down to the second, and both ledger rows of the
        ' transfer share it.
        Me.BHTextBox.Text = "ZZD" & Date.Now.ToString("yyyyMMddHHmmss")
        Me.DateOnDateTimePicker.Value = Today()
    End Sub

    ''' <summary>
    ''' Checks the entry, then takes the amount off the paying account and adds it to the receiving
    ''' one, each with its ledger row holding the balance after the move.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Me.BHTextBox.Text = "" Then
            MsgBox("转账单不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.ZCZHComboBox.Text = "" Then
            MsgBox("转出账户不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.ZRZHComboBox.Text = "" Then
            MsgBox("转入账户不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.ZCZHComboBox.Text = Me.ZRZHComboBox.Text Then
            MsgBox("转出账户和转入账户不能相同", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.JETextBox.Text = "" Then
            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' OrElse runs CDec only on numeric text. Zero and negative amounts are rejected, so "-5"
        ' and "abc" both get the message.
        If IsNumeric(Me.JETextBox.Text) = False OrElse CDec(Me.JETextBox.Text) <= 0 Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.BMComboBox.Text = "" Then
            MsgBox("部门不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Try
            ' ZZ makes four separate calls, so an exception partway leaves the earlier writes in
            ' place before Catch reports it.
            Call ZZ(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, Me.ZCZHComboBox.Text, Me.ZRZHComboBox.Text, CDec(Me.JETextBox.Text), Me.JBRComboBox.Text, Me.BMComboBox.Text, Me.DescriTextBox.Text)
            Me.ZHXXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHXX)
            Me.ZHXXTableAdapter.Connection.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        ' Both balance boxes are read again so they show the amounts after the move.
        Me.ZCYETextBox.Text = YEByMC(Me.ZCZHComboBox.Text)
        Me.ZRYETextBox.Text = YEByMC(Me.ZRZHComboBox.Text)
        MsgBox("转账已经成功", MsgBoxStyle.Exclamation, "提示 ")
    End Sub

    ''' <summary>
    ''' The transfer itself: both balances through ZHXXTableAdapter.ZJRZ, both ledger rows through
    ''' ZHMXTableAdapter.InsertQuery under the same number (摘要 户间转账).
    ''' </summary>
    Friend Shared Sub ZZ(sBH As String, dDateOn As Date, sZC As String, sZR As String, dJE As Decimal, sJBR As String, sBM As String, sDescri As String)
        Dim ZHXXTableAdapter As New drabeDexDataSet4TableAdapters.ZHXXTableAdapter()
        Dim ZHMXTableAdapter As New drabeDexDataSet4TableAdapters.ZHMXTableAdapter()
        ' YEByMC runs after each ZJRZ call, so each ledger row records the balance after the
        ' change. For example, moving 120 from a balance of 500 records 380, with 120 in the
        ' fourth argument and 0 in the fifth; the receiving side puts 0 in the fourth and 120 in
        ' the fifth.
        ZHXXTableAdapter.ZJRZ(-dJE, sZC)
        ZHMXTableAdapter.InsertQuery(sBH, dDateOn, sZC, dJE, 0, YEByMC(sZC), "户间转账", sJBR, sBM, sDescri, 0)
        ZHXXTableAdapter.ZJRZ(dJE, sZR)
        ZHMXTableAdapter.InsertQuery(sBH, dDateOn, sZR, 0, dJE, YEByMC(sZR), "户间转账", sJBR, sBM, sDescri, 0)
        ' Only the ZHMX adapter's connection is closed explicitly here.
        ZHMXTableAdapter.Connection.Close()
    End Sub

    Private Sub ZCZHComboBox_TextChanged(sender As Object, e As EventArgs) Handles ZCZHComboBox.TextChanged
        ' This runs on every text change, typing included, so each keystroke queries the database;
        ' a name that matches no account shows 0.
        Me.ZCYETextBox.Text = YEByMC(Me.ZCZHComboBox.Text)
    End Sub

    Private Sub ZRZHComboBox_TextChanged(sender As Object, e As EventArgs) Handles ZRZHComboBox.TextChanged
        Me.ZRYETextBox.Text = YEByMC(Me.ZRZHComboBox.Text)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
End Class
