''' <summary>
''' Records a member top-up: it fills the local tables and drop-downs on Load and again on each
''' Activated, looks up the member name and account balance as their keys are typed, and on Button1
''' writes five linked records in one transaction. Em and ZH fill the employee and account lists,
''' while KHByKH and ZHByMC fill the member name and balance boxes that Button1 then checks and
''' uses. Button1 lends CZJLTableAdapter's connection and transaction to the other four adapters and
''' takes them back in Finally. After a successful top-up it refreshes frmCZ's list and leaves
''' Button1 disabled on this form.
''' </summary>
Public Class frmCZhi
    ''' <summary>
    ''' Fills ComboBox1 with each employee's name from ShowEmployee; clearing first keeps repeated
    ''' calls from Activated from adding the names twice.
    ''' </summary>
    Sub Em()
        ComboBox1.Items.Clear()
        Dim ecndb As New eCommDBCall
        Dim colEmployee As Collection
        Dim E As Employee
        colEmployee = ecndb.ShowEmployee()
        For Each E In colEmployee
            ComboBox1.Items.Add(E.EmployeeName)
        Next

    End Sub
    ''' <summary>
    ''' Fills ZHComboBox with the MC of each ZHXX row, cleared first for the same reason as Em.
    ''' </summary>
    Sub ZH()
        ZHComboBox.Items.Clear()
        Dim ecndb As New eCommDBCall
        Dim colZHXX As Collection
        Dim ZHXX As ZHXX
        colZHXX = ecndb.ShowZHXX()
        For Each ZHXX In colZHXX
            ZHComboBox.Items.Add(ZHXX.MC)
        Next

    End Sub
    ''' <summary>
    ''' Shows the YE of the account whose MC matches; it starts at 0, so an unmatched name shows 0,
    ''' and if several rows match, the last one's YE stays.
    ''' </summary>
    Sub ZHByMC(ByVal sMC As String)
        TextBox2.Text = 0
        Dim ecndb As New eCommDBCall
        Dim colZHXX As Collection
        Dim ZHXX As ZHXX
        colZHXX = ecndb.ShowZHXXByMC(sMC)
        For Each ZHXX In colZHXX
            TextBox2.Text = ZHXX.YE
        Next

    End Sub
    ''' <summary>
    ''' Shows the member name for the typed number, starting from empty, so an unknown number leaves
    ''' the name blank and Button1 and Button3 then refuse to go on.
    ''' </summary>
    Sub KHByKH(ByVal sMC As String)
        CustomerNameTextBox.Text = ""
        Dim ecndb As New eCommDBCall
        Dim colHYLX As Collection
        Dim Cus As Cus
        colHYLX = ecndb.ShowHYLXByKH(sMC)

        For Each Cus In colHYLX
            CustomerNameTextBox.Text = Cus.CustomerName
        Next

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub frmCZhi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SKJLTableAdapter.Fill(Me.DrabeDexDataSet6.SKJL)
        SKJLTableAdapter.Connection.Close()
        Me.ZHMXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHMX)
        ZHXXTableAdapter.Connection.Close()
        Me.JFTableAdapter.Fill(Me.DrabeDexDataSet6.JF)
        JFTableAdapter.Connection.Close()
        Me.CZJLTableAdapter.Fill(Me.DrabeDexDataSet6.CZJL)
        CZJLTableAdapter.Connection.Close()

        ' The receipt number is "SKD" followed by the date and time, zero-padded. The ledger line
        ' and the receipt line below share this number.
        TextBox3.Text = "SKD" & Date.Now.ToString("yyyyMMddHHmmss")

        Call Em()
        Call ZH()
        DateOnDateTimePicker.Value = Today()
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so each partial number triggers a name lookup and refills JF with
    ''' that number's rows.
    ''' </summary>
    Private Sub CustomerNumberTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerNumberTextBox.TextChanged
        Call KHByKH(CustomerNumberTextBox.Text)
        Me.JFTableAdapter.FillByKH(Me.DrabeDexDataSet6.JF, CustomerNumberTextBox.Text)
        JFTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Validate ends any pending control edit before EndEdit, so UpdateAll writes the current
    ''' values of DrabeDexDataSet6.
    ''' </summary>
    Private Sub CZJLBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.CZJLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet6)

    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, focusing the control to fix: member name,
    ''' amount present, amount numeric, balance, account exists, employee.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CustomerNameTextBox.Text = "" Then
            MsgBox("会员不能为空", MsgBoxStyle.Exclamation, "提示 ")
            CustomerNumberTextBox.Focus()
            Exit Sub
        End If
        If TextBox1.Text = "" Then
            MsgBox("充值金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
            TextBox1.Focus()
            Exit Sub
        End If
        If IsNumeric(TextBox1.Text) = False Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            TextBox1.Focus()
            Exit Sub
        End If
        If TextBox2.Text = "" Then
            MsgBox("账户不能为空", MsgBoxStyle.Exclamation, "提示 ")
            TextBox2.Focus()
            Exit Sub
        End If
        ' The account text can be typed freely, so it is looked up by exact name here; zero
        ' matches stops the top-up.
        If New eCommDBCall().ShowZHXXByMC(ZHComboBox.Text).Count = 0 Then
            MsgBox("账户不存在！", MsgBoxStyle.Exclamation, "提示 ")
            ZHComboBox.Focus()
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation, "提示 ")
            ComboBox1.Focus()
            Exit Sub
        End If
        ' The five writes share the top-up list's connection and one transaction, so they are
        ' kept together or not at all.
        Dim tr As SqlClient.SqlTransaction = Nothing
        Try
            ' A SqlTransaction only covers commands on its own connection, so all five adapters
            ' are given the same connection object first.
            JFTableAdapter.Connection = CZJLTableAdapter.Connection
            ZHXXTableAdapter.Connection = CZJLTableAdapter.Connection
            ZHMXTableAdapter.Connection = CZJLTableAdapter.Connection
            SKJLTableAdapter.Connection = CZJLTableAdapter.Connection
            ' The connection must be open before BeginTransaction.
            CZJLTableAdapter.Connection.Open()
            tr = CZJLTableAdapter.Connection.BeginTransaction()
            CZJLTableAdapter.Transaction = tr
            JFTableAdapter.Transaction = tr
            ZHXXTableAdapter.Transaction = tr
            ZHMXTableAdapter.Transaction = tr
            SKJLTableAdapter.Transaction = tr
            CZJLTableAdapter.InsertQuery(CType(TextBox1.Text, Decimal?), DateOnDateTimePicker.Value, ComboBox1.Text, DescriTextBox.Text, CustomerNumberTextBox.Text, CustomerNameTextBox.Text)
            JFTableAdapter.CZ(CType(TextBox1.Text, Decimal?), CustomerNumberTextBox.Text)
            ZHXXTableAdapter.ZJRZ(CType(TextBox1.Text, Decimal?), ZHComboBox.Text)
            ' The sixth argument is the amount plus the shown balance, e.g. 100 onto 250 gives
            ' 350. Val turns an empty or non-numeric ZHMXIDTextBox into 0.
            ZHMXTableAdapter.InsertQuery(TextBox3.Text, DateOnDateTimePicker.Value, ZHComboBox.Text, 0, CType(TextBox1.Text, Decimal?), CDec(TextBox1.Text) + CDec(TextBox2.Text), "会员充值", ComboBox1.Text, "充值", DescriTextBox.Text, CType(Val(ZHMXIDTextBox.Text), Decimal))
            SKJLTableAdapter.InsertQuery(ComboBox1.Text, DateOnDateTimePicker.Value, CType(TextBox1.Text, Decimal), 0, "会员充值", CustomerNumberTextBox.Text, CustomerNameTextBox.Text, TextBox3.Text, 0, TextBox6.Text)
            tr.Commit()
        Catch ex As System.Exception
            ' tr is still Nothing if the failure came before BeginTransaction, so there is then
            ' nothing to roll back.
            If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            ' Exit Sub here still runs Finally first, so the connection closes and the success
            ' steps below are skipped.
            Exit Sub
        Finally
            ' Clearing the transactions lets later Fill calls, such as those in Activated, run
            ' outside the finished transaction.
            CZJLTableAdapter.Transaction = Nothing
            JFTableAdapter.Transaction = Nothing
            ZHXXTableAdapter.Transaction = Nothing
            ZHMXTableAdapter.Transaction = Nothing
            SKJLTableAdapter.Transaction = Nothing
            CZJLTableAdapter.Connection.Close()
        End Try
        MsgBox("充值成功", MsgBoxStyle.Exclamation, "提示 ")
        ' Refreshes the top-up list on frmCZ so it shows the new record.
        frmCZ.CZJLTableAdapter.Fill(frmCZ.DrabeDexDataSet6.CZJL)
        frmCZ.CZJLTableAdapter.Connection.Close()
        Button1.Enabled = False

    End Sub

    ''' <summary>
    ''' Opens frmXGMM only once a member name has been found for the typed number.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If CustomerNameTextBox.Text = "" Then
            MsgBox("会员不能为空", MsgBoxStyle.Exclamation, "提示 ")
            CustomerNumberTextBox.Focus()
            Exit Sub
        End If
        frmXGMM.Show()
    End Sub

    Private Sub ZHComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZHComboBox.SelectedIndexChanged

    End Sub

    Private Sub ZHComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZHComboBox.TextChanged
        Call ZHByMC(ZHComboBox.Text)
    End Sub

    ''' <summary>
    ''' TextBox6 holds the amount in capital form; it is saved as the last value of the receipt line
    ''' in Button1.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        TextBox6.Text = Currency.Converter.ConvertToCapsString(TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Lets through digits, backspace and only one '.', e.g. a second '.' in "12.5" is dropped.
    ''' Pasted text skips this filter, and Button1's IsNumeric check then rejects it.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(TextBox1.Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' This repeats the Load steps whenever the form regains focus, which gives a new receipt
    ''' number. Only Load sets the date to today, so a date picked earlier stays.
    ''' </summary>
    Private Sub frmCZhi_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' This also runs when a message box or frmXGMM closes and focus returns here.
        Me.SKJLTableAdapter.Fill(Me.DrabeDexDataSet6.SKJL)
        SKJLTableAdapter.Connection.Close()
        Me.ZHMXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHMX)
        ZHXXTableAdapter.Connection.Close()
        Me.JFTableAdapter.Fill(Me.DrabeDexDataSet6.JF)
        JFTableAdapter.Connection.Close()
        Me.CZJLTableAdapter.Fill(Me.DrabeDexDataSet6.CZJL)
        CZJLTableAdapter.Connection.Close()

        TextBox3.Text = "SKD" & Date.Now.ToString("yyyyMMddHHmmss")

        Call Em()
        Call ZH()
    End Sub
End Class
