' Shows one inquiry record, chosen in frmCGXJ's list, and lets the user approve it or revoke its
' approval. On load, the record's fields are copied into the controls, and the grid of linked
' orders is then filled by the record's BH. Approving or revoking writes the new status and the
' reviewer from SHRComboBox, updates every order in the grid, refreshes frmCGXJ's list and closes
' the form.
Imports System.Data.SqlClient
Public Class frmXJSH

    ''' <summary>
    ''' Drops the first character of the list item's key, so "K42" gives "42"; callers store this as
    ''' an Integer, so the rest must be numeric.
    ''' </summary>
    Public Function fromKey(ByRef Key As String)

        fromKey = Mid(Key, 2)

    End Function


    Public Sub EmShow()

        ' Clearing first keeps repeated calls from duplicating names.
        Me.SHRComboBox.Items.Clear()
        Dim dbcall As New eCommDBCall
        Dim collEmployee As Collection = dbcall.ShowEmployee()
        Dim Employ As Employee
        For Each Employ In collEmployee
            Me.SHRComboBox.Items.Add(Employ.EmployeeName)
        Next

    End Sub

    Private Sub frmXJSH_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim strID As Object = Me.fromKey(frmCGXJ.lstCGXJ.FocusedItem.Name)
        EmShow()
        Dim dbcall As New eCommDBCall
        Dim collCGXJD As New Collection
        Dim CGXJD1 As New CGXJD
        collCGXJD = dbcall.ShowCGXJByID(strID)
        ' If several records come back, the last one's values stay in the controls.
        For Each CGXJD1 In collCGXJD
            StatusTextBox.Text = CGXJD1.Status
            BHTextBox.Text = CGXJD1.BH
            DescriTextBox.Text = CGXJD1.Descri
            GYSTextBox.Text = CGXJD1.GYS
            EmployeeTextBox.Text = CGXJD1.Employee
            BMTextBox.Text = CGXJD1.BM
            SHRComboBox.Text = CGXJD1.SHR
            DateOnDateTimePicker.Value = CGXJD1.DateOn
            DateOffDateTimePicker.Value = CGXJD1.DateOff
        Next
        '设置审核与撤销按钮的有能性
        If (Trim(frmCGXJ.lstCGXJ.FocusedItem.SubItems(6).Text) = "审核") Then
            Button3.Enabled = False
        End If
        If (Trim(frmCGXJ.lstCGXJ.FocusedItem.SubItems(6).Text) = "未审核") Then
            Button1.Enabled = False
        End If

        '添加与采购单的关联关系

        Me.XJDYDDTableAdapter.FillByBH(Me.DrabeDexDataSet3.XJDYDD, Me.BHTextBox.Text)
        Me.XJDYDDTableAdapter.Connection.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim iReturn
        iReturn = MsgBox("您是否确定要审核该项记录？", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
        If iReturn = MsgBoxResult.Yes Then
            Dim strID_1 As Integer = Me.fromKey(frmCGXJ.lstCGXJ.FocusedItem.Name)
            Dim dbcall As New eCommDBCall
            ' The record gets the status "审核", together with the reviewer chosen in SHRComboBox.
            dbcall.CGXJDSH(strID_1, "审核", SHRComboBox.Text)
            dbcall = Nothing
            frmCGXJ.CGXJSerach()

            '改变关联的采购单的状态
            Dim I As Integer = 0
            Dim BH As String
            Dim dbcall2 As New eCommDBCall

            ' Each grid row is one linked order, with its BH in the first cell; each is marked
            ' "已询价".
            While I < XJDYDDDataGridView.RowCount
                BH = XJDYDDDataGridView.Rows(I).Cells(0).Value
                dbcall2.CGSQDZH(BH, "已询价")

                I = I + 1
            End While
            dbcall2 = Nothing

        Else
            ' Declining returns early, leaving the form open.
            Return
        End If
        frmCGXJ.CGXJSerach()
        Call Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Call Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim iReturn
        iReturn = MsgBox("您是否确定要撤销该项记录的审核？", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "提示")
        If iReturn = MsgBoxResult.Yes Then
            Dim strID_2 As Integer = Me.fromKey(frmCGXJ.lstCGXJ.FocusedItem.Name)
            Dim dbcall As New eCommDBCall
            dbcall.CGXJDSH(strID_2, "未审核", SHRComboBox.Text)
            dbcall = Nothing
            frmCGXJ.CGXJSerach()

            '改变关联的采购单的状态
            Dim I As Integer = 0
            Dim BH As String
            Dim dbcall2 As New eCommDBCall

            While I < XJDYDDDataGridView.RowCount
                BH = XJDYDDDataGridView.Rows(I).Cells(0).Value
                ' Revoking sets each linked order back to "审核", reversing the approve handler.
                dbcall2.CGSQDZH(BH, "审核")

                I = I + 1
            End While
            dbcall2 = Nothing

        Else
            Return
        End If
        frmCGXJ.CGXJSerach()
        Call Me.Close()
    End Sub
End Class
