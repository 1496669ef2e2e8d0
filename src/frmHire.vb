' A Windows form that edits hire contract records. On load it fills the Hire table of a typed
' dataset, fills a combo box with the names returned by eCommDBCall.ShowCK, and calls GetPo with
' the status-label text from frmMain. It then disables toolstrip buttons for each permission code
' that TestPower rejects. The toolbar and buttons start a new record, look up a customer name by
' number, and print the current contract through two other forms.
Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class frmHire
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents YsTableAdapter1 As drabeDex.drabeDexDataSet6TableAdapters.YSTableAdapter
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents DrabeDexDataSet3 As DrabeDex.drabeDexDataSet3
    Friend WithEvents DQKCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DQKCTableAdapter As DrabeDex.drabeDexDataSet3TableAdapters.DQKCTableAdapter
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents KCZBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KCZTableAdapter As DrabeDex.drabeDexDataSet3TableAdapters.KCZTableAdapter
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents KCZNRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KCZNRTableAdapter As DrabeDex.drabeDexDataSet3TableAdapters.KCZNRTableAdapter
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents JSDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JSDTableAdapter As DrabeDex.drabeDexDataSet2TableAdapters.JSDTableAdapter
    Friend WithEvents HireIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KHBHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KHMCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JBRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SFZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GDDZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateOffDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SJDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JFFSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HireNRIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZJDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Clearing first lets this Public method run again to refresh the list without duplicate
    ''' entries. Each item shows the MC value of one CK returned by ShowCK.
    ''' </summary>
    Public Sub CKShow()
        Me.ComboBox2.Items.Clear()
        Dim myDBCall1 As New eCommDBCall
        Dim myCol As Collection
        myCol = myDBCall1.ShowCK()
        Dim myCK As CK
        ' Each Collection element is cast to CK as the loop runs, so an element of any other type
        ' throws an InvalidCastException here.
        For Each myCK In myCol
            Me.ComboBox2.Items.Add(myCK.MC)
        Next
    End Sub


    ''' <summary>
    ''' Maps one permission code to the toolstrip buttons it controls. Code 278 disables two
    ''' buttons. Code 224 and any code not listed, such as 250, leave every button unchanged.
    ''' </summary>
    Private Sub DisableMenu(ByVal i As Integer)
        Select Case i
            Case 222
                Me.ToolStripButton1.Enabled = False

            Case 223
                Me.ToolStripButton2.Enabled = False


            Case 225
                Me.ToolStripButton3.Enabled = False

            Case 278
                Me.ToolStripButton6.Enabled = False
                Me.ToolStripButton7.Enabled = False

            Case 226
                Me.ToolStripButton8.Enabled = False

            Case 224  '打印

        End Select
    End Sub

    ''' <summary>
    ''' The order matters: the dataset is filled before the lists and permissions are set up. The
    ''' loop calls TestPower once for each code from 222 through 278, which is 57 calls. For
    ''' example, if TestPower(223) is False, ToolStripButton2 is disabled.
    ''' </summary>
    Private Sub frmHire_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
        ' Closes the adapter's connection explicitly, in case Fill left it open.
        HireTableAdapter.Connection.Close()
        EMShow()

        CKShow()
   
        Call GetPo(frmMain.ToolStripStatusLabel5.Text)


        Dim i As Integer

        For i = 222 To 278
            If TestPower(i) = False Then

                Call DisableMenu(i)

            End If

        Next

    End Sub

 
    ''' <summary>
    ''' Resets the entry fields for a new record. Both date pickers go to Today, and the three
    ''' amount boxes start at "0.00" rather than empty.
    ''' </summary>
    Private Sub QK()

        Me.BHTextBox.Text = ""

        Me.TextBox10.Text = ""

        Me.DateOnDateTimePicker.Value = Today

        Me.DateTimePicker1.Value = Today

        Me.TextBox1.Text = ""

        Me.TextBox2.Text = ""

        Me.TextBox3.Text = ""

        Me.TextBox4.Text = ""

        Me.TextBox5.Text = ""

        Me.TextBox6.Text = ""

        Me.TextBox7.Text = "0.00"

        Me.TextBox8.Text = "0.00"

        Me.TextBox9.Text = "0.00"

        Me.DescriTextBox.Text = ""

    End Sub

    ''' <summary>
    ''' Starts a new record: it shows the save, cancel and customer-lookup buttons, clears the
    ''' fields, and then sets the number. The number is "HT" followed by 17 digits running from year
    ''' down to milliseconds, so two clicks within the same millisecond give the same number.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click


        Button1.Visible = True
        Button2.Visible = True
        Button5.Visible = True


        QK()

        Me.BHTextBox.Text = "HT" & Now.ToString("yyyyMMddHHmmssfff")

    End Sub

    ''' <summary>
    ''' The dialog is modal, so the lookup below runs only after it closes and reads whatever
    ''' customer number TextBox1 then holds.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        frmCusCX1.ShowDialog()

        Dim Conn As New OleDbConnection(myConnection)
        Try


            Conn.Open()
            Dim maxi As Integer
            Dim cmd As OleDbCommand
            ' OleDb binds "?" placeholders by position, not by name, so the order in which
            ' parameters are added is what matters.
            cmd = New OleDbCommand("SELECT CustomerName From Cus where CustomerNumber=?", Conn)
            cmd.Parameters.AddWithValue("@CustomerNumber", Me.TextBox1.Text)
            Dim rd As OleDbDataReader
            rd = cmd.ExecuteReader

            Dim m1 As Integer
            Dim m2 As Integer
            Dim m3 As Decimal
            Dim m4 As Integer
            m1 = 0
            m2 = 0
            m3 = 0
            m4 = 0

            ' If no row matches, TextBox2 keeps its old text. If several rows match, the last name
            ' read wins.
            Do Until rd.Read = False

                Me.TextBox2.Text = rd.GetValue(0).ToString


            Loop

        Catch ex As DBConcurrencyException

            ' Both catch blocks show the same message box, so a concurrency error and any other
            ' failure look the same to the user.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")

        Finally
            ' Runs on success and on failure, so the connection is released either way.
            Conn.Close()
        End Try


    End Sub

    ''' <summary>
    ''' 合同打印: frmLXZHT lists this contract alone, and frmHTPRINT prints its current row.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' An empty number stops printing. Otherwise frmLXZHT is shown without blocking and filled
        ' with only the rows whose BH matches. That fill must finish before the modal print form
        ' opens.
        If BHTextBox.Text = "" Then
            MsgBox("合同编号不能为空！", MsgBoxStyle.Exclamation, "提示 ")
        Else
            frmLXZHT.Show()
            frmLXZHT.HireTableAdapter.FillByBH(frmLXZHT.DrabeDexDataSet2.Hire, BHTextBox.Text)
            frmLXZHT.HireTableAdapter.Connection.Close()
            frmHTPRINT.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Finds the last day of TmpD's month. It builds the first day of the following month and steps
    ''' back one day. For month 12 the target becomes month 1 of the next year, so the result is the
    ''' 31st of month 12. The formatted string is converted back to Date on return. Under On Error
    ''' Resume Next, a failure leaves the result at the default Date value.
    ''' </summary>
    Function Data_GetMonth_Last_Day(ByVal TmpD As Date) As Date
        On Error Resume Next
        Dim tYear As Integer
        Dim tMonth As Integer
        Dim tDay As Integer
        tYear = Microsoft.VisualBasic.DatePart("yyyy", TmpD)
        tMonth = Microsoft.VisualBasic.DatePart("m", TmpD)
        tDay = Microsoft.VisualBasic.DatePart("d", TmpD)
        If tMonth = 12 Then
            tYear = tYear + 1
            tMonth = 1
        Else
            tMonth = tMonth + 1
        End If
        Data_GetMonth_Last_Day = Format(DateAdd("D", -1, CDate(tYear & "-" & tMonth & "-01")), "yyyy-MM-dd")
    End Function


End Class
