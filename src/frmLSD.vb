''' <summary>
''' Maintains retail orders through a header grid filled from the LSDD table and a line grid filled
''' from LSNR by the order number in BHTextBox. The new button clears the fields, stamps a fresh
''' number and reloads the employee and warehouse lists, so that Button1 can insert a header marked
''' "未审核". Deleting and auditing both find the header by KCZIDTextBox and the lines by BHTextBox.
''' Both refuse an order whose status reads "审核". Auditing posts the header and each line grid row
''' into the stock tables, then marks the header "审核" and refreshes both grids.
''' </summary>
Public Class frmLSD

    Private Sub frmLSD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LSDDTableAdapter.Fill(Me.DrabeDexDataSet4.LSDD)
        ' The connection is closed right after Fill, and the other handlers here follow the same
        ' pattern after their fills.
        LSDDTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        ' This runs on each change to the number box, including the new button's stamp, so the
        ' line grid always holds the lines for whatever number the box shows.
        LSNRTableAdapter.FillByBH(DrabeDexDataSet4.LSNR, BHTextBox.Text)

        LSNRTableAdapter.Connection.Close()
    End Sub
    '刷新经办人
    Public Sub Em()

        ' The list is cleared first so that repeated calls from the new button do not append
        ' duplicate names.
        Me.JBRComboBox.Items.Clear()
        Dim ms As New eCommDBCall
        Dim EMdt As Collection = ms.ShowEmployee()

        Dim item As Employee
        For Each item In EMdt
            Me.JBRComboBox.Items.Add(item.EmployeeName)
        Next
    End Sub
    '刷新仓库
    Public Sub CK()

        ' As in Em, clearing first stops repeated calls from adding the same warehouse names
        ' twice.
        Me.CKComboBox.Items.Clear()
        Dim ms As New eCommDBCall
        Dim ckdt As Collection = ms.ShowCK()

        Dim item As CK
        For Each item In ckdt
            Me.CKComboBox.Items.Add(item.MC)
        Next

    End Sub
    '清空
    Private Sub QK()
        ' Only the typed text is cleared, and Em and CK reload the combo item lists.
        BHTextBox.Text = ""
        CKComboBox.Text = ""
        LXComboBox.Text = ""

        StatusTextBox.Text = ""

        JBRComboBox.Text = ""
        DescriTextBox.Text = ""
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Call QK()

        ' Showing Button1 and Button2 while hiding Button3 and Button4 puts the form into
        ' new-record mode.
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = False
        Button4.Visible = False
        DateOnDateTimePicker.Value = Today
        ' The stamp has one-second resolution (14 digits after "LSD"), so two orders started in
        ' the same second get the same number.
        BHTextBox.Text = "LSD" & System.DateTime.Now.ToString("yyyyMMddHHmmss")
        Call Em()
        CK()
        ' This resets the total that the line grid's CellFormatting rebuilds and that Button1
        ' checks and inserts.
        TextBox1.Text = 0
    End Sub
    '添加
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The checks run in order and report only the first failure, and the total must pass
        ' IsNumeric because it is the last insert argument.
        If Me.BHTextBox.Text = "" Then
            MsgBox("零售单号不能为空", 0 + vbExclamation, "提示 ")
        ElseIf Me.LXComboBox.Text = "" Then
            MsgBox("客户名称不能为空", 0 + vbExclamation, "提示 ")
        ElseIf Me.CKComboBox.Text = "" Then
            MsgBox("仓库不能为空", 0 + vbExclamation, "提示 ")
        ElseIf Me.JBRComboBox.Text = "" Then
            MsgBox("经办人不能为空", 0 + vbExclamation, "提示 ")
        ElseIf Not IsNumeric(TextBox1.Text) Then
            MsgBox("类型错误", 0 + vbExclamation, "提示 ")
            TextBox1.Focus()

        Else
            Try
                ' A new header always starts as "未审核", the status that the delete and audit guards
                ' compare against "审核".
                LSDDTableAdapter.InsertQuery(Me.BHTextBox.Text, Me.LXComboBox.Text, Me.CKComboBox.Text, _
              Me.DateOnDateTimePicker.Value, Me.JBRComboBox.Text, Me.DescriTextBox.Text, _
              "未审核", Me.MCTextBox.Text, TextBox1.Text)
                Dim bh As String = Me.BHTextBox.Text
                ' The number is saved before the refill, and Find then re-selects the inserted
                ' header.
                LSDDTableAdapter.Fill(DrabeDexDataSet4.LSDD)
                LSDDBindingSource.Position = LSDDBindingSource.Find("BH", bh)
                MsgBox("记录已经成功添加", 0 + vbExclamation, "提示 ")
            Catch dbc As System.Data.DBConcurrencyException
                MsgBox(dbc.Message, 0 + vbExclamation, "提示")
            Catch ex As Exception
                MsgBox(ex.Message, 0 + vbExclamation, "提示")
            End Try
            ' These lines run after the Try whether the insert succeeded or failed, so another
            ' attempt needs the new button again.
            Button1.Visible = False
            Button2.Visible = False

        End If
    End Sub
    '添加内容
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        frmLSDNRA.ShowDialog()
    End Sub

    Private Sub CKDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CKDNRDataGridView.CellContentClick

    End Sub

    Private Sub CKDNRDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CKDNRDataGridView.CellFormatting
        ' Formatting fires for each displayed cell, so this total over column index 7 is rebuilt
        ' every time. For example, two rows holding 10.5 and 4 make TextBox1 show 14.5.
        Dim X As Integer = 0
        Dim ysum As Decimal = 0
        TextBox1.Text = 0

        While X < CKDNRDataGridView.RowCount
            ysum = CKDNRDataGridView.Rows(X).Cells(7).Value
            TextBox1.Text = CDec(TextBox1.Text) + ysum
            X += 1
        End While

        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If

    End Sub

    Private Sub CKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CKDDataGridView.CellContentClick

    End Sub

    Private Sub CKDDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CKDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
    '删
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click

        ' Trim lets a padded status still match "审核".
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核，如需修改请先撤销审核。", 0 + vbExclamation, "提示 ")
            Exit Sub
        End If

        ' An empty KCZID means no header is selected.
        If Me.KCZIDTextBox.Text = "" Then
            Dim str As String = "内容为空！删除无法进行。"
            MsgBox(str, 0 + vbExclamation, "提示 ")
            Exit Sub
        End If
        Dim c As Object
        c = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示")
        ' No is the default answer.
        If c = MsgBoxResult.Yes Then
            ' The header is removed by its KCZID and its lines by the order number, and then the
            ' headers are reloaded.
            LSDDTableAdapter.DeleteQuery(Me.KCZIDTextBox.Text)
            LSNRTableAdapter.DeleteQueryBYBH(Me.BHTextBox.Text)
            LSDDTableAdapter.Fill(DrabeDexDataSet4.LSDD)
            LSDDTableAdapter.Connection.Close()


        Else
            Exit Sub
        End If

    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        '审核
        If Me.KCZIDTextBox.Text = "" Then
            Dim str As String = "内容为空！审核无法进行。"
            MsgBox(str, 0 + vbExclamation, "提示 ")
            Exit Sub
        End If
        '如果单据已经审核
        If Trim(Me.StatusTextBox.Text) = "审核" Then
            MsgBox("该单已经审核。", 0 + vbExclamation, "提示 ")
            Exit Sub
        End If
        Dim c As Object
        c = MsgBox("您是否确定要审核该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示")
        ' Stock posting runs before the status update, so the status becomes "审核" only if every
        ' row posts without an exception.
        If c = MsgBoxResult.Yes Then
            ''''''添加到库存记录
            KczTableAdapter1.InsertQuery(Me.BHTextBox.Text, Me.DateOnDateTimePicker.Value, "", _
                                           Me.CKComboBox.Text, Me.LXComboBox.Text, Me.JBRComboBox.Text, "", Me.DescriTextBox.Text)

            '添加到库存总表
            Dim i As Integer = 0
            Dim PPs As String
            Dim LXs As String
            Dim MCs As String
            Dim XLs As String
            Dim SLs As String
            Dim DJs As String
            Dim BZs As String

            ' Cells are read by position, not by name, so reordering the grid's columns changes
            ' which values are posted to stock. The line grid's order is 0 LSNRID, 1 PP (product
            ' code), 2 LX, 3 MC, 4 XL (spec), 5 JHSL (quantity), 6 JHDJ (price), 7 JHSumFee, 8 Descri.
            While i < Me.CKDNRDataGridView.RowCount

                PPs = Me.CKDNRDataGridView.Rows(i).Cells(1).Value
                LXs = Me.CKDNRDataGridView.Rows(i).Cells(3).Value
                ' The column 5 value is negated and held as a string, so 3 becomes "-3".
                MCs = -CSng(Me.CKDNRDataGridView.Rows(i).Cells(5).Value)
                XLs = Me.CKDNRDataGridView.Rows(i).Cells(6).Value
                SLs = Me.CKDNRDataGridView.Rows(i).Cells(4).Value
                DJs = Me.CKDNRDataGridView.Rows(i).Cells(7).Value
                BZs = Me.CKDNRDataGridView.Rows(i).Cells(8).Value

                '添加到当前库存
                DqkcTableAdapter1.InsertQuery(Me.BHTextBox.Text, PPs, XLs, MCs, XLs * MCs, Today, Me.CKComboBox.Text)
                '添加到库存子表
                KcznrTableAdapter1.InsertQuery(Me.BHTextBox.Text, PPs, LXs, MCs, XLs, SLs, DJs, BZs)
                i = i + 1
            End While


            ' SHENHE writes "审核" to the KCZID row, and the refill makes the delete and audit
            ' guards see it.
            LSDDTableAdapter.SHENHE("审核", Me.KCZIDTextBox.Text)
            Dim bh As String = Me.BHTextBox.Text
            LSDDTableAdapter.Fill(DrabeDexDataSet4.LSDD)
            LSDDBindingSource.Position = LSDDBindingSource.Find("BH", bh)

            LSNRTableAdapter.FillByBH(DrabeDexDataSet4.LSNR, BHTextBox.Text)

            LSNRTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub
End Class
