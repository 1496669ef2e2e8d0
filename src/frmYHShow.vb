''' <summary>
''' Shows one record chosen in another form's grid and writes edits to it back to the database. On
''' load the table is filled using the first cell of frmPSYH.DataGridView3's current row, and
''' Button1 updates the record with that same key. After a successful update, the parent form's
''' table is refilled. The employee combo box gets its names from eCommDBCall each time it gains
''' focus.
''' </summary>
Public Class frmYHShow

    Private Sub frmYHShow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' frmPSYH.DataGridView3 must have a current row when this form opens, or CurrentRow is
        ' Nothing.
        Me.XCYHTableAdapter.FillBy(Me.DrabeDexDataSet1.XCYH, frmPSYH.DataGridView3.CurrentRow.Cells(0).Value)
        Me.XCYHTableAdapter.Connection.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Sub EMShow()
        ' Clearing first keeps names from being added twice, since this runs on every focus.
        JBRComboBox.Items.Clear()
        Dim eComm As New eCommDBCall
        Dim coll As Collection = eComm.ShowEmployee
        Dim EMP As Employee

        For Each EMP In coll
            JBRComboBox.Items.Add(EMP.EmployeeName)
        Next
        eComm.Class_Terminate_Renamed()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Qrmke As Object
        Dim Idel As String
        Dim IFO As String

     

        ' Both text boxes must be non-empty; if either is empty, a warning is shown and nothing is
        ' written.
        If MCTextBox.Text = "" Then
            Idel = "养护单号不能为空！"
            MsgBox(Idel, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        If BMTextBox.Text = "" Then
            Idel = "合同编号不能为空！"
            MsgBox(Idel, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If


        ' DefaultButton2 makes No the default answer, so pressing Enter cancels the update.
        Qrmke = MsgBox("您是否确定要修改该项记录", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Critical, "提示")

        If Qrmke = MsgBoxResult.Yes Then
            Try
                ' The key is re-read from the grid's current row at click time, so the update goes
                ' to whatever row is selected then.
                Me.XCYHTableAdapter.UpdateQuery(MCTextBox.Text, BMTextBox.Text, TextBox1.Text, DateTimePicker1.Value, ComboBox1.Text, GuiGTextBox.Text, JBRComboBox.Text, SLTextBox.Text, frmPSYH.DataGridView3.CurrentRow.Cells(0).Value)
            Catch ex As System.Data.DBConcurrencyException
                ' On any failure the message is shown and the parent form is not refreshed.
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            End Try
            IFO = "信息添加成功！"
            MsgBox(IFO, MsgBoxStyle.Exclamation, "提示 ")

            ' The parent table is refilled using the first cell of DataGridView1's current row, so
            ' the parent grid shows the edited values.
            frmPSYH.XCYHTableAdapter.FillByHTBH(frmPSYH.DrabeDexDataSet1.XCYH, frmPSYH.DataGridView1.CurrentRow.Cells(0).Value)
            frmPSYH.XCYHTableAdapter.Connection.Close()

        Else

            Exit Sub
        End If
    End Sub

    Private Sub JBRComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JBRComboBox.SelectedIndexChanged

    End Sub

    Private Sub JBRComboBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles JBRComboBox.GotFocus
        Call EMShow()
    End Sub


End Class
