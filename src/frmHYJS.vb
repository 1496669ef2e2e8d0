''' <summary>
''' Settles a member's pending items. TextBox2 holds the card number, and each change refills the YS
''' table for that card; HJ then totals SumFee into TextBox3. The add-item dialogs are opened only
''' when a card is entered, and the total is recomputed after they close. Button4 marks every YS row
''' as paid under the settlement number in TextBox1, writes one receipt record for the total, then
''' refills YS and recomputes.
''' </summary>
Public Class frmHYJS

    Private Sub frmHYJS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The format yields 14 digits after SKD, so every settlement posted from one opening of
        ' the form shares this number.
        TextBox1.Text = "SKD" & Date.Now.ToString("yyyyMMddHHmmss")
        Dim DBSearch As New eCommDBCall
        Dim Employee As Employee
        For Each Employee In DBSearch.ShowEmployee
            ComboBox1.Items.Add(Employee.EmployeeName)
        Next
        Dim ZFFS As ZFFS
        For Each ZFFS In DBSearch.ShowZFFS
            ComboBox2.Items.Add(ZFFS.MC)
        Next
        DBSearch.Class_Terminate_Renamed()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Refilling on each change keeps the grid and the total in step with the card number as it
        ' is typed.
        Me.YSTableAdapter.FillBy(Me.DrabeDexDataSet6.YS, TextBox2.Text)
        Me.YSTableAdapter.Connection.Close()
        Call HJ()
    End Sub

    Private Sub HJ()
        Dim sum As Decimal = 0
        Dim row As DataRow
        For Each row In Me.DrabeDexDataSet6.YS.Rows
            ' Null SumFee values add nothing: rows of 100, null and 50 give 150.
            If Not IsDBNull(row("SumFee")) Then sum += row("SumFee")
        Next
        ' Button4 later reads this text back with CDec as the amount of the receipt.
        TextBox3.Text = sum
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        frmCusCX4.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox2.Text = "" Then
            MsgBox("请先选择会员！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        frmJSCPAdd.ShowDialog()
        ' HJ totals only the rows already in YS; it does not refill the table.
        Call HJ()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If TextBox2.Text = "" Then
            MsgBox("请先选择会员！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        frmJSFWAdd.ShowDialog()
        Call HJ()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If TextBox2.Text = "" Then
            MsgBox("会员卡号不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.DrabeDexDataSet6.YS.Rows.Count = 0 Then
            MsgBox("没有待结算的项目！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            MsgBox("经办人不能为空！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            Dim row As DataRow
            For Each row In Me.DrabeDexDataSet6.YS.Rows
                ' Each pending row is settled by its YSID, with the staff member, payment method,
                ' today's date, status 已付 and the shared settlement number.
                Me.YSTableAdapter.JS(row("YSBH").ToString, ComboBox1.Text, ComboBox2.Text, Today, "已付", TextBox1.Text, row("YSID"))
            Next
            Dim sName As String = ""
            ' The customer's name is looked up by card number. If no row comes back, the receipt
            ' is written with an empty name.
            Me.CusTableAdapter.Fill(Me.DrabeDexDataSet6.Cus, TextBox2.Text)
            Me.CusTableAdapter.Connection.Close()
            If Me.DrabeDexDataSet6.Cus.Rows.Count > 0 Then sName = Me.DrabeDexDataSet6.Cus.Rows(0)("CustomerName").ToString
            ' The amount is the total that HJ computed before these rows were settled.
            Me.SKJLTableAdapter.InsertQuery(ComboBox1.Text, Today, CDec(TextBox3.Text), 0, ComboBox2.Text, TextBox2.Text, sName, TextBox1.Text, 0, "")
            Me.SKJLTableAdapter.Connection.Close()
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End Try
        ' YS is refilled from the database after settling, and HJ recomputes the total from the
        ' reloaded rows.
        Me.YSTableAdapter.FillBy(Me.DrabeDexDataSet6.YS, TextBox2.Text)
        Me.YSTableAdapter.Connection.Close()
        Call HJ()
        MsgBox("结算成功！", MsgBoxStyle.Exclamation, "提示 ")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        frmHYJSP.ShowDialog()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    Private Sub YSDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles YSDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
End Class
