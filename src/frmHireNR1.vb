''' <summary>
''' Lets the user pick an item from the HWXX1 grid, copies its fields into the text boxes, then
''' validates quantity and price and inserts a HireNR1 line under the number in frmHire1.BHTextBox.
''' After the insert succeeds, it adds the line amount to the running total in frmHire.TextBox8 and
''' refills frmHire1's HireNR1 table for that number. The form therefore depends on frmHire and
''' frmHire1 already holding the current number and total.
''' </summary>
Public Class frmHireNR1

    Private Sub frmHireNR1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the grid's source table, which the click handler reads rows from.
        Me.HWXX1TableAdapter.Fill(Me.DrabeDexDataSet2.HWXX1)

    End Sub
    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub
    '当点击DataGridview任意一处的时候，触发如下事件
    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        ' Clicking while no row is current, for example on an empty table, would otherwise fail on
        ' CurrentRow.Cells.
        If HWXX1DataGridView.CurrentRow Is Nothing Then Exit Sub
        ' The cell indexes are positional: 0, 1, 2, 3, 5 and 6 feed the boxes and column 4 is
        ' skipped, so reordering grid columns changes which value lands where.
        BMTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString()
        MCTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString()
        GuiGTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        TextBox1.Text = HWXX1DataGridView.CurrentRow.Cells(1).Value.ToString
        PriceTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(5).Value.ToString
        JLDWTextBox.Text = HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim str1 As String
        ' The checks run in order and stop at the first failure, so only one message appears per
        ' click.
        If BMTextBox.Text = "" Then
            str1 = "物品编码不能为空！"
            MsgBox(str1, MsgBoxStyle.Exclamation, "提示 ")
        Else
            If MCTextBox.Text = "" Then
                str1 = "物品名称不能为空！"
                MsgBox(str1, MsgBoxStyle.Exclamation, "提示 ")
            Else
                If SLTextBox.Text = "" Then
                    MsgBox("数量不能为空", MsgBoxStyle.Exclamation, "提示 ")
                Else
                    If Not IsNumeric(SLTextBox.Text) Then
                        MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                    Else
                        If PriceTextBox.Text = "" Then
                            MsgBox("金额不能为空", MsgBoxStyle.Exclamation, "提示 ")
                        Else
                            If Not IsNumeric(PriceTextBox.Text) Then
                                MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
                            Else
                                Dim Amount1 As New Decimal(CSng(frmHire.TextBox8.Text))
                                ' Line amount is the stored (whole) quantity × price in Decimal,
                                ' e.g. 3 × 12.5 = 37.5.
                                Dim amount As Decimal = CInt(SLTextBox.Text) * CDec(PriceTextBox.Text)
                                Try
                                    ' 添加记录
                                    Me.HireNR1TableAdapter.InsertQuery(Me.BMTextBox.Text, Me.TextBox1.Text, Me.MCTextBox.Text, Me.GuiGTextBox.Text, Me.JLDWTextBox.Text, Me.SLTextBox.Text, Me.PriceTextBox.Text, amount, frmHire1.BHTextBox.Text)
                                    ' The total changes only after InsertQuery returns without
                                    ' error; a total of 100 plus an amount of 37.5 becomes
                                    ' "137.5".
                                    frmHire.TextBox8.Text = (amount + CDec(frmHire.TextBox8.Text)).ToString()
                                    ' Re-queries by the same number so frmHire1 shows the new
                                    ' line.
                                    frmHire1.HireNR1TableAdapter.FillByBH(frmHire1.DrabeDexDataSet2.HireNR1, frmHire1.BHTextBox.Text)

                                Catch ex As DBConcurrencyException '并发错误
                                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                                    ' Leaves the form open with its entries intact, skipping the
                                    ' success message and Close.
                                    Exit Sub
                                Catch ex As Exception '可能的其他错误
                                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                                    Exit Sub
                                End Try
                                MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
                                Me.Close()
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub


End Class
