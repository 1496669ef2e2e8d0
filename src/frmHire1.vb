''' <summary>
''' Manages lease-in contracts for rented goods. It creates, edits, deletes and searches contract
''' rows through Hire1TableAdapter, writes deposit and rent payment bills through YFDTableAdapter,
''' and on approval posts the contract's item lines into the stock tables. The contract number in
''' BHTextBox ties these together: changing it refills the item lines, every bill is written under
''' it, and deletion removes lines and bills by it. TextBox10 holds the decimal key that update,
''' approval, undo and delete all require. ToolStripButton1 and ToolStripButton2 only reveal a
''' button pair, and Button1_Click or Button3_Click then does the actual insert or update.
''' Permission codes 280–285 are checked once at load, and each denied code disables its toolbar
''' buttons.
''' </summary>
Public Class frmHire1

    '禁用功能
    Private Sub DisableMenu(ByVal i As Integer)
        ' Maps one permission code to the toolbar buttons it controls. Code 284 turns off both the
        ' approve and undo-approval buttons, and a code outside 280–285 changes nothing. Buttons
        ' are only disabled here and are never re-enabled in this form.
        Select Case i
            Case 280
                Me.ToolStripButton1.Enabled = False
            Case 281
                Me.ToolStripButton2.Enabled = False
            Case 282
                Me.ToolStripButton3.Enabled = False
            Case 283
                Me.ToolStripButton3.Enabled = False
            Case 284
                Me.ToolStripButton6.Enabled = False
                Me.ToolStripButton7.Enabled = False
            Case 285
                Me.ToolStripButton8.Enabled = False
        End Select


    End Sub
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    '显示仓库名称
    Public Sub CKShow()
        ' Clearing first keeps repeated calls from stacking duplicate warehouse names. The list
        ' holds each CK's MC text, and approval and undo both require ComboBox2 to be non-empty.
        Me.ComboBox2.Items.Clear()
        Dim ec As New eCommDBCall
        Dim ecRate As Collection = ec.ShowCK()
        Dim i As CK
        For Each i In ecRate
            Me.ComboBox2.Items.Add(i.MC)
        Next

    End Sub
    '显示负责人
    Public Sub EMShow()
        ' Only EmployeeName is kept, so the contract and its bills later store the chosen name
        ' text rather than an ID.
        Me.JBRComboBox.Items.Clear()
        Dim ec As New eCommDBCall
        Dim ecRate As Collection = ec.ShowEmployee()
        Dim i As Employee
        For Each i In ecRate
            Me.JBRComboBox.Items.Add(i.EmployeeName)
        Next
        ec.Class_Terminate_Renamed()
    End Sub
    '显示供应商
    Public Sub GYSShow()
        ' Supplier names fill ComboBox3, and its text is stored as the supplier on the contract
        ' and on every bill.
        Me.ComboBox3.Items.Clear()
        Dim ec As New eCommDBCall
        Dim ecRate As Collection = ec.ShowGYS()
        Dim i As GYS
        For Each i In ecRate
            Me.ComboBox3.Items.Add(i.MC)
        Next
    End Sub
    '窗体启动
    Private Sub frmHire1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '数据加载
        Me.YFDTableAdapter.Fill(Me.DrabeDexDataSet3.YFD)
        Me.DQKCTableAdapter.Fill(Me.DrabeDexDataSet3.DQKC)
        Me.KCZNRTableAdapter.Fill(Me.DrabeDexDataSet3.KCZNR)
        Me.KCZTableAdapter.Fill(Me.DrabeDexDataSet3.KCZ)

        ' Hire1 is the contract list. It is refilled after every insert, update, approval, undo
        ' and delete, so the grid shows the stored state.
        Me.Hire1TableAdapter.Fill(Me.DrabeDexDataSet2.Hire1)
        '载入仓库列表
        CKShow()
        '载入经办人列表
        EMShow()
        '载入供应商
        GYSShow()
        '权限控制
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        ' Each code from 280 to 285 is tested after GetPo has been given the text of frmMain's
        ' fifth status label. A False result disables that code's buttons through DisableMenu.
        Dim i As Integer
        For i = 280 To 285
            If TestPower(i) = False Then DisableMenu(i)
        Next

    End Sub

    '清空
    Private Sub QK()
        ' Clearing BHTextBox also fires BHTextBox_TextChanged, which refills the item lines for an
        ' empty contract number. TextBox10 is the record key, so emptying it makes update,
        ' approve, undo and delete refuse to run.
        BHTextBox.Text = ""
        TextBox10.Text = ""

        DateOnDateTimePicker.Value = Today
        DateTimePicker1.Value = Today
        ' The amounts reset to the text 0.00, which passes the IsNumeric checks in Button1_Click.
        ' A contract left with a zero deposit therefore creates no deposit bill.
        TextBox7.Text = "0.00"
        TextBox8.Text = "0.00"
        TextBox9.Text = "0.00"
        DescriTextBox.Text = ""
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Button1.Visible = True
        Button2.Visible = True
        QK()
        ' The new contract number is HT followed by 17 timestamp digits, down to milliseconds.
        ' Assigning it fires BHTextBox_TextChanged again, so the item-line grid is filtered to
        ' this number.
        BHTextBox.Text = "HT" & Now.ToString("yyyyMMddHHmmssfff")


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' One base number serves as the first rent bill's number, and later bills append -1, -2
        ' and so on to it. myDescri is captured here, before the schedule text overwrites
        ' DescriTextBox, so every inserted row keeps the user's own description.
        Dim myID As String = "YFBH" & Now.ToString("yyyyMMddHHmmssfff")
        Dim myDescri As String = DescriTextBox.Text
        Dim i As Object
        ' The checks run in order and stop at the first failure with a message. Nothing is written
        ' until all of them pass and the user confirms.
        If BHTextBox.Text = "" Then
            Dim j As String = "合同编号不能为空！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If ComboBox3.Text = "" Then
            Dim j As String = "供应商不能为空！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CKComboBox.Text = "" Then
            Dim j As String = "计费方式不能为空！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            Dim j As String = "付款方式不能为空！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(TextBox7.Text) Then
            Dim j As String = "押金应为数字！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(TextBox8.Text) Then
            Dim j As String = "租金应为数字！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(TextBox9.Text) Then
            Dim j As String = "本次付款应为数字！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Equal values pass, and only a start later than the return value is rejected. The time of
        ' day is part of the comparison.
        If DateOnDateTimePicker.Value > DateTimePicker1.Value Then
            Dim j As String = "租赁时间不能晚于归还时间！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' DefaultButton2 makes No the default button, so pressing Enter cancels. Any answer other
        ' than Yes falls through to the empty Else and writes nothing.
        i = MsgBox("您是否确定要提交该项记录", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "提示")
        If i = vbYes Then
            Try
                ' The contract row is written first, with status 在租. The deposit, rent and payment
                ' mode go in as the raw box text.
                Me.Hire1TableAdapter.InsertQuery(BHTextBox.Text, ComboBox3.Text, JBRComboBox.Text, DateOnDateTimePicker.Value, DateTimePicker1.Value, CDate("2069-1-1"), CKComboBox.Text, myDescri, "在租", TextBox7.Text, ComboBox1.Text, TextBox8.Text)
                '若有押金，生成押金单。
                If CDbl(TextBox7.Text) > 0 Then
                    '生成押金单
                    Dim myYZD As String = "YJBH" & Now.ToString("yyyyMMddHHmmssfff")
                    ' A deposit bill is made only when the deposit is above zero. CDec is safe
                    ' here because TextBox7 passed IsNumeric above.
                    YFDTableAdapter.InsertQuery(myYZD, "押金", Today, ComboBox3.Text, "", "", ComboBox1.Text, Today, "", "", "", JBRComboBox.Text, "", myDescri, CDec(TextBox7.Text), BHTextBox.Text)
                End If
                ' The four mode checks are separate Ifs, but ComboBox1 holds a single text, so at
                ' most one branch runs. Any other text writes only the contract and deposit. Each
                ' branch writes one bill dated today for the first period, then one bill for each
                ' later period.
                If ComboBox1.Text = "月付" Then
                    YFDTableAdapter.InsertQuery(myID, "租入付款", Today, ComboBox3.Text, "", "", ComboBox1.Text, Today, "", "", "", JBRComboBox.Text, "", myDescri, CDec(TextBox8.Text), BHTextBox.Text)
                    '以月为单位
                    Dim myStr As String = ""
                    Dim m1 As Date, m2 As Integer
                    m1 = DateOnDateTimePicker.Value
                    ' The term text is converted implicitly. A 12-month term gives 11 here, so
                    ' together with today's bill the contract gets 12 monthly bills, the later
                    ' ones at start+1 through start+11 months. A term of 0 gives -1 and the loop
                    ' is skipped. Non-numeric text throws into the Catch below after the contract
                    ' and deposit rows are already stored.
                    m2 = TextBox11.Text - 1
                    Dim i1 As Integer
                    For i1 = 1 To m2
                        Dim YFBH As String = myID & "-" & CStr(i1)
                        ' Each entry is a date followed by the amount, and entries are joined with
                        ' no separator between them.
                        myStr = myStr.ToString & m1.AddMonths(i1) & "需要付款：" & CStr(CDec(TextBox8.Text)) & "元"
                        Me.YFDTableAdapter.InsertQuery(YFBH, "租入付款", m1.AddMonths(i1), ComboBox3.Text, "", "", ComboBox1.Text, m1.AddMonths(i1), "", "", "", JBRComboBox.Text, "", myDescri, CDec(TextBox8.Text), BHTextBox.Text)

                    Next
                    ' The schedule is shown in DescriTextBox only after the inserts, so it does
                    ' not reach the stored description.
                    DescriTextBox.Text = myStr
                End If
                '按季度
                If ComboBox1.Text = "季付" Then
                    ' Each quarterly bill is three months of rent, so a rent of 1500 gives 4500.
                    YFDTableAdapter.InsertQuery(myID, "租入付款", Today, ComboBox3.Text, "", "", ComboBox1.Text, Today, "", "", "", JBRComboBox.Text, "", myDescri, CDec(TextBox8.Text) * 3, BHTextBox.Text)
                    '以季度为单位
                    Dim myStr As String = ""
                    Dim m1 As Date, m2 As Integer
                    m1 = DateOnDateTimePicker.Value
                    ' The Double result is rounded to Integer with banker's rounding. 10 / 3 - 1
                    ' = 2.33 becomes 2, and 14 / 3 - 1 = 3.67 becomes 4. A 12-month term gives 3 bills at
                    ' months 3, 6 and 9 after the one dated today.
                    m2 = TextBox11.Text / 3 - 1
                    Dim i1 As Integer
                    For i1 = 1 To m2
                        myStr = myStr.ToString & m1.AddMonths(i1 * 3) & "需要付款：" & CStr(CDec(TextBox8.Text) * 3) & "元"
                        Me.YFDTableAdapter.InsertQuery(myID & "-" & CStr(i1), "租入付款", m1.AddMonths(i1 * 3), ComboBox3.Text, "", "", ComboBox1.Text, m1.AddMonths(i1 * 3), "", "", "", JBRComboBox.Text, "", myDescri, CDec(TextBox8.Text) * 3, BHTextBox.Text)
                    Next
                    DescriTextBox.Text = myStr
                End If
                '按半年
                If ComboBox1.Text = "半年付" Then
                    YFDTableAdapter.InsertQuery(myID, "租入付款", Today, ComboBox3.Text, "", "", ComboBox1.Text, Today, "", "", "", JBRComboBox.Text, "", myDescri, CDec(TextBox8.Text) * 6, BHTextBox.Text)
                    Dim myStr As String = ""
                    Dim m1 As Date, m2 As Integer
                    m1 = DateOnDateTimePicker.Value
                    ' Banker's rounding applies here too. A 12-month term gives 1 later bill at
                    ' start+6 months. A 9-month term gives 0.5, which rounds to 0, so only today's
                    ' bill is written.
                    m2 = TextBox11.Text / 6 - 1
                    Dim i1 As Integer
                    For i1 = 1 To m2
                        myStr = myStr.ToString & m1.AddMonths(i1 * 6) & "需要付款：" & CStr(CDec(TextBox8.Text) * 6) & "元"
                        Me.YFDTableAdapter.InsertQuery(myID & "-" & CStr(i1), "租入付款", m1.AddMonths(i1 * 6), ComboBox3.Text, "", "", ComboBox1.Text, m1.AddMonths(i1 * 6), "", "", "", JBRComboBox.Text, "", myDescri, CDec(TextBox8.Text) * 6, BHTextBox.Text)
                    Next
                    DescriTextBox.Text = myStr
                End If
                '按年
                If ComboBox1.Text = "年付" Then
                    YFDTableAdapter.InsertQuery(myID, "租入付款", Today, ComboBox3.Text, "", "", ComboBox1.Text, Today, "", "", "", JBRComboBox.Text, "", myDescri, CDec(TextBox8.Text) * 12, BHTextBox.Text)
                    '以年为单位
                    Dim myStr As String = ""
                    Dim m1 As Date, m2 As Integer
                    m1 = DateOnDateTimePicker.Value
                    ' A 24-month term gives 1 later bill at start+1 year. A 30-month term gives
                    ' 1.5, which rounds to the even 2 and adds bills at start+1 and start+2 years.
                    m2 = TextBox11.Text / 12 - 1
                    Dim i1 As Integer
                    For i1 = 1 To m2
                        ' Yearly dates step with AddYears, and each bill is twelve months of rent.
                        myStr = myStr.ToString & m1.AddYears(i1) & "需要付款：" & CStr(CDec(TextBox8.Text) * 12) & "元"
                        Me.YFDTableAdapter.InsertQuery(myID & "-" & CStr(i1), "租入付款", m1.AddYears(i1), ComboBox3.Text, "", "", ComboBox1.Text, m1.AddYears(i1), "", "", "", JBRComboBox.Text, "", myDescri, CDec(TextBox8.Text) * 12, BHTextBox.Text)
                    Next
                    DescriTextBox.Text = myStr
                End If

            Catch ex As System.Data.DBConcurrencyException
                ' On any failure the handler exits before the success message and the refill, so
                ' Button1 and Button2 stay visible for another try. Rows written before the
                ' failing call stay in the database.
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            End Try

            Dim j As String = "信息添加成功！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")

            '填充数据
            Me.Hire1TableAdapter.Fill(Me.DrabeDexDataSet2.Hire1)

            ' Hiding the pair ends add mode until ToolStripButton1 is pressed again.
            Button1.Visible = False
            Button2.Visible = False
        Else
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The total is monthly rent times term. For example, 1500 × 12 months = 18000. This
        ' handler does no numeric checks, so non-numeric rent, deposit or term text makes CDec
        ' throw.
        TextBox12.Text = CDec(TextBox8.Text) * CDec(TextBox11.Text)
        '押金
        If ComboBox1.Text = "月付" Then
            ' The first payment is one period's rent plus the deposit: a monthly rent of 1500 with
            ' a deposit of 3000 gives 4500. The schedule text is built the same way as in
            ' Button1_Click, but nothing is written to the database.
            TextBox9.Text = CDec(TextBox8.Text) + CDec(TextBox7.Text)
            Dim myStr As String = ""
            Dim m1 As Date, m2 As Integer
            m1 = DateOnDateTimePicker.Value
            m2 = TextBox11.Text - 1
            Dim i1 As Integer
            For i1 = 1 To m2
                myStr = myStr.ToString & m1.AddMonths(i1) & "需要付款：" & CStr(CDec(TextBox8.Text)) & "元"
            Next

            DescriTextBox.Text = myStr
        End If


        '按季度
        If ComboBox1.Text = "季付" Then
            ' For quarterly payment: 1500 × 3 + 3000 = 7500.
            TextBox9.Text = CDec(TextBox8.Text) * 3 + CDec(TextBox7.Text)
            Dim myStr As String = ""
            Dim m1 As Date, m2 As Integer
            m1 = DateOnDateTimePicker.Value
            m2 = TextBox11.Text / 3 - 1
            Dim i1 As Integer
            For i1 = 1 To m2
                myStr = myStr.ToString & m1.AddMonths(i1 * 3) & "需要付款：" & CStr(CDec(TextBox8.Text) * 3) & "元"
            Next
            DescriTextBox.Text = myStr
        End If
        '按半年
        If ComboBox1.Text = "半年付" Then
            ' For half-yearly payment: 1500 × 6 + 3000 = 12000.
            TextBox9.Text = CDec(TextBox8.Text) * 6 + CDec(TextBox7.Text)
            Dim myStr As String = ""
            Dim m1 As Date, m2 As Integer
            m1 = DateOnDateTimePicker.Value
            m2 = TextBox11.Text / 6 - 1
            Dim i1 As Integer
            For i1 = 1 To m2
                myStr = myStr.ToString & m1.AddMonths(i1 * 6) & "需要付款：" & CStr(CDec(TextBox8.Text) * 6) & "元"
            Next
            DescriTextBox.Text = myStr
        End If
        '按年
        If ComboBox1.Text = "年付" Then
            ' For yearly payment: 1500 × 12 + 3000 = 21000.
            TextBox9.Text = CDec(TextBox8.Text) * 12 + CDec(TextBox7.Text)
            Dim myStr As String = ""
            Dim m1 As Date, m2 As Integer
            m1 = DateOnDateTimePicker.Value
            m2 = TextBox11.Text / 12 - 1
            Dim i1 As Integer
            For i1 = 1 To m2
                myStr = myStr.ToString & m1.AddYears(i1) & "需要付款：" & CStr(CDec(TextBox8.Text) * 12) & "元"
            Next
            DescriTextBox.Text = myStr
        End If

    End Sub
    
    '计算租用期
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' DateDiff by month counts calendar-month boundaries and ignores the day. The last day of
        ' one month to the first day of the next gives 1, and a return date before the start gives
        ' a negative term.
        TextBox11.Text = DateDiff("m", DateOnDateTimePicker.Value, DateTimePicker1.Value)
    End Sub
    
    Private Sub DateOnDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateOnDateTimePicker.ValueChanged
        ' The term is recomputed from either picker, so it follows whichever date changes.
        TextBox11.Text = DateDiff("m", DateOnDateTimePicker.Value, DateTimePicker1.Value)
    End Sub
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        '本次付款=TextBox9
        If IsNumeric(TextBox11.Text) = False Then Exit Sub

    End Sub
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged

    End Sub
    '刷新列表
    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        '刷新列表
        HireNR1TableAdapter.FillByBH(DrabeDexDataSet2.HireNR1, BHTextBox.Text)
        '本次付款=TextBox9
        If IsNumeric(TextBox11.Text) = False Then Exit Sub
    End Sub
    
    
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Opens frmHireNR1 modally. This form waits until it closes and does not refill the item
        ' lines afterward.
        frmHireNR1.ShowDialog()
    End Sub
   
    
   
    Private Sub RKDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RKDNRDataGridView.CellContentClick

    End Sub
    
    Private Sub RKDNRDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles RKDNRDataGridView.CellFormatting
        ' Even rows are AntiqueWhite and odd rows PowderBlue, keyed on the row of the cell being
        ' formatted.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
        Try
            Dim i As Integer = 0
            Dim sum As Decimal = 0
            ' The total of column 8 over all rows is recomputed for every formatted cell and
            ' written into TextBox8. The rent box therefore follows the item lines whenever the
            ' grid paints, replacing any typed rent. Cells whose value is not numeric are skipped,
            ' and item amounts of 200 and 350 make the rent 550.
            While i < RKDNRDataGridView.RowCount
                If IsNumeric(RKDNRDataGridView.Rows(i).Cells(8).Value) Then
                    sum = sum + CType(RKDNRDataGridView.Rows(i).Cells(8).Value, Decimal)
                End If
                i = i + 1
            End While

            TextBox8.Text = sum
        Catch exp As Exception

            MsgBox(exp.Message)
        End Try
    End Sub

    Private Sub RKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles RKDDataGridView.CellContentClick

    End Sub
    
    Private Sub RKDDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles RKDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Edit mode only reveals Button3 and Button4, and Button3_Click does the update.
        Button3.Visible = True
        Button4.Visible = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim myDescri As String = DescriTextBox.Text
        Dim i As Object
        ' These are the same checks as in Button1_Click in a different order, with the supplier
        ' first. After them, the record key and the status decide whether an update is allowed.
        If ComboBox3.Text = "" Then
            Dim j As String = "供应商名称不能为空！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If BHTextBox.Text = "" Then
            Dim j As String = "合同编号不能为空！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CKComboBox.Text = "" Then
            Dim j As String = "计费方式不能为空！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            Dim j As String = "付款方式不能为空！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(TextBox7.Text) Then
            Dim j As String = "押金应为数字！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(TextBox8.Text) Then
            Dim j As String = "租金应为数字！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(TextBox9.Text) Then
            Dim j As String = "本次付款应为数字！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If DateOnDateTimePicker.Value > DateTimePicker1.Value Then
            Dim j As String = "租赁时间不能晚于归还时间！"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' TextBox10 holds the contract's key, and without it there is nothing to update. This
        ' branch needs no Exit Sub because nothing follows the If.
        If TextBox10.Text = "" Then
            Dim j As String = "内容为空！修改无法进行。"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
        Else
            '检查状态
            If StatusTextBox.Text = "审核" Then
                ' An approved (审核) contract stays locked against editing until its approval is
                ' undone.
                Dim j As String = "该单已经审核，无法修改。"
                MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If

            i = MsgBox("您是否确定要提交该项记录", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "提示")
            If i = vbYes Then
                Try

                    ' Rewrites the contract found by CDec(TextBox10.Text) and sets its status back
                    ' to 在租. Existing payment bills and stock rows are not touched, so changed
                    ' amounts or terms leave the bills written at creation as they were.
                    Me.Hire1TableAdapter.UpdateQuery(BHTextBox.Text, ComboBox3.Text, JBRComboBox.Text, DateOnDateTimePicker.Value, DateTimePicker1.Value, CDate("2069-1-1"), CKComboBox.Text, myDescri, "在租", TextBox7.Text, ComboBox1.Text, TextBox8.Text, CDec(TextBox10.Text))


                Catch exp As DBConcurrencyException

                    MsgBox(exp.Message, MsgBoxStyle.Exclamation, "提示")
                    Exit Sub
                Catch exp As Exception
                    MsgBox(exp.Message, MsgBoxStyle.Exclamation, "提示")
                    Exit Sub
                End Try


                Dim j As String = "信息修改成功！"
                MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")

                Me.Hire1TableAdapter.Fill(Me.DrabeDexDataSet2.Hire1)
                Button3.Visible = False
                Button4.Visible = False
            Else
            End If

        End If

    End Sub

    
   
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Dim i As Object

        ' Approval needs a selected record, a status other than 审核, and a warehouse in ComboBox2.
        ' Each failed check shows a message and stops.
        If TextBox10.Text = "" Then
            Dim j As String = "内容为空！审核无法进行。"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
        Else
            If StatusTextBox.Text = "审核" Then
                Dim j As String = "该单已经审核。"
                MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Else

                If ComboBox2.Text = "" Then
                    MsgBox("仓库不能为空。", MsgBoxStyle.Exclamation, "提示 ")
                Else


                    i = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "提示")
                    If i = vbYes Then
                        '对应
                        KCZTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, "租入入库", ComboBox2.Text, "", JBRComboBox.Text, "", "")
                        ' After the header row tagged 租入入库 is inserted, each grid row produces one
                        ' current-stock row and one movement line. Quantity and price are held as
                        ' String, and price * qty converts both back, so a quantity of 5 at a
                        ' price of 20 gives an amount of 100.
                        Dim itemCode, itemName, qty, price, spec, unit, note As String

                        Dim i1 As Integer = 0
                        While i1 < RKDNRDataGridView.RowCount
                            '货号,品名,规格,数量
                            itemCode = RKDNRDataGridView.Rows(i1).Cells(1).Value
                            itemName = RKDNRDataGridView.Rows(i1).Cells(3).Value


                            ' CSng reads the quantity cell, and a non-numeric value throws. With
                            ' no Try here, the error leaves the handler after the earlier rows are
                            ' already written and before the status change.
                            qty = CSng(RKDNRDataGridView.Rows(i1).Cells(6).Value)

                            price = RKDNRDataGridView.Rows(i1).Cells(7).Value
                            spec = RKDNRDataGridView.Rows(i1).Cells(4).Value
                            unit = RKDNRDataGridView.Rows(i1).Cells(5).Value
                            note = ""

                            DQKCTableAdapter.InsertQuery(BHTextBox.Text, itemCode, CDec(price), CDec(qty), price * qty, Today, ComboBox2.Text)
                            KCZNRTableAdapter.InsertQuery(BHTextBox.Text, itemCode, itemName, CDec(qty), CDec(price), spec, unit, "")
                            i1 = i1 + 1
                        End While


                        '改变状态
                        Me.Hire1TableAdapter.Shenhe("审核", CDec(TextBox10.Text))
                        ' The status is set to 审核 only after every item row is posted, and the
                        ' refill then shows it.
                        Me.Hire1TableAdapter.Fill(Me.DrabeDexDataSet2.Hire1)
                    Else
                    End If

                End If

            End If

        End If
    End Sub
    
   
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Dim i As Object

        If TextBox10.Text = "" Then
            Dim j As String = "内容为空！撤销无法进行。"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
        Else
            ' Undo is allowed only when the status is exactly 审核, the opposite of the approval
            ' test.
            If StatusTextBox.Text <> "审核" Then
                Dim j As String = "该单未审核，无法撤销。"
                MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
            Else

                '检查仓库
                If ComboBox2.Text = "" Then
                    MsgBox("仓库不能为空。", MsgBoxStyle.Exclamation, "提示 ")
                Else
                    i = MsgBox("您是否确定要撤销审核该项记录", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "提示")
                    If i = vbYes Then
                        ' The reversal header is tagged 租入撤销入库 and posted under the same contract
                        ' number and start date as the approval header.
                        KCZTableAdapter.InsertQuery(BHTextBox.Text, DateOnDateTimePicker.Value, "租入撤销入库", ComboBox2.Text, "", JBRComboBox.Text, "", "")
                        Dim itemCode, itemName, qty, price, spec, unit, note As String
                        '对应
                        Dim i1 As Integer = 0
                        While i1 < RKDNRDataGridView.RowCount
                            '货号,品名,规格,数量
                            itemCode = RKDNRDataGridView.Rows(i1).Cells(1).Value
                            itemName = RKDNRDataGridView.Rows(i1).Cells(3).Value


                            ' Negating the quantity makes each reversal row cancel its approval
                            ' row: a quantity of 5 at a price of 20 becomes -5, with an amount of
                            ' -100.
                            qty = (-1 * CSng(RKDNRDataGridView.Rows(i1).Cells(6).Value))

                            price = RKDNRDataGridView.Rows(i1).Cells(7).Value
                            spec = RKDNRDataGridView.Rows(i1).Cells(4).Value
                            unit = RKDNRDataGridView.Rows(i1).Cells(5).Value
                            note = ""

                            DQKCTableAdapter.InsertQuery(BHTextBox.Text, itemCode, CDec(price), CDec(qty), price * qty, Today, ComboBox2.Text)
                            KCZNRTableAdapter.InsertQuery(BHTextBox.Text, itemCode, itemName, CDec(qty), CDec(price), spec, unit, note)
                            i1 = i1 + 1
                        End While


                        '改变状态
                        Me.Hire1TableAdapter.Shenhe("未审核", CDec(TextBox10.Text))
                        ' The status returns to 未审核, which lets update, approval and delete run
                        ' again.
                        Me.Hire1TableAdapter.Fill(Me.DrabeDexDataSet2.Hire1)
                    Else
                    End If

                End If
                
            End If

        End If
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Dim i As Object

        If TextBox10.Text = "" Then
            Dim j As String = "内容为空！删除无法进行。"
            MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
        Else
            '检查状态
            If StatusTextBox.Text = "审核" Then
                ' Approved contracts cannot be deleted until their approval is undone.
                Dim j As String = "该单已经审核，无法删除。"
                MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")
                Exit Sub
            End If

            i = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "提示")
            If i = vbYes Then
                Try
                    ' The contract row is deleted first by its key, then its item lines and bills
                    ' by contract number. Button1_Click passed that number as the last argument of
                    ' every bill it wrote. A failure after the first delete leaves the earlier
                    ' deletes in effect.
                    Me.Hire1TableAdapter.DeleteQuery(CDec(TextBox10.Text))
                    Me.HireNR1TableAdapter.DeleteQueryBH(BHTextBox.Text)
                    Me.YFDTableAdapter.DeleteQueryGLDD(BHTextBox.Text)
                Catch exp As DBConcurrencyException

                    MsgBox(exp.Message, MsgBoxStyle.Exclamation, "提示")
                    Exit Sub
                Catch exp As Exception
                    MsgBox(exp.Message, MsgBoxStyle.Exclamation, "提示")
                    Exit Sub
                End Try


                Dim j As String = "信息删除成功！"
                MsgBox(j, MsgBoxStyle.Exclamation, "提示 ")

                Me.Hire1TableAdapter.Fill(Me.DrabeDexDataSet2.Hire1)
            Else
            End If

        End If
    End Sub

    '查询
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Each search mode is tested separately. The three filtered modes need non-empty search
        ' text, and with empty text or an unknown mode the grid keeps its current rows.
        If ToolStripComboBox1.Text = "显示全部" Then Me.Hire1TableAdapter.Fill(Me.DrabeDexDataSet2.Hire1)
        If ToolStripComboBox1.Text = "合同单编号" Then If ToolStripTextBox1.Text <> "" Then Me.Hire1TableAdapter.FillByBH(Me.DrabeDexDataSet2.Hire1, ToolStripTextBox1.Text)
        If ToolStripComboBox1.Text = "供应商名称" Then If ToolStripTextBox1.Text <> "" Then Me.Hire1TableAdapter.FillByGYS(Me.DrabeDexDataSet2.Hire1, ToolStripTextBox1.Text)
        If ToolStripComboBox1.Text = "状态" Then If ToolStripTextBox1.Text <> "" Then Me.Hire1TableAdapter.FillByZT(Me.DrabeDexDataSet2.Hire1, ToolStripTextBox1.Text)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

    End Sub

End Class
