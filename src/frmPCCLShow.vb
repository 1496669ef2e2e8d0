' Loads PCFJ rows filtered by the ID shown on frmHYHD, and lets the user save the picture box
' image as a bitmap on C:\, reporting success or the error.
Imports System.Data.SqlClient

Public Class frmPCCLShow

    Private Sub frmPCCLShow_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' CInt throws on empty or non-numeric text, and nothing here catches it.
        Me.PCFJTableAdapter.FillBy(Me.DrabeDexDataSet.PCFJ, CInt(frmHYHD.HYHDIDTextBox.Text))


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' TextBox1 "abc" gives C:\abc.bmp; an empty picture box raises an exception that the
            ' Catch below reports.
            PictureBox1.Image.Save("C:\" & TextBox1.Text & ".bmp", Imaging.ImageFormat.Bmp)
            MsgBox("图片已经成功保存", MsgBoxStyle.Exclamation, "提示 ")
        Catch ex As System.Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
