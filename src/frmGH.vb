''' <summary>
''' Records replacements against hire contracts. Clicking a contract in DataGridView1 puts its
''' number in Label7, and that number is the key for filling HireNR, DSPCNR and GHNR and for every
''' later insert and delete. Clicking a row of DataGridView2 copies it into the edit boxes. Button3
''' prices the replacement, and Button1 saves it; for a charge of zero or more it also adds the
''' charge to that month's DPF in JSD and inserts a YS receivable. The delete menu reverses those
''' writes inside one transaction. Each adapter's connection is closed right after a fill.
''' </summary>
Public Class frmGH
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Only 237 has a case here, and it disables ToolStripButton3; any other number, 236 included,
    ''' leaves the menu unchanged.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 237
                ToolStripButton3.Enabled = False
        End Select

    End Sub

    ''' <summary>
    ''' The combo box picks the search mode: "显示全部" reloads everything through FillByshenhe, and the
    ''' other two search by the text box. An empty search text, or any other combo value, leaves the
    ''' current grid contents as they are.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.HireTableAdapter.FillByshenhe(Me.DrabeDexDataSet2.Hire)

        End If
        If ToolStripComboBox1.Text = "合同单编号" Then
            If ToolStripTextBox1.Text <> "" Then
                HireTableAdapter.FillByKHBH(Me.DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)

            End If
        End If
        If ToolStripComboBox1.Text = "客户名称" Then
            If ToolStripTextBox1.Text <> "" Then
                HireTableAdapter.FillBySHENHEMC(Me.DrabeDexDataSet2.Hire, ToolStripTextBox1.Text)
            End If

        End If
    End Sub

    ''' <summary>
    ''' The three fills run in order and each connection is closed straight after, so no adapter
    ''' keeps a connection open.
    ''' </summary>
    Private Sub frmGH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.YSTableAdapter.Fill(DrabeDexDataSet6.YS)
        YSTableAdapter.Connection.Close()
        Me.JSDTableAdapter.Fill(DrabeDexDataSet2.JSD)
        JSDTableAdapter.Connection.Close()
        Me.HireTableAdapter.FillByshenhe(DrabeDexDataSet2.Hire)
        HireTableAdapter.Connection.Close()
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        Dim i As Integer
        ' TestPower is asked about 236 and 237, and DisableMenu is called for each one it refuses.
        For i = 236 To 237
            If Not (TestPower(i)) Then Call DisableMenu(i) '如果没有权限
        Next
    End Sub

    ''' <summary>
    ''' The Hire list is refilled every time the form regains focus, so it reflects the database
    ''' after other windows have changed it.
    ''' </summary>
    Private Sub frmGH_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.HireTableAdapter.FillByshenhe(DrabeDexDataSet2.Hire)
        HireTableAdapter.Connection.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Cells(1) becomes Label7, the key the later fills and saves use, and Cells(15) goes to
    ''' TextBox6, which Button1 passes into the YS receivable. If no row is current, the
    ''' NullReferenceException lands in the generic Catch and is shown as a message.
    ''' </summary>
    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        Try
            Me.HireNRTableAdapter.FillBYBH(Me.DrabeDexDataSet2.HireNR, DataGridView1.CurrentRow.Cells(1).Value)
            HireNRTableAdapter.Connection.Close()
            Me.Label7.Text = DataGridView1.CurrentRow.Cells(1).Value
            Me.TextBox6.Text = DataGridView1.CurrentRow.Cells(15).Value
            Me.DSPCNRTableAdapter.FillByBH(Me.DrabeDexDataSet2.DSPCNR, Me.Label7.Text)
            DSPCNRTableAdapter.Connection.Close()
            Me.GHNRTableAdapter.FillBy(DrabeDexDataSet2.GHNR, Me.Label7.Text)
            GHNRTableAdapter.Connection.Close()
        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")

        End Try
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub DataGridView2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.Click
        Try

            ' A DBNull cell gives an empty string through ToString. Note that Cells(1) goes to
            ' TextBox1, not to the next box in order, and TextBox1 becomes the third value of the
            ' GHNR insert.
            Me.BMTextBox.Text = DataGridView2.CurrentRow.Cells(0).Value.ToString
            Me.MCTextBox.Text = DataGridView2.CurrentRow.Cells(2).Value.ToString
            Me.GuiGTextBox.Text = DataGridView2.CurrentRow.Cells(3).Value.ToString
            Me.TextBox1.Text = DataGridView2.CurrentRow.Cells(1).Value.ToString
            Me.JLDWTextBox.Text = DataGridView2.CurrentRow.Cells(4).Value.ToString
            Me.SLTextBox.Text = DataGridView2.CurrentRow.Cells(5).Value.ToString

        Catch ex As DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")

        End Try
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order: an empty name first, then numeric quantities, then the
    ''' limit. For example, a replacement quantity of 5 against a hire quantity of 4 is rejected,
    ''' while 3 at a price of 12.5 gives 37.5 in TextBox3.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click '费用计算
        If MCTextBox.Text = "" Then
            Dim message As String ' 声明变量。
            message = "更换内容不能为空！" ' 设置消息。
            MsgBox(message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
        ElseIf Not IsNumeric(Me.TextBox2.Text) OrElse Not IsNumeric(Me.SLTextBox.Text) Then
            MsgBox("更换数量必须为数字！", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
        Else
            If CType(Me.TextBox2.Text, Single) > CType(Me.SLTextBox.Text, Single) Then
                Dim message As String ' 声明变量。
                message = "更换数量不能大于租赁数量！" ' 设置消息。
                MsgBox(message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Else
                Try
                    ' PriceTextBox is not checked beforehand, so a non-numeric price fails here
                    ' and its message comes from the generic Catch.
                    Me.TextBox3.Text = CType(Me.TextBox2.Text, Decimal) * CType(Me.PriceTextBox.Text, Decimal)
                Catch ex As DBConcurrencyException
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")

                End Try
            End If
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MCTextBox.Text = "" Then
            Dim message As String ' 声明变量。
            message = "内容不能为空！" ' 设置消息。
            MsgBox(message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")

        Else
            Dim myYesNo = MsgBox("您是否确定要提交该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
            Select Case myYesNo
                Case MsgBoxResult.Yes
                    Dim message As String ' 声明变量。
                    Try


                        ' The quantity limit is checked and the charge is recomputed here from the
                        ' current quantity and price before saving.
                        If CType(Me.TextBox2.Text, Single) > CType(Me.SLTextBox.Text, Single) Then
                            MsgBox("更换数量不能大于租赁数量！", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
                            Exit Sub
                        End If
                        Me.TextBox3.Text = CType(Me.TextBox2.Text, Decimal) * CType(Me.PriceTextBox.Text, Decimal)
                        ' This insert happens even when the charge is negative, but only charges
                        ' of zero or more touch JSD and YS below. The delete menu tests the same
                        ' condition so that it undoes exactly what was written here.
                        Me.GHNRTableAdapter.InsertQuery(Me.Label7.Text, Me.BMTextBox.Text, Me.TextBox1.Text, Me.MCTextBox.Text, Me.GuiGTextBox.Text, Me.JLDWTextBox.Text, Me.SLTextBox.Text, Me.TextBox2.Text, Me.PriceTextBox.Text, Me.TextBox3.Text, Me.DateTimePicker1.Value, Me.TextBox7.Text)
                        If CType(Me.TextBox3.Text, Double) >= 0 Then
                            ' The charge is added to DPF for the year and month taken from
                            ' DateTimePicker1, not from today's date.
                            Me.JSDTableAdapter.UpdateDPF(Me.TextBox3.Text, Me.Label7.Text, Year(Me.DateTimePicker1.Value), Month(Me.DateTimePicker1.Value))
                            Dim ysbh As String
                            ' The key is "YSBH" followed by the 17-digit yyyyMMddHHmmssfff
                            ' timestamp, so keys stay distinct only down to the millisecond.
                            ysbh = "YSBH" + Now.ToString("yyyyMMddHHmmssfff")
                            Me.YSTableAdapter.InsertQuery(ysbh, Me.Label7.Text, Me.TextBox6.Text, Me.PriceTextBox.Text, Me.TextBox3.Text, frmMain.ToolStripStatusLabel5.Text, Me.DateTimePicker1.Value, "更换差价", 0, "", Today(), "待付", "", 1, Me.TextBox2.Text, 0)
                        End If
                    Catch ex As DBConcurrencyException
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                        Exit Sub

                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                        Exit Sub

                    End Try

                    ' This line is reached only when the Try ends without an exception, because
                    ' both Catch blocks exit the sub.
                    message = "信息添加成功！" ' 设置消息。
                    MsgBox(message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
                    Me.GHNRTableAdapter.FillBy(DrabeDexDataSet2.GHNR, Me.Label7.Text)
                    GHNRTableAdapter.Connection.Close()
                Case MsgBoxResult.No

            End Select
        End If
    End Sub

    Private Sub 删除ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 删除ToolStripMenuItem.Click
        ' An empty grid is refused before any connection is opened.
        If DataGridView3.Rows.Count = 0 Then
            Dim message As String ' 声明变量。
            message = "更换记录为空，不能删除！" ' 设置消息。
            MsgBox(message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
        Else

            Dim myYesNo = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "提示")
            Select Case myYesNo
                Case MsgBoxResult.Yes
                    Dim message As String ' 声明变量。
                    ' The three writes share the replacement list's connection and one
                    ' transaction, so they are kept together or not at all.
                    Dim tr As SqlClient.SqlTransaction = Nothing
                    Try
                        ' These connection swaps are never undone, so afterwards JSDTableAdapter
                        ' and YSTableAdapter keep working through the GHNR adapter's connection.
                        Me.JSDTableAdapter.Connection = Me.GHNRTableAdapter.Connection
                        Me.YSTableAdapter.Connection = Me.GHNRTableAdapter.Connection
                        Me.GHNRTableAdapter.Connection.Open()
                        tr = Me.GHNRTableAdapter.Connection.BeginTransaction()
                        Me.GHNRTableAdapter.Transaction = tr
                        Me.JSDTableAdapter.Transaction = tr
                        Me.YSTableAdapter.Transaction = tr

                        ' Cells(0) is the GHNRID column, Cells(4) DateOn, Cells(7) DJ and Cells(8) ZJ.
                        ' The settlement change and receivable that the save wrote for a charge of
                        ' zero or more are taken back with the row: the charge comes off the
                        ' month's DPF, and one receivable is found by what both hold.
                        Me.GHNRTableAdapter.DeleteQuery(DataGridView3.CurrentRow.Cells(0).Value)
                        ' With a ZJ of 37.5, DPF is lowered by 37.5 for the year and month of that
                        ' row's DateOn.
                        If CDec(DataGridView3.CurrentRow.Cells(8).Value) >= 0 Then
                            Me.JSDTableAdapter.UpdateDPF(-CDec(DataGridView3.CurrentRow.Cells(8).Value), Me.Label7.Text, Year(DataGridView3.CurrentRow.Cells(4).Value), Month(DataGridView3.CurrentRow.Cells(4).Value))
                            ' TOP 1 means that if two receivables match, only one is removed.
                            ' DATEDIFF in days ignores the time of day, so a receivable written at
                            ' any time on the same date will match.
                            Dim cmd As New SqlClient.SqlCommand("SELECT TOP 1 YSID FROM YS WHERE BH = @BH AND Descri = @Descri AND SumFee = @SumFee AND YF = @YF AND DATEDIFF(day, DateOn, @DateOn) = 0", Me.GHNRTableAdapter.Connection, tr)
                            cmd.Parameters.AddWithValue("@BH", Me.Label7.Text)
                            cmd.Parameters.AddWithValue("@Descri", "更换差价")
                            cmd.Parameters.AddWithValue("@SumFee", CDec(DataGridView3.CurrentRow.Cells(8).Value))
                            cmd.Parameters.AddWithValue("@YF", CDec(DataGridView3.CurrentRow.Cells(7).Value))
                            cmd.Parameters.AddWithValue("@DateOn", CDate(DataGridView3.CurrentRow.Cells(4).Value))
                            Dim ysid As Object = cmd.ExecuteScalar()
                            ' ExecuteScalar returns Nothing when no receivable matches, and in
                            ' that case the GHNR delete and DPF change still commit.
                            If ysid IsNot Nothing Then Me.YSTableAdapter.DeleteQuery(ysid)
                        End If
                        tr.Commit()
                    Catch ex As DBConcurrencyException
                        ' Once the transaction has completed or been rolled back, its Connection
                        ' is Nothing, and this test keeps Rollback from being called on it a
                        ' second time.
                        If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                        Exit Sub

                    Catch ex As Exception
                        If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                        Exit Sub

                    Finally
                        ' Clearing the Transaction properties stops later commands on these
                        ' adapters from attaching to the finished transaction. Closing the
                        ' connection here also covers the early Exit Sub in the Catch blocks.
                        Me.GHNRTableAdapter.Transaction = Nothing
                        Me.JSDTableAdapter.Transaction = Nothing
                        Me.YSTableAdapter.Transaction = Nothing
                        Me.GHNRTableAdapter.Connection.Close()
                    End Try

                    message = "信息删除成功！" ' 设置消息。
                    MsgBox(message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
                    Me.GHNRTableAdapter.FillBy(DrabeDexDataSet2.GHNR, Me.Label7.Text)
                    GHNRTableAdapter.Connection.Close()
                Case MsgBoxResult.No

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Rows alternate by index, so row 0 is AntiqueWhite and row 1 is PowderBlue. DataGridView2 and
    ''' DataGridView3 below follow the same rule.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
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

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub
    Private Sub DataGridView3_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView3.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue

        End If
    End Sub
End Class
