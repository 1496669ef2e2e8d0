' Shows contract rows from the Hire table in DataGridView1 and, for the contract in the current
' row, loads XCYH and PS records into the lower grids. The link between them is the value in the
' first cell of DataGridView1's current row, which is passed as the query parameter. Form load, a
' click on DataGridView1 and both delete buttons all rebuild the lower grids through that same
' key. Each adapter's connection is closed right after its query. The other toolbar buttons open
' other forms modally.
Imports System.Data.SqlClient
Public Class frmPSYH

    ''' <summary>
    ''' Hire must be filled first, because the child queries read DataGridView1's current row. If
    ''' Hire comes back empty there is no current row, and the lower grids stay unfilled.
    ''' </summary>
    Private Sub frmPSYH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '合同查询
        Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
        Me.HireTableAdapter.Connection.Close()
        If DataGridView1.CurrentRow IsNot Nothing Then
            '安装调试情况查询
            Me.XCYHTableAdapter.FillByHTBH(Me.DrabeDexDataSet1.XCYH, DataGridView1.CurrentRow.Cells(0).Value)
            Me.XCYHTableAdapter.Connection.Close()
            '配送情况查询
            Me.PSTableAdapter.FillBy(Me.DrabeDexDataSet1.PS, DataGridView1.CurrentRow.Cells(0).Value)
            Me.PSTableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        '配送信息添加
        frmPSAdd.ShowDialog()

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        '配送信息查看
        frmPSShow.ShowDialog()
    End Sub

    ''' <summary>
    ''' Rows.Count = 0 is the only guard before the confirmation. A delete removes the record keyed
    ''' by the first cell of DataGridView2's current row. It then refills PS for the same contract,
    ''' refills Hire, and re-runs the click handler.
    ''' </summary>
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        '删除配送信息
        If DataGridView2.Rows.Count = 0 Then
            Dim Msg As String
            Msg = "内容为空！删除无法进行。"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "提示 ")
        Else
            Dim RStype As Object
            ' DefaultButton2 makes No the default answer, so pressing Enter at the prompt does not
            ' delete.
            RStype = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示")
            If RStype = MsgBoxResult.Yes Then
                ' 如果确定删除则执行相关语句
                Try
                    Me.PSTableAdapter.DeleteQuery(DataGridView2.CurrentRow.Cells(0).Value)
                    ' PS is refilled with the contract key from DataGridView1, so the grid shows
                    ' the remaining deliveries of that same contract without the deleted one.
                    Me.PSTableAdapter.FillBy(Me.DrabeDexDataSet1.PS, DataGridView1.CurrentRow.Cells(0).Value)
                    Me.PSTableAdapter.Connection.Close()
                    Dim Msg As String
                    Msg = "信息删除成功！"
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "提示 ")
                Catch ex As System.Data.DBConcurrencyException
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                Catch ex As System.Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                End Try
                ' This sits outside the Try, so it runs whether the delete succeeded or failed.
                ' Refilling Hire can change which contract row is current.
                Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
                Me.HireTableAdapter.Connection.Close()
                ' Reloads the lower grids for the row that is current after the refill.
                DataGridView1_Click(DataGridView1, EventArgs.Empty)
            Else
                ' 如果不删除则直接关闭对话框
            End If
        End If
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        '安装调试信息添加
        frmYHAdd.ShowDialog()
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        '关闭
        Me.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' This returns early when DataGridView1 has no current row, for example after Hire refills
    ''' empty. Both delete handlers call it directly after their Hire refill.
    ''' </summary>
    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        If DataGridView1.CurrentRow Is Nothing Then Return
        '安装调试情况查询
        Me.XCYHTableAdapter.FillByHTBH(Me.DrabeDexDataSet1.XCYH, DataGridView1.CurrentRow.Cells(0).Value)
        Me.XCYHTableAdapter.Connection.Close()
        '配送情况查询
        Me.PSTableAdapter.FillBy(Me.DrabeDexDataSet1.PS, DataGridView1.CurrentRow.Cells(0).Value)
        Me.PSTableAdapter.Connection.Close()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        '安装调试信息查看
        frmYHShow.ShowDialog()
    End Sub

    ''' <summary>
    ''' This mirrors the delivery delete, using DataGridView3 and XCYH instead of DataGridView2 and
    ''' PS. The order is the same: confirm, delete by the first cell, refill the child table, refill
    ''' Hire, then reload both lower grids.
    ''' </summary>
    Private Sub ToolStripButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click
        '删除安装调试信息
        If DataGridView3.Rows.Count = 0 Then
            Dim Msg As String
            Msg = "内容为空！删除无法进行。"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "提示 ")
        Else
            Dim RStype As Object
            RStype = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "提示")
            If RStype = MsgBoxResult.Yes Then
                ' 如果确定删除则执行相关语句
                Try
                    Me.XCYHTableAdapter.DeleteQuery(DataGridView3.CurrentRow.Cells(0).Value)
                    ' The refill uses the contract key from DataGridView1, not the deleted row, so
                    ' the grid keeps showing the same contract's records.
                    Me.XCYHTableAdapter.FillByHTBH(Me.DrabeDexDataSet1.XCYH, DataGridView1.CurrentRow.Cells(0).Value)
                    Me.XCYHTableAdapter.Connection.Close()
                    Dim Msg As String
                    Msg = "信息删除成功！"
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "提示 ")
                Catch ex As System.Data.DBConcurrencyException
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                Catch ex As System.Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                End Try
                ' Like the delivery delete, this refill runs regardless of the delete's outcome.
                Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
                Me.HireTableAdapter.Connection.Close()
                ' Reloads the lower grids for the row that is current after the refill.
                DataGridView1_Click(DataGridView1, EventArgs.Empty)
            Else
                ' 如果不删除则直接关闭对话框
            End If
        End If
    End Sub

    ''' <summary>
    ''' RowIndex starts at zero, so the first displayed row (index 0) gets AntiqueWhite, index 1
    ''' gets PowderBlue, and so on. The color follows each row's position, not its data, so after
    ''' sorting the alternation still runs top to bottom.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        '合同文单偶数行单元格的背景颜色
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    ''' <summary>
    ''' This uses the same position-based alternation as the contract grid, so the first delivery
    ''' row is AntiqueWhite.
    ''' </summary>
    Private Sub DataGridView2_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        '配送文单偶数行单元格的背景颜色
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub

    ''' <summary>
    ''' This uses the same even/odd rule for the installation grid, applied to every cell of a row
    ''' as it is formatted.
    ''' </summary>
    Private Sub DataGridView3_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView3.CellFormatting
        '安装文单偶数行单元格的背景颜色
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        '安装调试统计报表

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        '配送记录报表

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

    End Sub
End Class
