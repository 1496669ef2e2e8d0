''' <summary>
''' Manages records of the HY table on a form whose grid and text boxes are bound through
''' HYBindingSource to DrabeDexDataSet.HY. On load the table is filled, and each toolstrip button
''' tied to permission codes 199 to 202 is disabled if TestPower rejects its code. ToolStripButton1
''' and ToolStripButton2 only reveal a pair of commit and cancel buttons, so which pair is visible
''' records whether the user is adding or modifying a row. Every insert, update or delete goes
''' straight to the database through an adapter query, then refills the table and closes the adapter
''' connection.
''' </summary>
Public Class frmHYLX
    '禁用菜单
    '根据权限处理按钮显示
    Private Sub DisableMenu(ByVal i As Integer)

        ' Each permission code disables one button: 199 disables ToolStripButton1, 200
        ' ToolStripButton2, 201 ToolStripButton3 and 202 ToolStripButton8. Any other value changes
        ' nothing.
        Select Case i
            Case 199
                Me.ToolStripButton1.Enabled = False
            Case 200
                Me.ToolStripButton2.Enabled = False
            Case 201
                Me.ToolStripButton3.Enabled = False
            Case 202
                Me.ToolStripButton8.Enabled = False

        End Select

    End Sub

    ''' <summary>
    ''' The order matters: Validate pushes the focused control's value into the binding, and EndEdit
    ''' commits the current row into the table. Without them, UpdateAll would not see the row being
    ''' edited.
    ''' </summary>
    Private Sub HYBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Validate()
        Me.HYBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet)

    End Sub
    Private Sub frmHYLX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is closed explicitly after each Fill in this form.
        Me.HYTableAdapter.Fill(Me.DrabeDexDataSet.HY)
        Me.HYTableAdapter.Connection.Close()
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        ' The loop covers exactly the codes that DisableMenu maps, so every failed check turns off
        ' its matching button.
        For i = 199 To 202
            If TestPower(i) = False Then
                DisableMenu(i)

            End If
        Next
    End Sub
    ''' <summary>
    ''' The rate and the period default to "1", so they pass the checks in Button1 and Button4
    ''' without edits. The price default 0.0 is converted to text when it is assigned to Text.
    ''' </summary>
    Private Sub QK()
        Me.HNameTextBox.Text = ""
        Me.ZKLTextBox.Text = "1"
        Me.ZQTextBox.Text = "1"
        Me.PriceTextBox.Text = 0.0
        Me.DescriTextBox.Text = ""
    End Sub
    ''' <summary>
    ''' Hiding Button3 and Button4 keeps the update pair from showing alongside the insert pair.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        QK()
        Me.Button1.Visible = True
        Me.Button2.Visible = True

        Me.Button3.Visible = False
        Me.Button4.Visible = False

    End Sub


    ''' <summary>
    ''' The checks run in order, and the first failure shows its message and stops. For the rate,
    ''' "1.5" fails the greater-than-1 check, "0" fails the not-above-0 check, and "0.8" passes.
    ''' Only a rate in the range above 0 and up to 1 reaches the insert.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.HNameTextBox.Text = "" Then
            MsgBox("会员类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.PriceTextBox.Text = "" Then
            MsgBox("商品名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(Me.PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.ZQTextBox.Text = "" Then
            MsgBox("会籍周期不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(Me.ZQTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.ZKLTextBox.Text = "" Then
            MsgBox("折扣率不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(Me.ZKLTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CSng(Me.ZKLTextBox.Text) > 1 Then
            MsgBox("折扣率不能大于1", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CSng(Me.ZKLTextBox.Text) <= 0 Then
            MsgBox("折扣率不能小于等于0", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            ' The values are passed as text, so the typed adapter query does any conversion. A
            ' conversion or database error is caught below.
            Me.HYTableAdapter.InsertQuery(Me.HNameTextBox.Text, Me.PriceTextBox.Text, Me.ZQTextBox.Text, Me.DescriTextBox.Text, Me.ZKLTextBox.Text)
            Me.HYTableAdapter.Fill(Me.DrabeDexDataSet.HY)
            Me.HYTableAdapter.Connection.Close()
        Catch ex As Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        ' The pair is hidden only after a successful insert.
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    ''' <summary>
    ''' Reloads the table from the database and hides the insert pair without writing anything.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.HYTableAdapter.Fill(Me.DrabeDexDataSet.HY)
        Me.HYTableAdapter.Connection.Close()
        Me.Button1.Visible = False
        Me.Button2.Visible = False

    End Sub

    ''' <summary>
    ''' Hiding Button1 and Button2 keeps the insert pair from showing alongside the update pair.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = True
        Me.Button4.Visible = True
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click

        ' HYIDTextBox is bound to the current row, so it is empty when no row is selected.
        If Me.HYIDTextBox.Text = "" Then

            Dim strmsg As String = "内容为空！删除无法进行。"
            MsgBox(strmsg, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        ' DefaultButton2 makes No the default answer, so pressing Enter does not delete.
        Dim bck As Object = MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示")
        If bck = MsgBoxResult.Yes Then
            Try
                ' The delete goes by the ID text, and the refill then removes the row from the
                ' grid.
                Me.HYTableAdapter.DeleteQuery(Me.HYIDTextBox.Text)
                HYTableAdapter.Fill(Me.DrabeDexDataSet.HY)
                Me.HYTableAdapter.Connection.Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Applies the same validation chain as Button1 before updating.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.HNameTextBox.Text = "" Then
            MsgBox("会员类型不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.PriceTextBox.Text = "" Then
            MsgBox("名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(Me.PriceTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.ZQTextBox.Text = "" Then
            MsgBox("会籍周期不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(Me.ZQTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Me.ZKLTextBox.Text = "" Then
            MsgBox("折扣率不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If Not IsNumeric(Me.ZKLTextBox.Text) Then
            MsgBox("类型错误", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CSng(Me.ZKLTextBox.Text) > 1 Then
            MsgBox("折扣率不能大于1", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If CSng(Me.ZKLTextBox.Text) <= 0 Then
            MsgBox("折扣率不能小于等于0", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Try
            ' The ID is passed last and picks the row to change. The fields are taken from the
            ' text boxes, which are bound to the current row.
            Me.HYTableAdapter.UpdateQuery(Me.HNameTextBox.Text, Me.PriceTextBox.Text, Me.ZQTextBox.Text, Me.DescriTextBox.Text, Me.ZKLTextBox.Text, Me.HYIDTextBox.Text)
            Me.HYTableAdapter.Fill(Me.DrabeDexDataSet.HY)
            Me.HYTableAdapter.Connection.Close()
        Catch ex As Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Reloads the rows from the database and hides the update pair.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.HYTableAdapter.Fill(Me.DrabeDexDataSet.HY)
        Me.HYTableAdapter.Connection.Close()
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub HYDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HYDataGridView.CellContentClick

    End Sub

    Private Sub HYDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HYDataGridView.CellFormatting
        ' Even row indexes get AntiqueWhite and odd ones PowderBlue. For example, rows 0 and 2 are
        ' AntiqueWhite and row 1 is PowderBlue.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else

            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        ' The alignment, title and print type are set on DgVprint1 before Print is called with the
        ' grid.
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "会员类型明细表"
        DgVprint1.PrintType = 1
        DgVprint1.Print(HYDataGridView, False)

    End Sub
End Class
