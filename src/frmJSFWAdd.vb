' Adds a YS row for a service picked from the FWNR grid. Load fills the JSD, Hire, YS and FWNR
' tables, with Hire filtered by frmHYJS.TextBox2's text. Clicking a row copies its name and unit
' price into the text boxes, and the TextChanged handlers keep TextBox3 equal to unit price times
' quantity. Button1 validates, inserts the YS row, calls UpdateZF on JSD and refills frmHYJS's YS
' table, so frmHYJS must be open with its fields set before this form is used.
Imports System.Data.SqlClient
Public Class frmJSFWAdd

    Private Sub FWNRBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit run first so pending grid edits reach the dataset before UpdateAll
        ' writes it.
        Me.Validate()
        Me.FWNRBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet)

    End Sub

    Private Sub frmJSFWAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.JSDTableAdapter.Fill(Me.DrabeDexDataSet2.JSD)
        Me.JSDTableAdapter.Connection.Close()
        ' The filter value comes from frmHYJS, so that form's TextBox2 must already be filled when
        ' this form loads.
        Me.HireTableAdapter.FillByZaiZu(Me.DrabeDexDataSet2.Hire, frmHYJS.TextBox2.Text)
        Me.HireTableAdapter.Connection.Close()
        Me.YSTableAdapter.Fill(Me.DrabeDexDataSet6.YS)
        Me.YSTableAdapter.Connection.Close()
        Me.FWNRTableAdapter.Fill(Me.DrabeDexDataSet.FWNR)
        Me.FWNRTableAdapter.Connection.Close()
        ' When the text changes, setting the price and then the quantity to 0 fires both
        ' TextChanged handlers, so TextBox3 becomes 0 before any row is chosen.
        TextBox1.Text = 0
        TextBox2.Text = 0
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If FWNRDataGridView.RowCount = 0 Then
            MsgBox("服务内容为空。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' Cell 0 is the row's first column, and a blank value there is treated as no selection.
        If FWNRDataGridView.CurrentRow.Cells(0).Value = "" Then
            MsgBox("请选择一项服务。", MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        Dim msgStr As String
        If (IsNumeric(TextBox1.Text) = False) Then
            msgStr = "单价应为数字！"
            MsgBox(msgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If (IsNumeric(TextBox2.Text) = False) Then
            msgStr = "数量应为数字！"
            MsgBox(msgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        If (IsNumeric(TextBox3.Text) = False) Then
            msgStr = "总金额应为数字！"
            MsgBox(msgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If

        Dim strYSID As String
        ' The parts are zero-padded and run down to milliseconds, so saves made at different
        ' moments build different ID strings.
        strYSID = "YSBH" & Now.ToString("yyyyMMddHHmmssfff")

        ' Cell 1 of the current row supplies the service name, TextBox1 and TextBox3 are converted
        ' to Decimal, and the quantity is passed as the raw TextBox2 text.
        Me.YSTableAdapter.InsertQuery(strYSID, ComboBox1.Text, frmHYJS.TextBox2.Text, CDec(TextBox1.Text), CDec(TextBox3.Text), frmHYJS.ComboBox1.Text, Today, FWNRDataGridView.CurrentRow.Cells(1).Value, 0, "", Today, "待付", "", 1, TextBox2.Text, 0)

        ' UpdateZF receives the total, ComboBox1's text, and the year and month taken from
        ' frmHYJS.DateTimePicker1.
        Me.JSDTableAdapter.UpdateZF(CDec(TextBox3.Text), ComboBox1.Text, Year(frmHYJS.DateTimePicker1.Value), Month(frmHYJS.DateTimePicker1.Value))

        ' Refilling frmHYJS's YS table lets that form show the newly inserted row.
        frmHYJS.YSTableAdapter.FillBy(frmHYJS.DrabeDexDataSet6.YS, frmHYJS.TextBox2.Text)
        frmHYJS.YSTableAdapter.Connection.Close()
    End Sub

 
    Private Sub FWNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FWNRDataGridView.CellContentClick

    End Sub

    Private Sub FWNRDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles FWNRDataGridView.CellFormatting
        ' Even row indices (0, 2, 4…) are AntiqueWhite and odd ones PowderBlue, giving striped
        ' rows.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub FWNRDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FWNRDataGridView.Click
        If FWNRDataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If
        ' Writing the price into TextBox1 fires TextBox1_TextChanged, which recalculates the
        ' total.
        TextBox5.Text = Convert.ToString(FWNRDataGridView.CurrentRow.Cells(1).Value)
        TextBox1.Text = Convert.ToString(FWNRDataGridView.CurrentRow.Cells(2).Value)
    End Sub


    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' A non-numeric quantity only raises a warning, and TextBox3 keeps its previous total.
        If (IsNumeric(TextBox2.Text) = False) Then
            Dim msgStr As String
            msgStr = "数量应为数字！"
            MsgBox(msgStr, MsgBoxStyle.Exclamation, "提示 ")
            Exit Sub
        End If
        ' The total is recalculated in decimal when the quantity or unit price changes: 12.5 × 3
        ' gives 37.5.
        TextBox3.Text = CDec(TextBox1.Text) * CDec(TextBox2.Text)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If (IsNumeric(TextBox1.Text) = False) Then
            Dim msgStr As String
            msgStr = "单价应为数字！"
            MsgBox(msgStr, MsgBoxStyle.Exclamation, "提示 ")
            ' Resetting to 0 fires this handler again, which recomputes the total. For example,
            ' price "abc" with quantity 3 is reset to 0, so the total becomes 0.
            TextBox1.Text = 0
        Else
            If IsNumeric(TextBox2.Text) Then
                TextBox3.Text = CDec(TextBox1.Text) * CDec(TextBox2.Text)
            End If
        End If
    End Sub
End Class
