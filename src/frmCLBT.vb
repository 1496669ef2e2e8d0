''' <summary>
''' Records suspension periods against approved hire contracts and posts each one to two other
''' tables inside one database transaction. The contract list is filled on load and whenever the
''' form is activated. Clicking a contract keeps its number in Label7 and loads its items and its
''' existing suspension lines; clicking an item copies its fields into the edit boxes. The date
''' pickers give a day count, and Button3 turns quantity, days and unit price into an amount.
''' Button1 saves that amount as a suspension line, a settlement change and a negative receivable,
''' and the delete menu reverses all three writes.
''' </summary>
Public Class frmCLBT

    '''''''''''菜单禁用函数
    Private Sub DisableMenu(ByVal i As Integer)
        ' Only code 231 has a case, and it disables the print button. Any other code, including
        ' the 230 that the load loop passes, leaves every control enabled.
        Select Case i
            Case 231
                ToolStripButton3.Enabled = False
        End Select
    End Sub
    Private Sub frmCLBT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '有效
        Me.YSTableAdapter.Fill(Me.DrabeDexDataSet6.YS)
        ' Each fill is followed by closing the adapter's connection. The save and delete handlers
        ' call Open on the shared connection, and Open throws if that connection is already open.
        Me.YSTableAdapter.Connection.Close()
        '租赁单
        Me.JSDTableAdapter.Fill(Me.DrabeDexDataSet2.JSD)
        Me.JSDTableAdapter.Connection.Close()
        Me.HireTableAdapter.FillByshenhe(Me.DrabeDexDataSet2.Hire)
        Me.HireTableAdapter.Connection.Close()
        ' GetPo receives the text of the status label on frmMain. The same text is later written
        ' into each receivable row as the operator value.
        Call GetPo(frmMain.ToolStripStatusLabel5.Text)
        Dim i As Integer
        ' Permission codes 230 and 231 are each checked, and DisableMenu is called only for the
        ' codes that TestPower rejects.
        For i = 230 To 231
            If TestPower(i) = False Then
                DisableMenu(i)
            End If
        Next

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        Try
            '显示合同内容
            Me.HireNRTableAdapter.FillBYBH(Me.DrabeDexDataSet2.HireNR, DataGridView1.CurrentRow.Cells(1).Value)
            Me.HireNRTableAdapter.Connection.Close()

            Label7.Text = DataGridView1.CurrentRow.Cells(1).Value
            TextBox8.Text = DataGridView1.CurrentRow.Cells(1).Value
            ' Cells(15) of the contract row goes into TextBox7, which the save passes as the third
            ' value of the receivable insert.
            TextBox7.Text = DataGridView1.CurrentRow.Cells(15).Value
            '显示报停信息
            Me.CLBTNRTableAdapter.FillByBH(Me.DrabeDexDataSet2.CLBTNR, Label7.Text)
            Me.CLBTNRTableAdapter.Connection.Close()

        Catch ex As Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
        Catch ex As Exception
            ' If the grid is empty, CurrentRow is Nothing, so the access above throws and lands
            ' here as a message box instead of ending the program.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
        End Try
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.Click
        Try
            '显示内容
            BMTextBox.Text = DataGridView2.CurrentRow.Cells(0).Value.ToString
            MCTextBox.Text = DataGridView2.CurrentRow.Cells(2).Value.ToString
            GuiGTextBox.Text = DataGridView2.CurrentRow.Cells(3).Value.ToString
            TextBox1.Text = DataGridView2.CurrentRow.Cells(1).Value.ToString
            PriceTextBox.Text = DataGridView2.CurrentRow.Cells(6).Value.ToString
            JLDWTextBox.Text = DataGridView2.CurrentRow.Cells(4).Value.ToString
            SLTextBox.Text = DataGridView2.CurrentRow.Cells(5).Value.ToString

        Catch ex As Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
        End Try
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' DateDiff counts day boundaries from the start picker to the end picker, so a start on
        ' the 1st and an end on the 11th gives 10. An end before the start gives a negative count.
        ' Both pickers run this line, so either change refreshes TextBox4.
        TextBox4.Text = DateDiff("d", DateTimePicker1.Value, DateTimePicker2.Value)
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        TextBox4.Text = DateDiff("d", DateTimePicker1.Value, DateTimePicker2.Value)
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' An empty box also fails IsNumeric, so clearing it shows the message. Writing 0 back
        ' fires TextChanged again, and that second run passes because "0" is numeric.
        If Not IsNumeric(TextBox2.Text) Then

            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")

            TextBox2.Text = 0
        Else

        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim msg As String
        If MCTextBox.Text = "" Then
            msg = "报停内容不能为空！"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Both quantities are compared as Single. Equal quantities pass, so the whole leased
        ' quantity may be suspended.
        If CSng(TextBox2.Text) > CSng(SLTextBox.Text) Then
            msg = "报停数量不能大于租赁数量！"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' The amount is suspended quantity times days times unit price, worked out in Decimal. For
        ' example, 5 × 10 × 2 = 100 goes into TextBox3.
        TextBox3.Text = CDec(TextBox2.Text) * CDec(TextBox4.Text) * CDec(PriceTextBox.Text)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        '报停保存
        Dim msg As String
        Dim A As Object
        Dim YSBH As String
        ' The number is "YFBH" followed by the zero-padded date and time down to the millisecond,
        ' so saves made at different moments get different numbers.
        YSBH = "YFBH" & Now.ToString("yyyyMMddHHmmssfff")

        ' Only the item name is checked here. The save does not recompute the amount, so it stores
        ' whatever TextBox3 last held.
        If MCTextBox.Text = "" Then
            msg = "报停内容不能为空！"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' DefaultButton2 makes No the default, so pressing Enter does not save.
        A = MsgBox("您是否确定要提交该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示")
        If A = MsgBoxResult.Yes Then

            ' The three writes share the suspension list's connection and one transaction, so
            ' they are kept together or not at all.
            Dim tr As SqlClient.SqlTransaction = Nothing
            Try
                ' These connection assignments are not undone in Finally. After the first save or
                ' delete, all three adapters keep using the suspension adapter's connection
                ' object.
                Me.JSDTableAdapter.Connection = Me.CLBTNRTableAdapter.Connection
                Me.YSTableAdapter.Connection = Me.CLBTNRTableAdapter.Connection
                Me.CLBTNRTableAdapter.Connection.Open()
                tr = Me.CLBTNRTableAdapter.Connection.BeginTransaction()
                Me.CLBTNRTableAdapter.Transaction = tr
                Me.JSDTableAdapter.Transaction = tr
                Me.YSTableAdapter.Transaction = tr
                ' The values are the contract number, the item fields, the leased quantity, the
                ' suspended quantity, the price, the amount, both dates and the day count.
                Me.CLBTNRTableAdapter.InsertQuery(Label7.Text, BMTextBox.Text, TextBox1.Text, MCTextBox.Text, GuiGTextBox.Text, JLDWTextBox.Text, SLTextBox.Text, TextBox2.Text, PriceTextBox.Text, TextBox3.Text, DateTimePicker1.Value, DateTimePicker2.Value, TextBox4.Text)
                ' The settlement row is chosen by contract number and by the year and month of the
                ' start date. The delete handler passes the negated amount with the same keys, so
                ' saving 100 and then deleting that line leaves a net change of 0.
                Me.JSDTableAdapter.UpdateBaoTing(TextBox3.Text, Label7.Text, Year(DateTimePicker1.Value), Month(DateTimePicker1.Value))

                ' The receivable is entered as the negative of the suspension amount.
                Me.YSTableAdapter.InsertQuery(YSBH, Label7.Text, TextBox7.Text, PriceTextBox.Text, -TextBox3.Text, frmMain.ToolStripStatusLabel5.Text, DateTimePicker1.Value, "租期报停", 0, "", Today, "待付", "", 1, TextBox2.Text, 0)
                ' Commit is reached only if all three writes succeed; any exception skips it and
                ' goes to a rollback.
                tr.Commit()
            Catch ex As Data.DBConcurrencyException
                ' The transaction's Connection becomes Nothing once the transaction has been
                ' completed or its connection is lost, and calling Rollback in that state would
                ' throw. Exit Sub still runs Finally, so the success message is skipped and the
                ' connection is closed.
                If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                Exit Sub
            Catch ex As Exception
                If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                Exit Sub
            Finally
                ' The finished transaction is cleared from each adapter so that later fills on the
                ' shared connection do not run under it.
                Me.CLBTNRTableAdapter.Transaction = Nothing
                Me.JSDTableAdapter.Transaction = Nothing
                Me.YSTableAdapter.Transaction = Nothing
                Me.CLBTNRTableAdapter.Connection.Close()
            End Try

            msg = "信息添加成功！"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            '显示报停信息
            Me.CLBTNRTableAdapter.FillByBH(Me.DrabeDexDataSet2.CLBTNR, Label7.Text)
            ' The suspension list is refilled only after a successful commit, so the new line
            ' appears in the list.
            Me.CLBTNRTableAdapter.Connection.Close()
        End If
    End Sub


    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Each search mode matches the exact combo text. Any other text does nothing, and an empty
        ' search box in either filtered mode leaves the grid as it was.
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.HireTableAdapter.FillByshenhe(Me.DrabeDexDataSet2.Hire)
            Me.HireTableAdapter.Connection.Close()
        End If
        If ToolStripComboBox1.Text = "合同单编号" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HireTableAdapter.FillByKHBH(Me.DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                Me.HireTableAdapter.Connection.Close()
            End If
        End If
        If ToolStripComboBox1.Text = "客户名称" Then
            If ToolStripTextBox1.Text <> "" Then
                Me.HireTableAdapter.FillBySHENHEMC(Me.DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
                Me.HireTableAdapter.Connection.Close()
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Even row indexes, starting with row 0, are shaded AntiqueWhite and odd ones PowderBlue.
        ' The same rule is used in all three grids.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView2_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub

    Private Sub DataGridView3_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView3.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub 删除ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 删除ToolStripMenuItem.Click
        Dim msg As String
        Dim A As Object
        ' This check ensures a row exists before CurrentRow is read below.
        If DataGridView3.Rows.Count = 0 Then
            msg = "报停内容为空，不能删除！"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        A = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示")

        If A = MsgBoxResult.Yes Then

            ' The three writes share the suspension list's connection and one transaction, as the
            ' save's do.
            Dim tr As SqlClient.SqlTransaction = Nothing
            Try
                Me.JSDTableAdapter.Connection = Me.CLBTNRTableAdapter.Connection
                Me.YSTableAdapter.Connection = Me.CLBTNRTableAdapter.Connection
                Me.CLBTNRTableAdapter.Connection.Open()
                tr = Me.CLBTNRTableAdapter.Connection.BeginTransaction()
                Me.CLBTNRTableAdapter.Transaction = tr
                Me.JSDTableAdapter.Transaction = tr
                Me.YSTableAdapter.Transaction = tr
                ' The selected suspension line is found by its key in Cells(0). Cells(10) is its
                ' amount and Cells(6) its start date, so the settlement reversal uses the same
                ' year and month that the save used.
                Me.CLBTNRTableAdapter.DeleteQuery(DataGridView3.CurrentRow.Cells(0).Value)
                Me.JSDTableAdapter.UpdateBaoTing(-CDec(DataGridView3.CurrentRow.Cells(10).Value), Label7.Text, Year(DataGridView3.CurrentRow.Cells(6).Value), Month(DataGridView3.CurrentRow.Cells(6).Value))
                ' The receivable the save wrote carries no key of the line, so one is found by
                ' what both hold: contract number, "租期报停", the negated amount (Cells(10)), the
                ' unit price (Cells(9)) and the day of the start date (Cells(6)).
                Dim cmd As New SqlClient.SqlCommand("SELECT TOP 1 YSID FROM YS WHERE BH = @BH AND Descri = @Descri AND SumFee = @SumFee AND YF = @YF AND DATEDIFF(day, DateOn, @DateOn) = 0", Me.CLBTNRTableAdapter.Connection, tr)
                cmd.Parameters.AddWithValue("@BH", Label7.Text)
                cmd.Parameters.AddWithValue("@Descri", "租期报停")
                cmd.Parameters.AddWithValue("@SumFee", -CDec(DataGridView3.CurrentRow.Cells(10).Value))
                cmd.Parameters.AddWithValue("@YF", CDec(DataGridView3.CurrentRow.Cells(9).Value))
                cmd.Parameters.AddWithValue("@DateOn", CDate(DataGridView3.CurrentRow.Cells(6).Value))
                ' ExecuteScalar returns Nothing when no receivable matches. In that case only the
                ' line delete and the settlement reversal are committed. When several identical
                ' receivables match, TOP 1 makes just one of them be removed.
                Dim ysid As Object = cmd.ExecuteScalar()
                If ysid IsNot Nothing Then Me.YSTableAdapter.DeleteQuery(ysid)
                tr.Commit()
            Catch ex As Data.DBConcurrencyException
                If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                Exit Sub
            Catch ex As Exception
                If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                Exit Sub
            Finally
                Me.CLBTNRTableAdapter.Transaction = Nothing
                Me.JSDTableAdapter.Transaction = Nothing
                Me.YSTableAdapter.Transaction = Nothing
                Me.CLBTNRTableAdapter.Connection.Close()
            End Try

            msg = "信息删除成功！"
            MsgBox(msg, MsgBoxStyle.Exclamation, "提示 ")
            '显示报停信息
            Me.CLBTNRTableAdapter.FillByBH(Me.DrabeDexDataSet2.CLBTNR, Label7.Text)
            Me.CLBTNRTableAdapter.Connection.Close()
        Else

        End If


    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' The grid printer is set to centre the title and print DataGridView3 in its grid mode.
        Me.DgVprint1.Alignment = StringAlignment.Center
        Me.DgVprint1.MainTitle = "报停明细表"
        Me.DgVprint1.PrintType = VBprinter.DGVprint.mytype.DGV
        Me.DgVprint1.Print(Me.DataGridView3, False)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' ShowDialog blocks this handler until frmCLBTP closes. Closing it reactivates this form,
        ' so the Activated handler refills the contract list.
        frmCLBTP.ShowDialog()
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' TextBox4 is normally set by DateDiff, which always gives a number, so this message
        ' appears only for typed input. Writing 0 back retriggers the handler, which then passes.
        If Not IsNumeric(TextBox4.Text) Then

            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")

            TextBox4.Text = 0
        Else

        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' The amount box follows the same rule. The save sends its text unchanged, and the stored
        ' receivable is the negative of it.
        If Not IsNumeric(TextBox3.Text) Then

            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")

            TextBox3.Text = 0
        Else

        End If
    End Sub

    Private Sub PriceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriceTextBox.TextChanged
        ' The unit price is validated the same way because Button3 converts it with CDec.
        If Not IsNumeric(PriceTextBox.Text) Then

            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")

            PriceTextBox.Text = 0
        Else

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub frmCLBT_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' This runs every time the form gains focus, including right after Load. It replaces any
        ' result from the contract-number or customer-name search with the full approved list.
        Me.HireTableAdapter.FillByshenhe(Me.DrabeDexDataSet2.Hire)
        Me.HireTableAdapter.Connection.Close()
    End Sub
End Class
