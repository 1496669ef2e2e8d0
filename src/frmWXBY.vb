''' <summary>
''' Builds one WXBY order. Loading fills the employee and ZFFS combo boxes. ToolStripButton1 makes a
''' fresh number BH and clears the header fields. Buttons 1 and 2 open frmDQKCCX or frmFWNR1 as
''' modal dialogs, after which ShowNR reloads the BYNR and BXM rows stored under BH and totals them
''' into PriceTextBox. Button3 inserts the header row with that total and disables itself. BH is the
''' key shared by ShowNR, the dialogs' rows and the saved header.
''' </summary>
Public Class frmWXBY

    Private Sub frmWXBY_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DBSearch As New eCommDBCall
        Dim Employee As Employee
        For Each Employee In DBSearch.ShowEmployee
            EmployeeComboBox.Items.Add(Employee.EmployeeName)
        Next
        Dim ZFFS As ZFFS
        For Each ZFFS In DBSearch.ShowZFFS
            FKFSComboBox.Items.Add(ZFFS.MC)
        Next
        DBSearch.Class_Terminate_Renamed()
        ' Save stays off until ToolStripButton1 has made a number to save under.
        Me.Button3.Enabled = False
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click ' 新建
        ' The number is "WXBY" plus the time down to the second, so two orders started within the
        ' same second get the same BH.
        Me.BHTextBox.Text = "WXBY" & Date.Now.ToString("yyyyMMddHHmmss")
        Me.CusBHTextBox.Text = ""
        Me.MCTextBox.Text = ""
        Me.DescriTextBox.Text = ""
        Me.DateOnDateTimePicker.Value = Today
        Call ShowNR()
        Me.Button3.Enabled = True
    End Sub

    Private Sub ShowNR()
        ' Both tables are filtered by BH, and each adapter's connection is closed right after its
        ' Fill.
        Me.BYNRTableAdapter.Fill(Me.DrabeDexDataSet.BYNR, Me.BHTextBox.Text)
        Me.BYNRTableAdapter.Connection.Close()
        Me.BXMTableAdapter.Fill(Me.DrabeDexDataSet.BXM, Me.BHTextBox.Text)
        Me.BXMTableAdapter.Connection.Close()
        ' Null SumFee1 and Price values are skipped, not counted. For example, BYNR fees of 30 and
        ' 20 plus a BXM price of 50 give 100.
        Dim sum As Decimal = 0
        Dim row As DataRow
        For Each row In Me.DrabeDexDataSet.BYNR.Rows
            If Not IsDBNull(row("SumFee1")) Then sum += row("SumFee1")
        Next
        For Each row In Me.DrabeDexDataSet.BXM.Rows
            If Not IsDBNull(row("Price")) Then sum += row("Price")
        Next
        Me.PriceTextBox.Text = sum
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' 添加配件
        If Me.BHTextBox.Text = "" Then
            MsgBox("请先新建维修单！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' ShowDialog blocks, so ShowNR runs only after the dialog closes and picks up whatever
        ' rows it added.
        frmDQKCCX.ShowDialog()
        Call ShowNR()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click ' 添加项目
        If Me.BHTextBox.Text = "" Then
            MsgBox("请先新建维修单！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        frmFWNR1.ShowDialog()
        Call ShowNR()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click ' 保存
        If Me.CusBHTextBox.Text = "" Then
            MsgBox("会员卡号不能为空", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.MCTextBox.Text = "" Then
            MsgBox("名称不能为空", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.EmployeeComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Try
            ' PriceTextBox is read through CDec twice, for two of the price arguments. A bad value
            ' or a failed insert lands in Catch, which leaves Button3 enabled so the save can be
            ' retried.
            Me.WXBYTableAdapter.InsertQuery(Me.BHTextBox.Text, CDec(Me.PriceTextBox.Text), Me.DateOnDateTimePicker.Value, Me.MCTextBox.Text, Me.FKFSComboBox.Text, 0, Me.EmployeeComboBox.Text, Me.DescriTextBox.Text, Me.CusBHTextBox.Text, "", "", Today, "", CDec(Me.PriceTextBox.Text), "未审核")
            Me.WXBYTableAdapter.Connection.Close()
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
        ' Disabling Save after success keeps the same BH from being inserted twice.
        Me.Button3.Enabled = False
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click ' 打印
        If Me.BHTextBox.Text = "" Then
            MsgBox("请先新建维修单！", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        frmWXBYP.ShowDialog()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
End Class
