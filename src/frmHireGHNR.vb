''' <summary>
''' Records a partial return against one line of a hire contract already selected in frmHire. On
''' load it copies the contract number and the current grid row into this form's boxes. On save it
''' takes the returned quantity from TextBox5, checks it, and runs three writes on frmHire's
''' connection inside one transaction. After the commit it refreshes frmHire's grid.
''' </summary>
Public Class frmHireGHNR

    Private Sub frmHireGHNR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HireghNRTableAdapter.Fill(Me.DrabeDexDataSet6.HireghNR)
        Me.HireghNRTableAdapter.Connection.Close()
        DescriTextBox.Text = frmHire.BHTextBox.Text

        ' Cells 0 to 7 fill the boxes in column order. Cell 0 (TextBox2) becomes the key for the
        ' line update, cell 6 (SLTextBox) is the outstanding quantity, and cell 7 (TextBox6) is
        ' the multiplier used for both amounts.
        TextBox2.Text = frmHire.RKDNRDataGridView.CurrentRow.Cells(0).Value
        BMTextBox.Text = frmHire.RKDNRDataGridView.CurrentRow.Cells(1).Value
        TextBox1.Text = frmHire.RKDNRDataGridView.CurrentRow.Cells(2).Value
        MCTextBox.Text = frmHire.RKDNRDataGridView.CurrentRow.Cells(3).Value
        GuiGTextBox.Text = frmHire.RKDNRDataGridView.CurrentRow.Cells(4).Value
        JLDWTextBox.Text = frmHire.RKDNRDataGridView.CurrentRow.Cells(5).Value
        SLTextBox.Text = frmHire.RKDNRDataGridView.CurrentRow.Cells(6).Value
        TextBox6.Text = frmHire.RKDNRDataGridView.CurrentRow.Cells(7).Value

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim tr As SqlClient.SqlTransaction = Nothing
        Try
            Dim strs As Single
            ' The text is converted implicitly. Non-numeric input throws, lands in the general
            ' Catch with no transaction to roll back, and still leaves Button1 disabled. For
            ' example, SL 10 minus 3 returned gives strs 7.
            strs = Me.SLTextBox.Text - Me.TextBox5.Text
            If strs < 0 Then
                MsgBox("归还数量不能大于未还数量！", MsgBoxStyle.Exclamation, "提示")
                ' Exit Sub skips the disable at the end, so the user can correct the quantity and
                ' retry.
                Exit Sub
            End If
            If CSng(Me.TextBox5.Text) < 0 Then
                MsgBox("归还数量不能为负数！", MsgBoxStyle.Exclamation, "提示")
                Exit Sub
            End If

            ' The three writes share frmHire's contract connection and one transaction, so they
            ' are kept together or not at all.
            Me.HireNRTableAdapter.Connection = frmHire.HireTableAdapter.Connection
            Me.HireghNRTableAdapter.Connection = frmHire.HireTableAdapter.Connection
            frmHire.HireTableAdapter.Connection.Open()
            tr = frmHire.HireTableAdapter.Connection.BeginTransaction()
            Me.HireNRTableAdapter.Transaction = tr
            Me.HireghNRTableAdapter.Transaction = tr
            frmHire.HireTableAdapter.Transaction = tr
            ' With strs 7 and TextBox6 2.5, the line is set to 7 and 17.5, and the contract is
            ' given 3 × 2.5 = 7.5. CInt rounds half to even.
            Me.HireNRTableAdapter.UpdateQuerySL(strs, CInt(strs) * CDec(TextBox6.Text), TextBox2.Text)
            Me.HireghNRTableAdapter.InsertQuery(Me.BMTextBox.Text, Me.TextBox1.Text, Me.MCTextBox.Text, Me.GuiGTextBox.Text, Me.JLDWTextBox.Text, Me.TextBox5.Text, Me.DescriTextBox.Text, Me.DateOnDateTimePicker.Value)
            frmHire.HireTableAdapter.UpdateQueryZuJin(CInt(TextBox5.Text) * CDec(TextBox6.Text), frmHire.BHTextBox.Text)
            tr.Commit()
            ' The grid is refilled on its own connection, so only after the commit does it see the
            ' new quantity.
            frmHire.HireNRTableAdapter.FillBYBH(frmHire.DrabeDexDataSet2.HireNR, frmHire.BHTextBox.Text)
            frmHire.HireNRTableAdapter.Connection.Close()
            MsgBox("归还完成！", MsgBoxStyle.Exclamation, "提示 ")

        Catch ev As System.Data.DBConcurrencyException
            ' Commit and Rollback clear tr.Connection, so this check keeps a failure during the
            ' refresh from rolling back an already committed transaction.
            If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
            MsgBox(ev.Message, MsgBoxStyle.Exclamation, "提示")
        Catch eve As Exception
            If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()

            MsgBox(eve.Message, MsgBoxStyle.Exclamation, "提示")
        Finally
            Me.HireNRTableAdapter.Transaction = Nothing
            Me.HireghNRTableAdapter.Transaction = Nothing
            frmHire.HireTableAdapter.Transaction = Nothing
            frmHire.HireTableAdapter.Connection.Close()
        End Try
        Me.Button1.Enabled = False
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
