''' <summary>
''' Maintains suppliers. A grid lists them with the ID in column 0, and clicking a row loads that
''' supplier's full record into the edit fields. GYSIDTextBox carries the loaded ID and is what
''' modify and delete act on, so it holds the form's selection. Toolbar buttons switch between add
''' mode, which shows Button1 (save) and Button2 (cancel), and edit mode, which shows Button4 (save)
''' and Button3 (cancel); each save writes through eCommDBCall, reloads the grid and hides its pair
''' of buttons again.
''' </summary>
Public Class frmGYS

    ''' <summary>
    ''' The type, level and source lists come from their own tables.
    ''' </summary>
    Public Sub LBShow()
        ' Only the names go into the lists; the combos hand back text, and that text is what the
        ' add and modify calls store.
        Dim dbCall As New eCommDBCall
        Dim tempGYSLX As GYSLX
        Me.LXComboBox.Items.Clear()
        For Each tempGYSLX In dbCall.ShowGYSLX
            Me.LXComboBox.Items.Add(tempGYSLX.MC)
        Next
        Dim tempGYSDJ As GYSDJ
        Me.DJComboBox.Items.Clear()
        For Each tempGYSDJ In dbCall.ShowGYSDJ
            Me.DJComboBox.Items.Add(tempGYSDJ.MC)
        Next
        Dim tempGYSLY As GYSLaiY
        Me.LYComboBox.Items.Clear()
        For Each tempGYSLY In dbCall.ShowGYSLY
            Me.LYComboBox.Items.Add(tempGYSLY.MC)
        Next
    End Sub

    Public Sub GYSShow()
        Dim dbCall As New eCommDBCall
        Dim tempGYS As GYS
        ' Rows are added by hand, not bound, so the value order must match the grid's column
        ' order, and column 0 must stay the ID because the cell-click handler reads it.
        Me.DataGridView1.Rows.Clear()
        For Each tempGYS In dbCall.ShowGYS
            Me.DataGridView1.Rows.Add(tempGYS.ID, tempGYS.MC, tempGYS.LX, tempGYS.DJ, tempGYS.LY, tempGYS.Phone, tempGYS.Address, tempGYS.Employee)
        Next
    End Sub

    Public Sub GYSShowByID(ByVal sGYSID As Integer)
        Dim dbCall As New eCommDBCall
        Dim tempGYS As GYS
        ' Fills every field from the matching record; if no record matches, the loop never runs
        ' and the fields keep what they showed before.
        For Each tempGYS In dbCall.ShowGYSByID(sGYSID)
            Me.GYSIDTextBox.Text = tempGYS.ID
            Me.MCTextBox.Text = tempGYS.MC
            Me.LXComboBox.Text = tempGYS.LX
            Me.PhoneTextBox.Text = tempGYS.Phone
            Me.FaxTextBox.Text = tempGYS.Fax
            Me.WebSiteTextBox.Text = tempGYS.WebSite
            Me.EmailTextBox.Text = tempGYS.Email
            Me.AddressTextBox.Text = tempGYS.Address
            Me.PostIDTextBox.Text = tempGYS.PostID
            Me.DJComboBox.Text = tempGYS.DJ
            Me.LYComboBox.Text = tempGYS.LY
            Me.GSXZTextBox.Text = tempGYS.GSXZ
            Me.HYTextBox.Text = tempGYS.HY
            Me.ZYYWTextBox.Text = tempGYS.ZYYW
            Me.GSGMTextBox.Text = tempGYS.GSGM
            Me.KYSJTextBox.Text = tempGYS.KYSJ
            Me.ZCZJTextBox.Text = tempGYS.ZCZJ
            Me.FRTextBox.Text = tempGYS.FR
            Me.XYDJTextBox.Text = tempGYS.XYDJ
            Me.KHYHTextBox.Text = tempGYS.KHYH
            Me.YHZHTextBox.Text = tempGYS.YHZH
            Me.SHTextBox.Text = tempGYS.SH
            Me.XCLXSJTextBox.Text = tempGYS.XCLXSJ
            Me.JLSJTextBox.Text = tempGYS.JLSJ
            Me.XZBMTextBox.Text = tempGYS.XZBM
            Me.EmployeeTextBox.Text = tempGYS.Employee
            Me.DescriTextBox.Text = tempGYS.Descri
        Next
    End Sub

    Private Sub QK()
        ' Clearing the ID matters most: while it is empty, modify and delete refuse to run.
        Me.GYSIDTextBox.Text = ""
        Me.MCTextBox.Text = ""
        Me.LXComboBox.Text = ""
        Me.PhoneTextBox.Text = ""
        Me.FaxTextBox.Text = ""
        Me.WebSiteTextBox.Text = ""
        Me.EmailTextBox.Text = ""
        Me.AddressTextBox.Text = ""
        Me.PostIDTextBox.Text = ""
        Me.DJComboBox.Text = ""
        Me.LYComboBox.Text = ""
        Me.GSXZTextBox.Text = ""
        Me.HYTextBox.Text = ""
        Me.ZYYWTextBox.Text = ""
        Me.GSGMTextBox.Text = ""
        Me.KYSJTextBox.Text = ""
        Me.ZCZJTextBox.Text = ""
        Me.FRTextBox.Text = ""
        Me.XYDJTextBox.Text = ""
        Me.KHYHTextBox.Text = ""
        Me.YHZHTextBox.Text = ""
        Me.SHTextBox.Text = ""
        Me.XCLXSJTextBox.Text = ""
        Me.JLSJTextBox.Text = ""
        Me.XZBMTextBox.Text = ""
        Me.EmployeeTextBox.Text = ""
        Me.DescriTextBox.Text = ""
    End Sub

    Private Sub frmGYS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LBShow()
        GYSShow()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Clicks on the header give a row index of -1 and are ignored.
        If e.RowIndex >= 0 Then
            ' The cell value reaches the Integer parameter by implicit conversion.
            GYSShowByID(Me.DataGridView1.Rows(e.RowIndex).Cells(0).Value)
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Add mode starts from empty fields, so no earlier ID or values carry into the new record.
        QK()
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Edit mode keeps the loaded fields; nothing is saved until Button4 is clicked.
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = True
        Me.Button4.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.MCTextBox.Text = "" Then
            MsgBox("供应商名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        ' Values go by position, in the field order used here and in the modify call, so a new
        ' field has to be added to both calls and to QK and GYSShowByID.
        dbCall.AddGYS(Me.MCTextBox.Text, Me.LXComboBox.Text, Me.PhoneTextBox.Text, Me.FaxTextBox.Text, Me.WebSiteTextBox.Text, Me.EmailTextBox.Text, Me.AddressTextBox.Text, Me.PostIDTextBox.Text, Me.DJComboBox.Text, Me.LYComboBox.Text, Me.GSXZTextBox.Text, Me.HYTextBox.Text, Me.ZYYWTextBox.Text, Me.GSGMTextBox.Text, Me.KYSJTextBox.Text, Me.ZCZJTextBox.Text, Me.FRTextBox.Text, Me.XYDJTextBox.Text, Me.KHYHTextBox.Text, Me.YHZHTextBox.Text, Me.SHTextBox.Text, Me.XCLXSJTextBox.Text, Me.JLSJTextBox.Text, Me.XZBMTextBox.Text, Me.EmployeeTextBox.Text, Me.DescriTextBox.Text)
        GYSShow()
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation, "提示 ")
        ' The fields are not cleared and GYSIDTextBox stays empty, so the new supplier has to be
        ' clicked in the grid before it can be modified.
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Cancels add mode and discards the typed values.
        QK()
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' An empty ID means no grid row has been loaded since the fields were last cleared.
        If Me.GYSIDTextBox.Text = "" Then
            MsgBox("请选择需要修改的内容", MsgBoxStyle.Information, "提示")
            Exit Sub
        End If
        If Me.MCTextBox.Text = "" Then
            MsgBox("供应商名称不能为空", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim dbCall As New eCommDBCall
        dbCall.ModifyGYS(Me.GYSIDTextBox.Text, Me.MCTextBox.Text, Me.LXComboBox.Text, Me.PhoneTextBox.Text, Me.FaxTextBox.Text, Me.WebSiteTextBox.Text, Me.EmailTextBox.Text, Me.AddressTextBox.Text, Me.PostIDTextBox.Text, Me.DJComboBox.Text, Me.LYComboBox.Text, Me.GSXZTextBox.Text, Me.HYTextBox.Text, Me.ZYYWTextBox.Text, Me.GSGMTextBox.Text, Me.KYSJTextBox.Text, Me.ZCZJTextBox.Text, Me.FRTextBox.Text, Me.XYDJTextBox.Text, Me.KHYHTextBox.Text, Me.YHZHTextBox.Text, Me.SHTextBox.Text, Me.XCLXSJTextBox.Text, Me.JLSJTextBox.Text, Me.XZBMTextBox.Text, Me.EmployeeTextBox.Text, Me.DescriTextBox.Text)
        GYSShow()
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation, "提示 ")
        ' Edit mode ends after one save; the toolbar button has to be pressed again before the
        ' next.
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Cancel leaves the edited text in the fields; nothing is written.
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If Me.GYSIDTextBox.Text = "" Then
            MsgBox("内容为空！删除无法进行。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If MsgBox("您是否确定要删除该项记录", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "提示") = MsgBoxResult.Yes Then
            Dim dbCall As New eCommDBCall
            ' QK runs after the delete so that the removed ID cannot be acted on again, and
            ' GYSShow then drops the row from the grid.
            dbCall.DeleteGYS(Me.GYSIDTextBox.Text)
            QK()
            GYSShow()
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
End Class
