Imports System.Data.OleDb
Public Class frmPCCL

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' 选择图片
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Image.FromFile keeps the chosen file open for as long as this image is held by
            ' PictureBox1.
            PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click ' 保存
        ' Both checks run before any connection is opened, so a rejected save touches no database.
        If TextBox1.Text = "" Then
            MsgBox("名称不能为空", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If PictureBox1.Image Is Nothing Then
            MsgBox("请选择图片", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Try
            Dim cn As New OleDb.OleDbConnection(myConnection)
            cn.Open()
            ' The picture belongs to the activity shown on frmHYHD, keyed by its HYHDID as Button8 reads it.
            Dim cmd As New OleDbCommand("insert into PCFJ (MC,ZP,BH) values (?,?,?)", cn)
            ' OleDb binds the ? markers by position, not by the @ names, so these three must stay
            ' in the order MC, ZP, BH of the insert.
            cmd.Parameters.AddWithValue("@mc", TextBox1.Text)
            ' A new Bitmap copy of the shown image is what frmHYHD.GetByteArrayFromImage turns
            ' into bytes.
            cmd.Parameters.AddWithValue("@zp", frmHYHD.GetByteArrayFromImage(New Bitmap(PictureBox1.Image)))
            ' CInt throws on an empty or non-numeric HYHDID; the Catch shows the message and
            ' leaves the fields filled.
            cmd.Parameters.AddWithValue("@bh", CInt(frmHYHD.HYHDIDTextBox.Text))
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub
        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
        ' Clearing both fields only after a successful insert readies the form for the next
        ' picture.
        TextBox1.Text = ""
        PictureBox1.Image = Nothing
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
