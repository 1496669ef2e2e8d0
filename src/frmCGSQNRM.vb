' Lets the user edit one existing item row that was chosen on the frmCGSQA form. On load, the grid
' is filled with every HWXX row, and the chosen record, fetched by ShowCGSQNRByID, is copied into
' the input controls. The user can then change those controls by typing a code in Text3, clicking
' a grid row, or filtering the grid from the toolbar. Command1 checks the inputs, saves them
' through ModifyCGSQNR and refreshes frmCGSQA's list. The item ID is read again from
' frmCGSQA.lstCGSQNR.FocusedItem each time, so that list must keep a focused item while this form
' is open.
Imports System.Data.sqlclient
Imports System.Data
Public Class frmCGSQNRM

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Drops the first character of a list-item key and returns the rest, so the key "K42" gives
    ''' "42", which callers assign to an Integer. A key of one character gives an empty string,
    ''' which that Integer assignment cannot convert.
    ''' </summary>
    Function fromKey(ByRef Key As String)
        fromKey = Mid(Key, 2)
    End Function
    Private Sub Text3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged

        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()
        Combo3.Items.Clear()

        ' The condition hwxxID>=1 lets the code filter be appended with "and" without special
        ' cases. When Text3 is empty, no filter is added and every row with a positive ID matches.
        Dim Str As String = "select * from hwxx where hwxxID>=1"
        If Text3.Text <> "" Then
            Str += " and bh="
            ' Single quotes are doubled to keep the typed code inside the SQL literal, so A'1
            ' becomes 'A''1'.
            Str += "'" & Replace(Text3.Text, "'", "''") & "'"
        End If

        HPSerachWN(Str)

    End Sub
    ''' <summary>
    ''' Runs the complete SQL statement it is given through ShowHWXXByWN. It copies each returned
    ''' item's name, unit and spec into the Text properties of the three combo boxes, and their
    ''' Items lists stay empty.
    ''' </summary>
    Public Sub HPSerachWN(ByVal sStr As String)
        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()
        Combo3.Items.Clear()
        Dim sDB As New eCommDBCall
        Dim cItemList As Collection


        cItemList = sDB.ShowHWXXByWN(sStr)


        Dim sHWXX As HWXX
        ' Each pass overwrites the previous one, so with several matches the last item returned
        ' wins.
        For Each sHWXX In cItemList

            ComboBox1.Text = sHWXX.CPMC
            ComboBox2.Text = sHWXX.JLDW
            Combo3.Text = sHWXX.GuiG

        Next
    End Sub

    Private Sub frmCGSQNRM_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim loadConnection As SqlConnection = New SqlConnection(myConnection1)
        Dim loadDataAdapter As SqlDataAdapter = New SqlDataAdapter
        Dim loadDataSet As DataSet = New DataSet
        Dim loadDataTable As DataTable = New DataTable

        loadConnection.Open()
        Dim commandText As String = _
        "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX order by bh desc"
        Dim sqlCmd As SqlCommand = New SqlCommand(commandText, loadConnection)
        loadDataAdapter.SelectCommand = sqlCmd
        loadDataAdapter.Fill(loadDataSet, "hwxx")
        loadDataTable = loadDataSet.Tables("hwxx")
        loadConnection.Close()

        ' The headers are set by position and must follow the SELECT order BH, CPLX, CPMC, GuiG,
        ' TXM, PP, JLDW, Descri. Reordering the SELECT would mislabel the columns and shift the
        ' cell indexes read in HWXX1DataGridView_Click.
        Me.HWXX1DataGridView.AutoGenerateColumns = True
        Me.HWXX1DataGridView.DataSource = loadDataTable
        Me.HWXX1DataGridView.Columns(0).HeaderText = "产品编号"
        Me.HWXX1DataGridView.Columns(1).HeaderText = "类型"
        Me.HWXX1DataGridView.Columns(2).HeaderText = "名称"
        Me.HWXX1DataGridView.Columns(3).HeaderText = "规格"
        Me.HWXX1DataGridView.Columns(4).HeaderText = "条形码"
        Me.HWXX1DataGridView.Columns(5).HeaderText = "品牌"
        Me.HWXX1DataGridView.Columns(6).HeaderText = "单位"
        Me.HWXX1DataGridView.Columns(7).HeaderText = "备注"


        Dim ID As Integer
        ' The focused item's Name holds the record key, and fromKey strips its first character to
        ' get the numeric ID.
        ID = Me.fromKey(frmCGSQA.lstCGSQNR.FocusedItem.Name)
        Dim aConnect As New eCommDBCall
        Dim cCollection As New Collection
        Dim aCustomer As New CGSQNR
        cCollection = aConnect.ShowCGSQNRByID(ID)

        For Each aCustomer In cCollection
            ComboBox1.Text = aCustomer.MC
            ' Setting Text3 raises Text3_TextChanged, which looks the code up in HWXX and can
            ' overwrite ComboBox1, which was set just above. ComboBox2 and Combo3 are assigned
            ' afterwards, so they keep the record's own values.
            Text3.Text = aCustomer.BM

            Text5.Text = aCustomer.Descri
            ComboBox2.Text = aCustomer.JLDW
            Combo3.Text = aCustomer.GuiG
            ' NumericUpDown rejects a value outside its Minimum to Maximum range with an
            ' exception.
            NumericUpDown1.Value = aCustomer.SL
        Next

    End Sub

    ''' <summary>
    ''' The checks run in the order code, name, unit. The first empty one shows a message, moves
    ''' focus there and leaves without saving, while spec, remarks and quantity may be blank or
    ''' zero.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim MC, GG, JLDW, SL, BM, BZ, SQHBM As String

        Dim ID As Integer
        ID = Me.fromKey(frmCGSQA.lstCGSQNR.FocusedItem.Name)

        If Text3.Text = "" Then
            MsgBox("产品编码不能为空", MsgBoxStyle.Information, "提示")
            Text3.Focus()
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            MsgBox("物品名称不能为空", MsgBoxStyle.Information, "提示")
            ComboBox1.Focus()
            Exit Sub
        End If
        If ComboBox2.Text = "" Then
            MsgBox("计量单位不能为空", MsgBoxStyle.Information, "提示")
            ComboBox2.Focus()
            Exit Sub
        End If


        MC = ComboBox1.Text
        ' frmCGSQA's Text3 value is used afterwards to re-run CGSQNRSerach, so the parent list
        ' shows the change.
        SQHBM = frmCGSQA.Text3.Text
        BM = Text3.Text
        JLDW = ComboBox2.Text
        ' SL is a String, so the Decimal quantity is passed as text, for example 5 becomes "5".
        SL = NumericUpDown1.Value
        GG = Combo3.Text
        BZ = Text5.Text

        Dim ADOData As New eCommDBCall()
        ADOData.ModifyCGSQNR(ID, MC, GG, JLDW, SL, BM, BZ)
        ADOData = Nothing

        frmCGSQA.CGSQNRSerach(SQHBM)
        MsgBox("修改成功", vbOKOnly, "提示")
        ' Clearing Text3 raises TextChanged, which runs HPSerachWN with no bh condition. The combo
        ' boxes then show the values of the last HWXX row returned.
        Text3.Text = ""

    End Sub

    ''' <summary>
    ''' Picks a search by the selected mode text. Every mode except 显示全部 needs non-empty search
    ''' text, and a mode text matching none of the five does nothing.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButton5.Click
        If ToolStripComboBox1.Text = "显示全部" Then
            ShowHWXX()
        End If
        If ToolStripComboBox1.Text = "物品类型" Then
            If ToolStripTextBox1.Text <> "" Then
                ShowHWXXByLX(Me.ToolStripTextBox1.Text)
            End If

        End If
        If ToolStripComboBox1.Text = "物品名称" Then
            If ToolStripTextBox1.Text <> "" Then
                ShowHWXXByMC(Me.ToolStripTextBox1.Text)
            End If

        End If
        If ToolStripComboBox1.Text = "品牌" Then
            If ToolStripTextBox1.Text <> "" Then
                ShowHWXXByPP(Me.ToolStripTextBox1.Text)
            End If

        End If

        If ToolStripComboBox1.Text = "编码" Then
            If ToolStripTextBox1.Text <> "" Then
                ShowHWXXByBM(Me.ToolStripTextBox1.Text)
            End If

        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub


    Private Sub HWXX1DataGridView_CellContentClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Rows alternate colours by index: rows 0, 2, 4… are AntiqueWhite and rows 1, 3, 5… are
    ''' PowderBlue.
    ''' </summary>
    Private Sub HWXX1DataGridView_CellFormatting(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting
        If eventArgs.RowIndex Mod 2 = 0 Then
            eventArgs.CellStyle.BackColor = Color.AntiqueWhite
        Else
            eventArgs.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Copies cells 0, 2, 3 and 6 (BH, CPMC, GuiG, JLDW) of the current row. Text3 is set first, so
    ''' the lookup it triggers is then overwritten by the grid's own name, spec and unit.
    ''' </summary>
    Private Sub HWXX1DataGridView_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HWXX1DataGridView.Click
        Me.Text3.Text = Me.HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString()
        Me.ComboBox1.Text = Me.HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString()
        Me.Combo3.Text = Me.HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString()
        Me.ComboBox2.Text = Me.HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString()
    End Sub

    ''' <summary>
    ''' Repeats the load-time query for all rows and passes the table to frmCGSQNAG.ShowInGrid to
    ''' display in this form's grid.
    ''' </summary>
    Function ShowHWXX() As Collection
        Dim loadConnection As SqlConnection = New SqlConnection(myConnection1)
        Dim loadDataAdapter As SqlDataAdapter = New SqlDataAdapter
        Dim loadDataSet As DataSet = New DataSet
        Dim loadDataTable As DataTable = New DataTable

        loadConnection.Open()
        Dim commandText As String = _
        "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX order by bh desc"

        Dim sqlCmd As SqlCommand = New SqlCommand(commandText, loadConnection)
        loadDataAdapter.SelectCommand = sqlCmd
        loadDataAdapter.Fill(loadDataSet, "hwxx")
        loadDataTable = loadDataSet.Tables("hwxx")

        loadConnection.Close()
        frmCGSQNAG.ShowInGrid(Me.HWXX1DataGridView, loadDataTable)


    End Function
    ''' <summary>
    ''' Exact match on the bm column. The value goes in as a parameter, so quotes in it need no
    ''' escaping.
    ''' </summary>
    Function ShowHWXXByBM(ByVal sBM As String) As Collection
        Dim loadConnection As SqlConnection = New SqlConnection(myConnection1)
        Dim loadDataAdapter As SqlDataAdapter = New SqlDataAdapter
        Dim loadDataSet As DataSet = New DataSet
        Dim loadDataTable As DataTable = New DataTable

        loadConnection.Open()
        Dim commandText As String = _
        "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where bm=@bm"
        Dim sqlCmd As SqlCommand = New SqlCommand(commandText, loadConnection)
        sqlCmd.Parameters.AddWithValue("@bm", sBM)
        loadDataAdapter.SelectCommand = sqlCmd
        loadDataAdapter.Fill(loadDataSet, "hwxx")
        loadDataTable = loadDataSet.Tables("hwxx")

        loadConnection.Close()
        frmCGSQNAG.ShowInGrid(Me.HWXX1DataGridView, loadDataTable)
    End Function
    ''' <summary>
    ''' Exact, parameterised match on CPLX, shown through the same ShowInGrid call.
    ''' </summary>
    Function ShowHWXXByLX(ByVal sLX As String) As Collection
        Dim loadConnection As SqlConnection = New SqlConnection(myConnection1)
        Dim loadDataAdapter As SqlDataAdapter = New SqlDataAdapter
        Dim loadDataSet As DataSet = New DataSet
        Dim loadDataTable As DataTable = New DataTable

        loadConnection.Open()
        Dim commandText As String = _
        "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where CPLX=@cplx"
        Dim sqlCmd As SqlCommand = New SqlCommand(commandText, loadConnection)
        sqlCmd.Parameters.AddWithValue("@cplx", sLX)
        loadDataAdapter.SelectCommand = sqlCmd
        loadDataAdapter.Fill(loadDataSet, "hwxx")
        loadDataTable = loadDataSet.Tables("hwxx")

        loadConnection.Close()
        frmCGSQNAG.ShowInGrid(Me.HWXX1DataGridView, loadDataTable)
    End Function
    ''' <summary>
    ''' Exact, parameterised match on CPMC; a partial name finds nothing.
    ''' </summary>
    Function ShowHWXXByMC(ByVal sMC As String) As Collection
        Dim loadConnection As SqlConnection = New SqlConnection(myConnection1)
        Dim loadDataAdapter As SqlDataAdapter = New SqlDataAdapter
        Dim loadDataSet As DataSet = New DataSet
        Dim loadDataTable As DataTable = New DataTable

        loadConnection.Open()
        Dim commandText As String = _
        "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where CPMC=@cpmc"
        Dim sqlCmd As SqlCommand = New SqlCommand(commandText, loadConnection)
        sqlCmd.Parameters.AddWithValue("@cpmc", sMC)
        loadDataAdapter.SelectCommand = sqlCmd
        loadDataAdapter.Fill(loadDataSet, "hwxx")
        loadDataTable = loadDataSet.Tables("hwxx")

        loadConnection.Close()
        frmCGSQNAG.ShowInGrid(Me.HWXX1DataGridView, loadDataTable)
    End Function
    ''' <summary>
    ''' Exact, parameterised match on PP, shown through frmCGSQNAG.ShowInGrid.
    ''' </summary>
    Function ShowHWXXByPP(ByVal sPP As String) As Collection
        Dim loadConnection As SqlConnection = New SqlConnection(myConnection1)
        Dim loadDataAdapter As SqlDataAdapter = New SqlDataAdapter
        Dim loadDataSet As DataSet = New DataSet
        Dim loadDataTable As DataTable = New DataTable

        loadConnection.Open()
        Dim commandText As String = _
        "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where PP=@pp"
        Dim sqlCmd As SqlCommand = New SqlCommand(commandText, loadConnection)
        sqlCmd.Parameters.AddWithValue("@pp", sPP)
        loadDataAdapter.SelectCommand = sqlCmd
        loadDataAdapter.Fill(loadDataSet, "hwxx")
        loadDataTable = loadDataSet.Tables("hwxx")

        loadConnection.Close()
        frmCGSQNAG.ShowInGrid(Me.HWXX1DataGridView, loadDataTable)

    End Function
End Class
