' Maintains HYHD records through a data-bound form. On load it fills the table, fills the employee
' list and disables toolbar buttons by permission code. The toolbar switches between new and edit
' modes by showing either Button1/Button2 or Button3/Button4; those buttons save through the table
' adapter's queries or cancel by refilling, and every database action ends with a refill. A second
' area lists the PCFJ attachments for the current HYHDID, scaling each stored picture to a 168 by
' 140 thumbnail in ListView2. Changing the BH text clears that list until Button8 or an attachment
' deletion reloads it.
Imports System.Drawing.Image
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Data.OleDb
Public Class frmHYHD
    ''' <summary>
    ''' Maps a permission code to the toolbar button it disables: 222 new, 223 edit, 225 report, 226
    ''' delete; any other code, such as 224, disables nothing.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 222
                ToolStripButton1.Enabled = False
            Case 223
                ToolStripButton2.Enabled = False
            Case 225
                ToolStripButton3.Enabled = False
            Case 226
                ToolStripButton8.Enabled = False
        End Select
    End Sub
    Private Sub HYHDBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the focused control's value and EndEdit pushes the pending edit into
        ' the current row; without both, UpdateAll would miss the last change.
        Me.Validate()
        Me.HYHDBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrabeDexDataSet)

    End Sub

    Private Sub frmHYHD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled first so the grid and controls have rows; the connection is closed
        ' explicitly after every Fill in this form.
        Me.HYHDTableAdapter.Fill(Me.DrabeDexDataSet.HYHD)
        Me.HYHDTableAdapter.Connection.Close()
        EMShow()
        GetPo(frmMain.ToolStripStatusLabel5.Text)
        Dim i As Integer
        ' Codes 222 through 226 are checked in turn; each one TestPower rejects goes to
        ' DisableMenu, so several buttons can be disabled together.
        For i = 222 To 226
            If TestPower(i) = False Then
                Call DisableMenu(i)
            End If
        Next
    End Sub


    Private Sub HYHDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HYHDDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Rebuilds the employee drop-down from ShowEmployee, clearing it first so repeated calls do
    ''' not duplicate names; only names are added, so Insert and Update store the name text.
    ''' </summary>
    Public Sub EMShow()
        Me.EmployeeComboBox.Items.Clear()
        Dim DBSearch As New eCommDBCall
        Dim CEMployee As Collection
        CEMployee = DBSearch.ShowEmployee
        Dim Employee As Employee
        For Each Employee In CEMployee
            Me.EmployeeComboBox.Items.Add(Employee.EmployeeName)
        Next
        DBSearch.Class_Terminate_Renamed()
    End Sub

    Private Sub HYHDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HYHDDataGridView.CellFormatting
        ' Even row indexes, starting with row 0, get AntiqueWhite and odd ones PowderBlue, giving
        ' alternating bands.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If

    End Sub
    ''' <summary>
    ''' Empties every entry field and resets the date to today, ready for a new record.
    ''' </summary>
    Private Sub QK()
        Me.BHTextBox.Text = ""
        Me.XXMSTextBox.Text = ""
        Me.MCTextBox.Text = ""
        Me.EmployeeComboBox.Text = ""
        Me.DescriTextBox.Text = ""
        Me.JHSJDateTimePicker.Value = Today
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click ' 新建()
        Call QK()
        ' The number is "HDD" followed by 14 digits of year, month, day, hour, minute and second,
        ' so two new records started within the same second get the same BH.
        Me.BHTextBox.Text = "HDD" & Date.Now.ToString("yyyyMMddHHmmss")
        ' Shows the insert save/cancel pair and hides the update pair, so only one mode's buttons
        ' are visible.
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click ' 修改
        ' Edit mode only swaps buttons; fields are changed in place and saved by Button4 using
        ' HYHDIDTextBox.
        Me.Button1.Visible = False
        Me.Button2.Visible = False
        Me.Button3.Visible = True
        Me.Button4.Visible = True
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Name and handler must be non-empty before saving; the other fields may stay empty.
        If Me.MCTextBox.Text = "" Then
            MsgBox("名称不能为空", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.EmployeeComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Try
            ' Arguments go in the order MC, date, employee, description, XXMS, BH; UpdateQuery
            ' below takes the same order plus the ID.
            Me.HYHDTableAdapter.InsertQuery(Me.MCTextBox.Text, Me.JHSJDateTimePicker.Value, Me.EmployeeComboBox.Text, Me.DescriTextBox.Text, Me.XXMSTextBox.Text, Me.BHTextBox.Text)

            Me.HYHDTableAdapter.Fill(Me.DrabeDexDataSet.HYHD)
            Me.HYHDTableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub

        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub

        End Try
        MsgBox("记录已经成功添加", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.MCTextBox.Text = "" Then
            MsgBox("名称不能为空", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        If Me.EmployeeComboBox.Text = "" Then
            MsgBox("经办人不能为空", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
            Exit Sub
        End If
        Try
            ' CInt on an empty or non-numeric HYHDIDTextBox throws before the query runs, and the
            ' general catch below reports it.
            Me.HYHDTableAdapter.UpdateQuery(Me.MCTextBox.Text, Me.JHSJDateTimePicker.Value, Me.EmployeeComboBox.Text, Me.DescriTextBox.Text, Me.XXMSTextBox.Text, Me.BHTextBox.Text, CInt(Me.HYHDIDTextBox.Text))
            Me.HYHDTableAdapter.Fill(Me.DrabeDexDataSet.HYHD)
            Me.HYHDTableAdapter.Connection.Close()
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub

        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            Exit Sub

        End Try
        MsgBox("记录已经成功修改", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    ''' <summary>
    ''' Cancelling an edit writes nothing; it refills HYHD and hides Button3/Button4.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click ' 修改时候的放弃
        Me.HYHDTableAdapter.Fill(Me.DrabeDexDataSet.HYHD)
        Me.HYHDTableAdapter.Connection.Close()
        Me.Button3.Visible = False
        Me.Button4.Visible = False
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click ' 删除
        Dim RES As Object
        ' An empty ID means there is no current record, so deletion stops before asking.
        If Me.HYHDIDTextBox.Text = "" Then
            Dim MSG As String = "内容为空！删除无法进行。"
            MsgBox(MSG, vbExclamation + vbOKOnly, "提示 ")
            Exit Sub
        End If

        ' vbDefaultButton2 makes No the default answer, so pressing Enter does not delete.
        RES = MsgBox("您是否确定要删除该项记录", vbYesNo + vbCritical + vbDefaultButton2, "提示")
        If RES = MsgBoxResult.Yes Then
            ' Exceptions from the delete or refill are not caught in this method.
            Me.HYHDTableAdapter.DeleteQuery(CInt(Me.HYHDIDTextBox.Text))
            Me.HYHDTableAdapter.Fill(Me.DrabeDexDataSet.HYHD)
            Me.HYHDTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click '新建时候的放弃
        Me.HYHDTableAdapter.Fill(Me.DrabeDexDataSet.HYHD)
        Me.HYHDTableAdapter.Connection.Close()
        Me.Button1.Visible = False
        Me.Button2.Visible = False
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click ' 关闭
        Me.Close()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click ' 报表
        DgVprint1.Alignment = StringAlignment.Center
        DgVprint1.MainTitle = "现场环境状态测评表"
        DgVprint1.PrintType = VBprinter.DGVprint.mytype.Print
        Call DgVprint1.Print(Me.HYHDDataGridView, False)
    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click '相关视频音频图片
        frmPCCL.ShowDialog()
    End Sub
    ''' <summary>
    ''' Encodes a bitmap as BMP bytes. Save leaves the stream at its end, so it seeks back to 0
    ''' before reading; the bound Length - 1 is an upper index, giving exactly Length bytes.
    ''' </summary>
    Public Function GetByteArrayFromImage(ByVal img As Bitmap) As Byte()
        Dim stream As New MemoryStream
        img.Save(stream, System.Drawing.Imaging.ImageFormat.Bmp)
        Dim by(CInt(stream.Length - 1)) As Byte  '声明字节数组
        stream.Seek(0, SeekOrigin.Begin)    '移到指定字节
        stream.Read(by, 0, CInt(stream.Length))
        Return by  '返回图标的字节数组
    End Function

    ''' <summary>
    ''' Returns Nothing for a null array; otherwise it draws the decoded image on a white 168 by 140
    ''' bitmap, scaled down to fit, centred and never enlarged.
    ''' </summary>
    Private Function LoadImage(ByVal by() As Byte) As Bitmap
        Try
            If by Is Nothing Then Return Nothing
            Me.Cursor = Cursors.WaitCursor
            Dim width As Integer = 168
            Dim height As Integer = 140
            Dim stream As New MemoryStream(by)

            ' The AutoSize PictureBox takes the image's own size, supplying pic.Width and
            ' pic.Height for the scaling below.
            Dim pic As New PictureBox
            pic.SizeMode = PictureBoxSizeMode.AutoSize
            pic.Image = Image.FromStream(stream)

            Dim img As New Bitmap(width, height)
            Dim g As Graphics = Graphics.FromImage(img)
            Dim b As New SolidBrush(Color.White)

            g.FillRectangle(b, 0, 0, width, height)

            Dim sx As Single
            Dim sy As Single
            ' Width is fitted first, then height. Example: 336x200 gives sx 168, sy 100, drawn at
            ' (0, 20); 100x280 gives sy 140, sx 50, drawn at (59, 0).
            If pic.Width > width Then
                sx = width
                sy = CSng(pic.Height * (width / pic.Width))
            Else
                sx = pic.Width
                sy = pic.Height
            End If

            If sy > height Then
                sy = height
                sx = CSng(pic.Width * (height / pic.Height))
            End If

            g.DrawImage(pic.Image, (width - sx) / 2, (height - sy) / 2, sx, sy)
            stream.Close()
            Me.Cursor = Cursors.Default
            Return img
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString, MsgBoxStyle.Critical, Nothing)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Loads attachments for the current HYHDID: each PCFJ row whose bh matches becomes a ListView2
    ''' item labelled by its second column, and its zp picture is fetched by the first column's
    ''' value.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            Dim cn As New OleDb.OleDbConnection(myConnection)
            cn.Open()
            Me.ImageList1.Images.Clear()
            Me.ListView2.Clear()

            Dim cmd As New OleDbCommand("SELECT * From PCFJ where bh=?", cn)
            cmd.Parameters.AddWithValue("@bh", CInt(Me.HYHDIDTextBox.Text))
            Dim rs As OleDbDataReader = cmd.ExecuteReader()
            Dim itemnum As Integer = 0  '总记录条数
            Dim irow As Integer = 0  '记录条数，行数
            Dim j As Decimal = 0  '记录条数，列数
            Dim picid As Integer = 0
            While rs.Read()
                ' A DBNull first column converts to an empty string, so picid falls back to 0
                ' instead of CInt failing.
                If rs.GetValue(0).ToString = "" Then
                    picid = 0
                Else
                    picid = CInt(rs.GetValue(0))
                End If
                Dim cmd2 As New OleDbCommand("select zp from PCFJ where PCFJID=" & picid & "", cn)
                ' TryCast gives Nothing when zp is null or not a byte array, and LoadImage then
                ' returns Nothing.
                Dim by() As Byte = TryCast(cmd2.ExecuteScalar(), Byte())
                Dim img As Image = LoadImage(by)
                Me.ListView2.Items.Add(rs.GetValue(1).ToString)
                If Not img Is Nothing Then
                    Me.ImageList1.Images.Add(img)
                    ' irow counts only images actually added, keeping each ImageIndex aligned with
                    ' ImageList1; rows with, without and with a picture get indexes 0, none and 1.
                    Me.ListView2.Items(Me.ListView2.Items.Count - 1).ImageIndex = irow
                    irow += 1
                End If
            End While
            cn.Close()
        Catch ex As System.Data.DBConcurrencyException
        Catch ex As System.Exception
        End Try

    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        frmPCCLShow.ShowDialog()
    End Sub

    ''' <summary>
    ''' Any change to BH, including the new number from ToolStripButton1, empties the attachment
    ''' list so it never shows another record's files.
    ''' </summary>
    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        Me.ImageList1.Images.Clear()
        Me.ListView2.Clear()
    End Sub

    ''' <summary>
    ''' Deletes the attachment named by the first selected item's text, then reloads the list as
    ''' Button8 does; with nothing selected, Item(0) throws and its message is shown, but the reload
    ''' still runs.
    ''' </summary>
    Private Sub ToolStripButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click
        Try
            Me.PCFJTableAdapter.DeleteQuery(Me.ListView2.SelectedItems.Item(0).Text)
            MsgBox("记录已经成功删除", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示 ")
        Catch ex As System.Data.DBConcurrencyException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")

        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")

        End Try
        Try
            Dim cn As New OleDb.OleDbConnection(myConnection)
            cn.Open()
            Me.ImageList1.Images.Clear()
            Me.ListView2.Clear()

            Dim cmd As New OleDbCommand("SELECT * From PCFJ where bh=?", cn)
            cmd.Parameters.AddWithValue("@bh", CInt(Me.HYHDIDTextBox.Text))
            Dim rs As OleDbDataReader = cmd.ExecuteReader()
            Dim itemnum As Integer = 0  '总记录条数
            Dim irow As Integer = 0  '记录条数，行数
            Dim j As Decimal = 0  '记录条数，列数
            Dim picid As Integer = 0
            While rs.Read()
                If rs.GetValue(0).ToString = "" Then
                    picid = 0
                Else
                    picid = CInt(rs.GetValue(0))
                End If
                Dim cmd2 As New OleDbCommand("select zp from PCFJ where PCFJID=" & picid & "", cn)
                Dim by() As Byte = TryCast(cmd2.ExecuteScalar(), Byte())
                Dim img As Image = LoadImage(by)
                Me.ListView2.Items.Add(rs.GetValue(1).ToString)
                If Not img Is Nothing Then
                    Me.ImageList1.Images.Add(img)
                    Me.ListView2.Items(Me.ListView2.Items.Count - 1).ImageIndex = irow
                    irow += 1
                End If
            End While
            cn.Close()
        Catch ex As System.Data.DBConcurrencyException
        Catch ex As System.Exception
        End Try
    End Sub
End Class
