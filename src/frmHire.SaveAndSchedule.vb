' Checks the lease form, previews a rent payment schedule and, on submit, writes a hire record
' with its receivable and settlement rows through table adapters. The two date pickers keep
' TextBox11 set to their month difference. Both the preview and the submit handler read that count
' to size their loops over months, quarters, half-years or years, as ComboBox1 selects. The
' preview only fills text boxes. Submit checks the fields in a fixed order, asks for confirmation,
' then makes its inserts one call at a time. Typing a contract number reloads its detail rows, and
' EMShow fills the handler list that submit reads.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Partial Public Class frmHire
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the inputs, then writes one hire row, one deposit row and a payment-method-specific
    ''' set of receivable (Ys) and settlement (JSD) rows. Every Ys row shares sBH, and JSD rows use
    ''' sBH with a "-n" suffix. The checks are nested, so only the first failing field is reported
    ''' and nothing is written.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sBH As String
        Dim sDescri As String
        ' Date parts are zero padded to a fixed length, down to milliseconds, and every row of
        ' one submission shares the base number.
        sBH = "YSBH" & Format(Now, "yyyyMMddHHmmssfff")
        ' The description is read here, before any branch below overwrites DescriTextBox with the
        ' schedule text. So the inserted rows carry the text as it was when the button was
        ' pressed.
        sDescri = DescriTextBox.Text


        If TextBox1.Text = "" Then
            Dim sMsg As String
            sMsg = "客户编号不能为空！"
            MsgBox(sMsg, MsgBoxStyle.Exclamation, "提示 ")
        Else
            If TextBox2.Text = "" Then
                Dim sMsg As String
                sMsg = "客户名称不能为空！"
                MsgBox(sMsg, MsgBoxStyle.Exclamation, "提示 ")
            Else
                If BHTextBox.Text = "" Then
                    Dim sMsg As String
                    sMsg = "合同编号不能为空！"
                    MsgBox(sMsg, MsgBoxStyle.Exclamation, "提示 ")
                Else
                    If TextBox4.Text = "" Then
                        Dim sMsg As String
                        sMsg = "联系人不能为空！"
                        MsgBox(sMsg, MsgBoxStyle.Exclamation, "提示 ")
                    Else
                        If TextBox6.Text = "" Then
                            Dim sMsg As String
                            sMsg = "联系人电话不能为空！"
                            MsgBox(sMsg, MsgBoxStyle.Exclamation, "提示 ")
                        Else
                            If CKComboBox.Text = "" Then
                                Dim sMsg As String
                                sMsg = "计费方式不能为空！"
                                MsgBox(sMsg, MsgBoxStyle.Exclamation, "提示 ")
                            Else
                                If ComboBox1.Text = "" Then
                                    Dim sMsg As String
                                    sMsg = "付款方式不能为空！"
                                    MsgBox(sMsg, MsgBoxStyle.Exclamation, "提示 ")
                                Else
                                    ' TextBox9 must hold a number here. Button6_Click fills it, so
                                    ' running the preview first satisfies this check unless the
                                    ' user typed a value.
                                    If Not IsNumeric(TextBox7.Text) Then
                                        Dim sMsg = "押金应为数字！"
                                        MsgBox(sMsg, MsgBoxStyle.Exclamation, "提示 ")
                                    Else
                                        If Not IsNumeric(TextBox8.Text) Then
                                            Dim sMsg = "租金应为数字！"
                                            MsgBox(sMsg, MsgBoxStyle.Exclamation, "提示 ")
                                        Else
                                            If Not IsNumeric(TextBox9.Text) Then
                                                Dim sMsg = "本次付款应为数字！"
                                                MsgBox(sMsg, MsgBoxStyle.Exclamation, "提示 ")
                                            Else
                                                ' Only a start strictly later than the return date
                                                ' is rejected; equal dates pass.
                                                If DateOnDateTimePicker.Value > DateTimePicker1.Value Then
                                                    Dim sMsg = "租赁时间不能晚于归还时间！"
                                                    MsgBox(sMsg, MsgBoxStyle.Exclamation, "提示 ")
                                                Else
                                                    Dim sResult
                                                    ' DefaultButton2 makes "No" the default, so pressing
                                                    ' Enter on this prompt does not submit.
                                                    sResult = MsgBox("您是否确定要提交该项记录", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "提示")
                                                    If sResult = MsgBoxResult.Yes Then
                                                        Try
                                                            ' The hire row goes in first, with status "在租". The
                                                            ' deposit and rent amounts are converted with CDec
                                                            ' after the IsNumeric checks above.
                                                            Me.HireTableAdapter.InsertQuery(BHTextBox.Text, TextBox1.Text, TextBox2.Text, TextBox4.Text, TextBox5.Text, _
                                        TextBox6.Text, TextBox3.Text, DateOnDateTimePicker.Value, DateTimePicker1.Value, CDate("2069-1-1"), CKComboBox.Text, sDescri, "在租", CDec(TextBox7.Text), ComboBox1.Text, CDec(TextBox8.Text))
                                                            ' First day of the start month, plus the value
                                                            ' Data_GetMonth_Last_Day returns for the start date.
                                                            ' The yearly branch resets and uses these for its
                                                            ' "-0" settlement row.
                                                            Dim dtfrist1 As New Date(DateOnDateTimePicker.Value.Year, DateOnDateTimePicker.Value.Month, 1)
                                                            Dim dtend1 As Date = Data_GetMonth_Last_Day(DateOnDateTimePicker.Value)
                                                            ' The deposit row puts the deposit amount in both
                                                            ' amount arguments, dates it at the lease start and
                                                            ' marks it "待付".
                                                            Me.YsTableAdapter1.InsertQuery(sBH, BHTextBox.Text, TextBox1.Text, CDec(TextBox7.Text), CDec(TextBox7.Text), JBRComboBox.Text, DateOnDateTimePicker.Value, "押金", 0, "", Today, "待付", "", 1, 1, 0)

                                                            '月付
                                                            If ComboBox1.Text = "月付" Then
                                                                ' The first rent row is dated Today rather than the
                                                                ' lease start. The loop then adds rows for later
                                                                ' months. For a 12-month lease the loop runs i = 1
                                                                ' to 11, giving 12 rent rows in all.
                                                                Me.YsTableAdapter1.InsertQuery(sBH, BHTextBox.Text, TextBox1.Text, CDec(CSng(TextBox8.Text)), CDec(CSng(TextBox8.Text) * 12), JBRComboBox.Text, Today, sDescri, 0, "", Today, "待付", "", 1, 1, 0)
                                                                Dim strsql As String = ""
                                                                Dim dt1 As Date = DateOnDateTimePicker.Value
                                                                ' TextBox11.Text is converted from string to a
                                                                ' number implicitly, and the limit is evaluated
                                                                ' once. A month count of 1 or less gives a limit
                                                                ' below 1, so the loop body never runs.
                                                                For i As Integer = 1 To TextBox11.Text - 1
                                                                    Dim bh2 As String = sBH & "-" & CStr(i) '付款编号

                                                                    ' AddMonths clamps to the month's last valid day, so
                                                                    ' a start on the 31st still lands in the intended
                                                                    ' month. Only its year and month are used for the
                                                                    ' first-of-month value.
                                                                    Dim dtfrist As New Date(dt1.AddMonths(i).Year, dt1.AddMonths(i).Month, 1)
                                                                    Dim dtend As Date = Data_GetMonth_Last_Day(dt1.AddMonths(i))


                                                                    ' The preview text prices a month as 30 times the
                                                                    ' rent box value, e.g. 50 gives 1500. The rows below
                                                                    ' store the rent box value itself.
                                                                    strsql = strsql & CStr(dt1.AddMonths(i)) & "需要付款：" & CSng(TextBox8.Text) * 30 & "元"

                                                                    Me.YsTableAdapter1.InsertQuery(sBH, BHTextBox.Text, TextBox1.Text, CDec(CSng(TextBox8.Text)), CDec(CSng(TextBox8.Text) * 12), JBRComboBox.Text, dt1.AddMonths(i), sDescri, 0, "", Today, "待付", "", 1, 1, 0)
                                                                    ' Settlement rows are numbered from sBH-1, one per
                                                                    ' later month, and carry that month's year, month
                                                                    ' and period bounds.
                                                                    Me.JSDTableAdapter.InsertQuery(bh2, TextBox2.Text, BHTextBox.Text, Year(dt1.AddMonths(i)), Month(dt1.AddMonths(i)), dtfrist, dtend, CDec(CSng(TextBox8.Text)), 0, 0, 0, 0, 0, CKComboBox.Text, Today, "")

                                                                Next
                                                                ' The schedule text replaces the description box
                                                                ' only after all the loop's inserts have run.
                                                                DescriTextBox.Text = strsql
                                                            End If
                                                            '季付
                                                            If ComboBox1.Text = "季付" Then

                                                                ' As in the monthly branch, the first row is dated
                                                                ' Today. For 12 months the loop runs i = 1 to 3,
                                                                ' adding rows at months 3, 6 and 9, for 4 rows in
                                                                ' all.
                                                                Me.YsTableAdapter1.InsertQuery(sBH, BHTextBox.Text, TextBox1.Text, CDec(CSng(TextBox8.Text)), CDec(CSng(TextBox8.Text) * 12), JBRComboBox.Text, Today, sDescri, 0, "", Today, "待付", "", 1, 1, 0)

                                                                Dim strsql As String = ""
                                                                Dim dt1 As Date = DateOnDateTimePicker.Value
                                                                ' The "/" operator gives a Double, and the For limit
                                                                ' is rounded to Integer with banker's rounding. So
                                                                ' the limit is months / 3 - 1: 12 months gives 3
                                                                ' quarters, 10 months (about 2.33) gives 2, and 14
                                                                ' months (about 3.67) gives 4.
                                                                For i As Integer = 1 To TextBox11.Text / 3 - 1
                                                                    Dim bh2 As String = sBH & "-" & CStr(i) '付款编号

                                                                    ' The period bounds come from the month that starts
                                                                    ' each quarter, i * 3 months after the start date.
                                                                    Dim dtfrist As New Date(dt1.AddMonths(i * 3).Year, dt1.AddMonths(i * 3).Month, 1)
                                                                    Dim dtend As Date = Data_GetMonth_Last_Day(dt1.AddMonths(i * 3))


                                                                    ' A quarter is previewed as rent × 30 × 3, e.g. 100
                                                                    ' gives 9000.
                                                                    strsql = strsql & CStr(dt1.AddMonths(i * 3)) & "需要付款：" & CSng(TextBox8.Text) * 30 * 3 & "元"

                                                                    Me.YsTableAdapter1.InsertQuery(sBH, BHTextBox.Text, TextBox1.Text, CDec(CSng(TextBox8.Text)), CDec(CSng(TextBox8.Text) * 12), JBRComboBox.Text, dt1.AddMonths(i * 3), sDescri, 0, "", Today, "待付", "", 1, 1, 0)

                                                                    Me.JSDTableAdapter.InsertQuery(bh2, TextBox2.Text, BHTextBox.Text, Year(dt1.AddMonths(i * 3)), Month(dt1.AddMonths(i * 3)), dtfrist, dtend, CDec(CSng(TextBox8.Text)), 0, 0, 0, 0, 0, CKComboBox.Text, Today, "")
                                                                Next
                                                                DescriTextBox.Text = strsql
                                                            End If
                                                            '半年付
                                                            If ComboBox1.Text = "半年付" Then
                                                                ' For 12 months the limit is 12 / 6 - 1 = 1, so the
                                                                ' loop adds one row at month 6 after this
                                                                ' Today-dated row.
                                                                Me.YsTableAdapter1.InsertQuery(sBH, BHTextBox.Text, TextBox1.Text, CDec(CSng(TextBox8.Text)), CDec(CSng(TextBox8.Text) * 12), JBRComboBox.Text, Today, sDescri, 0, "", Today, "待付", "", 1, 1, 0)
                                                                ' These reassign the start-month bounds, but nothing
                                                                ' in this branch passes them to an insert.
                                                                dtfrist1 = New Date(DateOnDateTimePicker.Value.Year, DateOnDateTimePicker.Value.Month, 1)
                                                                dtend1 = Data_GetMonth_Last_Day(DateOnDateTimePicker.Value)
                                                                Dim strsql As String = ""
                                                                Dim dt1 As Date = DateOnDateTimePicker.Value
                                                                For i As Integer = 1 To TextBox11.Text / 6 - 1
                                                                    Dim bh2 As String = sBH & "-" & CStr(i) '付款编号
                                                                    Dim dtfrist As New Date(dt1.AddMonths(i * 6).Year, dt1.AddMonths(i * 6).Month, 1)
                                                                    Dim dtend As Date = Data_GetMonth_Last_Day(dt1.AddMonths(i * 6))

                                                                    strsql = strsql & CStr(dt1.AddMonths(i * 6)) & "需要付款：" & CSng(TextBox8.Text) * 30 * 6 & "元"

                                                                    ' This branch writes receivable rows only; no
                                                                    ' settlement rows are inserted here.
                                                                    Me.YsTableAdapter1.InsertQuery(sBH, BHTextBox.Text, TextBox1.Text, CDec(CSng(TextBox8.Text)), CDec(CSng(TextBox8.Text) * 12), JBRComboBox.Text, dt1.AddMonths(i * 6), sDescri, 0, "", Today, "待付", "", 1, 1, 0)

                                                                Next
                                                                DescriTextBox.Text = strsql
                                                            End If
                                                            '年付
                                                            If ComboBox1.Text = "年付" Then
                                                                Me.YsTableAdapter1.InsertQuery(sBH, BHTextBox.Text, TextBox1.Text, CDec(CSng(TextBox8.Text)), CDec(CSng(TextBox8.Text) * 12), JBRComboBox.Text, Today, sDescri, 0, "", Today, "待付", "", 1, 1, 0)
                                                                dtfrist1 = New Date(DateOnDateTimePicker.Value.Year, DateOnDateTimePicker.Value.Month, 1)
                                                                dtend1 = Data_GetMonth_Last_Day(DateOnDateTimePicker.Value)
                                                                ' Only the yearly branch writes a settlement row for
                                                                ' the starting month, numbered sBH-0. Loop rows
                                                                ' continue from sBH-1.
                                                                Me.JSDTableAdapter.InsertQuery(sBH & "-0", TextBox2.Text, BHTextBox.Text, Year(DateOnDateTimePicker.Value), Month(DateOnDateTimePicker.Value), dtfrist1, dtend1, CDec(CSng(TextBox8.Text)), 0, 0, 0, 0, 0, CKComboBox.Text, Today, "")

                                                                Dim strsql As String = ""
                                                                Dim dt1 As Date = DateOnDateTimePicker.Value
                                                                ' For 24 months the limit is 24 / 12 - 1 = 1, giving
                                                                ' one extra row one year after the start. Anything
                                                                ' under 24 months gives no loop rows.
                                                                For i As Integer = 1 To TextBox11.Text / 12 - 1
                                                                    Dim bh2 As String = sBH & "-" & CStr(i) '付款编号

                                                                    strsql = strsql & CStr(dt1.AddYears(i)) & "需要付款：" & CSng(TextBox8.Text) * 30 * 12 & "元"

                                                                    Me.YsTableAdapter1.InsertQuery(sBH, BHTextBox.Text, TextBox1.Text, CDec(CSng(TextBox8.Text)), CDec(CSng(TextBox8.Text) * 12), JBRComboBox.Text, dt1.AddYears(i), sDescri, 0, "", Today, "待付", "", 1, 1, 0)
                                                                    ' Year, month and period bounds come from the
                                                                    ' month of the yearly payment.
                                                                    Me.JSDTableAdapter.InsertQuery(bh2, TextBox2.Text, BHTextBox.Text, Year(dt1.AddYears(i)), Month(dt1.AddYears(i)), New Date(dt1.AddYears(i).Year, dt1.AddYears(i).Month, 1), Data_GetMonth_Last_Day(dt1.AddYears(i)), CDec(CSng(TextBox8.Text)), 0, 0, 0, 0, 0, CKComboBox.Text, Today, "")


                                                                Next
                                                                DescriTextBox.Text = strsql
                                                            End If

                                                        Catch ex As DBConcurrencyException
                                                            ' A concurrency failure is reported and the handler
                                                            ' exits. The success message, grid refill and button
                                                            ' hiding below are then skipped.
                                                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                                                            Exit Sub
                                                        Catch ex As Exception
                                                            ' Any other failure takes the same exit. Inserts
                                                            ' made before the failing call are not undone here.
                                                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                                                            Exit Sub
                                                        End Try


                                                        ' This is reached only when every insert
                                                        ' succeeded.
                                                        Dim dMsg = "信息添加成功！"
                                                        MsgBox(dMsg, MsgBoxStyle.Exclamation, "提示 ")
                                                        ' Reloads the Hire table so the grid shows the new
                                                        ' contract, then closes the adapter's connection
                                                        ' explicitly.
                                                        Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
                                                        Me.HireTableAdapter.Connection.Close()

                                                        ' Hiding both buttons after a successful submit
                                                        ' stops the same form from being submitted again.
                                                        Me.Button1.Visible = False
                                                        Me.Button2.Visible = False
                                                    Else

                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Computes totals and a schedule preview from the same inputs Button1 uses, without writing to
    ''' the database. Like submit, it reads the month count from TextBox11.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim DateSpan As Single = 0
        ' DateDiff "d" counts whole days between the pickers. The Long result is stored in a
        ' Single.
        DateSpan = DateDiff("d", DateOnDateTimePicker.Value, DateTimePicker1.Value)
        If Not IsNumeric(TextBox8.Text) Then
            MsgBox("租金应为数字！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(TextBox7.Text) Then
            MsgBox("押金应为数字！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' TextBox12 holds the rent box value times the day count, e.g. 100 over 31 days gives
        ' 3100.
        TextBox12.Text = CSng(TextBox8.Text) * DateSpan

        '月付
        If ComboBox1.Text = "月付" Then
            ' The first payment is one period's rent plus the deposit. Monthly uses rent × 30 +
            ' deposit, so rent 100 and deposit 500 give 3500.
            TextBox9.Text = CSng(TextBox8.Text) * 30 + CSng(TextBox7.Text)
            Dim strsql As String = ""

            Dim dt1 As Date = DateOnDateTimePicker.Value
            For i As Integer = 1 To TextBox11.Text - 1

                strsql = strsql & CStr(dt1.AddMonths(i)) & "需要付款：" & CSng(TextBox8.Text) * 30 & "元"

            Next
            DescriTextBox.Text = strsql
        End If
        '季付
        If ComboBox1.Text = "季付" Then
            ' Quarterly first payment: rent × 90 + deposit, so rent 100 and deposit 500 give 9500.
            TextBox9.Text = CSng(TextBox8.Text) * 30 * 3 + CSng(TextBox7.Text)
            Dim strsql As String = ""
            Dim dt1 As Date = DateOnDateTimePicker.Value
            ' 12 months lists quarters at months 3, 6 and 9.
            For i As Integer = 1 To TextBox11.Text / 3 - 1

                strsql = strsql & CStr(dt1.AddMonths(i * 3)) & "需要付款：" & CSng(TextBox8.Text) * 30 * 3 & "元"

            Next
            DescriTextBox.Text = strsql
        End If
        '半年付
        If ComboBox1.Text = "半年付" Then
            ' The half-year first payment covers 180 rent units plus the deposit.
            TextBox9.Text = CSng(TextBox8.Text) * 30 * 6 + CSng(TextBox7.Text)
            Dim strsql As String = ""
            Dim dt1 As Date = DateOnDateTimePicker.Value
            For i As Integer = 1 To TextBox11.Text / 6 - 1

                strsql = strsql & CStr(dt1.AddMonths(i * 6)) & "需要付款：" & CSng(TextBox8.Text) * 30 * 6 & "元"

            Next
            DescriTextBox.Text = strsql
        End If
        '年付
        If ComboBox1.Text = "年付" Then
            ' The yearly first payment covers 360 rent units plus the deposit. Its loop lists one
            ' date per later full year.
            TextBox9.Text = CSng(TextBox8.Text) * 30 * 12 + CSng(TextBox7.Text)
            Dim strsql As String = ""
            Dim dt1 As Date = DateOnDateTimePicker.Value
            For i As Integer = 1 To TextBox11.Text / 12 - 1

                strsql = strsql & CStr(dt1.AddYears(i)) & "需要付款：" & CSng(TextBox8.Text) * 30 * 12 & "元"

            Next
            DescriTextBox.Text = strsql
        End If
    End Sub

    Private Sub DateOnDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateOnDateTimePicker.ValueChanged
        ' DateDiff "m" counts month boundaries crossed and ignores the day of month. So
        ' mid-January to early December of the same year gives 11, and a return date before the
        ' start gives a negative count.
        TextBox11.Text = DateDiff("m", DateOnDateTimePicker.Value, DateTimePicker1.Value)
    End Sub
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Both pickers update TextBox11, so the count follows whichever date changed last.
        TextBox11.Text = DateDiff("m", DateOnDateTimePicker.Value, DateTimePicker1.Value)
    End Sub


    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        frmHireNR.ShowDialog()
    End Sub

    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        ' Reloads the detail rows for the contract number on every text change, including each
        ' keystroke. The connection is then closed.
        HireNRTableAdapter.FillBYBH(Me.DrabeDexDataSet2.HireNR, BHTextBox.Text)
        HireNRTableAdapter.Connection.Close()
    End Sub


    Private Sub RKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RKDDataGridView.CellContentClick

    End Sub

    Private Sub RKDDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles RKDDataGridView.CellFormatting

        ' Even row indexes, starting with row 0, get AntiqueWhite; odd ones get PowderBlue. The
        ' colour follows row position, not row data.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub RKDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RKDNRDataGridView.CellContentClick

    End Sub
    ''' <summary>
    ''' Fills the handler combo box whose Text the submit handler stores on each receivable row.
    ''' </summary>
    Sub EMShow()
        Dim dbCall As eCommDBCall
        Dim rsData As Collection
        Dim Emp As Employee

        ' Clearing first means repeated calls replace the list instead of appending duplicate
        ' names.
        JBRComboBox.Items.Clear()

        dbCall = New eCommDBCall
        rsData = dbCall.ShowEmployee()
        ' Each item in the returned Collection is handled as an Employee, and its EmployeeName is
        ' what gets added.
        For Each Emp In rsData


            JBRComboBox.Items.Add(Emp.EmployeeName)

        Next
        ' Class_Terminate_Renamed is called once the names are copied. It is not reached if the
        ' loop throws.
        dbCall.Class_Terminate_Renamed()
    End Sub

End Class
