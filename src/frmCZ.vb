' Windows form that shows account and top-up record tables from typed datasets, lets the user
' filter the records by card number or member name, prints the records grid, and limits one text
' box to numeric input. The form's load event and the search button refill the records table
' through its table adapter. The adapter's connection is explicitly closed after each fill.
Option Explicit On

Imports System.IO.File
Imports System.Data.OleDb
Imports System.Data.SqlClient

Public Class frmCZ
    Private Sub CZJLBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit must run first so that pending cell and row edits reach the dataset
        ' before UpdateAll writes its changes back to the database.
        Me.Validate()
        Me.CZJLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet6)

    End Sub

    Private Sub frmCZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '此代码将数据加载到表中。
        Me.ZHXXTableAdapter.Fill(Me.DrabeDexDataSet4.ZHXX)
        ' Every fill in this form is followed by an explicit Close of that adapter's connection.
        Me.ZHXXTableAdapter.Connection.Close()
        Me.CZJLTableAdapter.Fill(Me.DrabeDexDataSet6.CZJL)
        Me.CZJLTableAdapter.Connection.Close()

    End Sub


    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Opens the other form through its default instance, so repeated clicks show the same
        ' instance.
        frmCZhi.Show()
    End Sub

    Private Sub CZJLDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CZJLDataGridView.CellContentClick

    End Sub

    Private Sub CZJLDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CZJLDataGridView.CellFormatting
        ' Even row indexes (0, 2, 4…) get AntiqueWhite and odd ones get PowderBlue, which gives
        ' alternating stripes.
        If (e.RowIndex Mod 2 = 0) Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue

        End If
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' The combo box text picks the mode. In card-number or name mode, empty search text leaves
        ' the grid unchanged, and text that matches none of the three options does nothing.
        If ToolStripComboBox1.Text = "显示全部" Then
            Me.CZJLTableAdapter.Fill(Me.DrabeDexDataSet6.CZJL)
            Me.CZJLTableAdapter.Connection.Close()

        End If

        If ToolStripComboBox1.Text = "会员卡号" Then
            If Not ToolStripTextBox1.Text = "" Then
                Me.CZJLTableAdapter.FillByBH(Me.DrabeDexDataSet6.CZJL, ToolStripTextBox1.Text)
                Me.CZJLTableAdapter.Connection.Close()

            End If

        End If


        If ToolStripComboBox1.Text = "会员名称" Then
            If Not ToolStripTextBox1.Text = "" Then
                Me.CZJLTableAdapter.FillByName(Me.DrabeDexDataSet6.CZJL, ToolStripTextBox1.Text)
                Me.CZJLTableAdapter.Connection.Close()

            End If

        End If

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Prints the records grid with a centred main title.
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "会员充值明细表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.Print
        DgVprint1.Print(CZJLDataGridView, False)

    End Sub

    Private Sub JETextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JETextBox.TextChanged

    End Sub

    Private Sub JETextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles JETextBox.KeyPress
        ' Only digits, backspace (Chr(8)) and one decimal point are accepted. For example, once
        ' "12.5" is typed, another "." is rejected because InStr finds the existing point.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then
            If e.KeyChar = "." And InStr(JETextBox.Text, ".") > 0 Then
                e.Handled = True

            Else
                e.Handled = False

            End If

        Else
            e.Handled = True

        End If
    End Sub
End Class
