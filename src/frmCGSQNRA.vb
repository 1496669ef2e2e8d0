''' <summary>
''' A form for picking an item from the HWXX table and adding it as a line to the record whose
''' number sits in frmCGSQA.Text3. On load, the grid is filled with every HWXX row, highest BH
''' first, and the toolbar search can reload it filtered by type, name or brand. Clicking a grid row
''' or typing a code into Text3 fills the name, unit and spec boxes. Command1 checks those boxes,
''' passes them to eCommDBCall.AddCGSQNR and then asks frmCGSQA to reload its list for the same
''' number, so that form's default instance must already hold the target number.
''' </summary>
Public Class frmCGSQNRA

    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    Private Sub Text3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text3.TextChanged
        Dim sStr As String
        ' The always-true hwxxID condition lets the bh filter be appended with " and". For
        ' example, typing A'1 gives ... and bh='A''1', because single quotes are doubled. An empty
        ' Text3 leaves the query returning every row.
        sStr = "select * from hwxx where hwxxID>=1"
        If Text3.Text <> "" Then
            sStr = sStr & " and bh="
            sStr = sStr & "'" & Replace(Text3.Text, "'", "''") & "'"
        End If
        HPSerachWN(sStr)
    End Sub

    ''' <summary>
    ''' The loop overwrites the three boxes on each pass, so when several rows match, the boxes end
    ''' up showing the last row returned.
    ''' </summary>
    Sub HPSerachWN(ByVal sStr As String)
        Dim AD As HWXX
        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()
        Combo3.Items.Clear()
        Dim mClass As New eCommDBCall
        Dim mTemp As Collection
        mTemp = mClass.ShowHWXXByWN(sStr)
        For Each AD In mTemp
            ComboBox1.Text = AD.CPMC
            ComboBox2.Text = AD.JLDW
            Combo3.Text = AD.GuiG
        Next
    End Sub
    
    ''' <summary>
    ''' This reloads ComboBox1's drop-down from every MC returned by eCommDBCall.ShowCPMC, clearing
    ''' the old items first so nothing is listed twice.
    ''' </summary>
    Public Sub MCSerach()
        Dim AD As CPMC
        ComboBox1.Items.Clear()
        Dim mClass As New eCommDBCall
        Dim mTemp As New Collection
        mTemp = mClass.ShowCPMC
        For Each AD In mTemp
            ComboBox1.Items.Add(AD.MC)
        Next
    End Sub

    ''' <summary>
    ''' The list is rebuilt on every focus, so names added elsewhere appear without reopening the
    ''' form.
    ''' </summary>
    Private Sub ComboBox1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus
        MCSerach()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        Dim sBH, sMC, sDW, sGG, sSL, sTXM, sBZ As String
        ' The code is checked before the name, and focus goes to the first empty field so the user
        ' can fill it straight away.
        If Text3.Text = "" Then
            MsgBox("产品编码不能为空", MsgBoxStyle.Information, "提示")
            Text3.Focus()
            Exit Sub
        ElseIf ComboBox1.Text = "" Then
            MsgBox("物品名称不能为空", MsgBoxStyle.Information, "提示")
            ComboBox1.Focus()
            Exit Sub
        End If
        sMC = ComboBox1.Text
        ' sBH is the parent record number taken from the other form. This form's own Text3 is the
        ' item code, which is stored as sTXM.
        sBH = frmCGSQA.Text3.Text
        sTXM = Text3.Text
        sDW = ComboBox2.Text
        ' The decimal Value is converted to text implicitly, so 3 becomes "3".
        sSL = NumericUpDown1.Value
        sGG = Combo3.Text
        sBZ = Text5.Text
        Dim [MyClass] As New eCommDBCall
        ' The arguments are passed in the order BH, MC, GG, DW, SL, TXM, BZ, which differs from
        ' the order in which the variables were filled above.
        [MyClass].AddCGSQNR(sBH, sMC, sGG, sDW, sSL, sTXM, sBZ)
        [MyClass] = Nothing
        ' Reloading frmCGSQA for the same number makes the newly added line visible there.
        frmCGSQA.CGSQNRSerach(sBH)
        MsgBox("添加成功", , "提示")
        ' Clearing Text3 raises TextChanged, which reruns HPSerachWN with no bh filter and refills
        ' the boxes from the last HWXX row.
        Text3.Text = ""
    End Sub

    Private Sub HWXX1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
    End Sub

    Private Sub frmCGSQNRA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sqlConnection1 As New SqlClient.SqlConnection(myConnection1)
        Dim sqlDataAdapter1 As New SqlClient.SqlDataAdapter()
        Dim dataSet1 As New DataSet()
        Dim dataTable1 As New DataTable()
        sqlConnection1.Open()
        ' The connection is opened before the Try, so the Finally closes it even when Fill throws.
        Try
            Dim sSqlStr As String = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX order by bh desc"
            Dim sqlCommand1 As New SqlClient.SqlCommand(sSqlStr, sqlConnection1)
            sqlDataAdapter1.SelectCommand = sqlCommand1
            sqlDataAdapter1.Fill(dataSet1, "hwxx")
            dataTable1 = dataSet1.Tables("hwxx")
        Finally
            sqlConnection1.Close()
        End Try
        ' The header indexes 0 to 7 follow the SELECT column order BH to Descri, so reordering the
        ' query would relabel the wrong columns.
        HWXX1DataGridView.AutoGenerateColumns = True
        HWXX1DataGridView.DataSource = dataTable1
        HWXX1DataGridView.Columns(0).HeaderText = "产品编号"
        HWXX1DataGridView.Columns(1).HeaderText = "类型"
        HWXX1DataGridView.Columns(2).HeaderText = "名称"
        HWXX1DataGridView.Columns(3).HeaderText = "规格"
        HWXX1DataGridView.Columns(4).HeaderText = "条形码"
        HWXX1DataGridView.Columns(5).HeaderText = "品牌"
        HWXX1DataGridView.Columns(6).HeaderText = "单位"
        HWXX1DataGridView.Columns(7).HeaderText = "备注"
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Each choice is tested separately. The filtered searches run only when the text box is
        ' not empty, so an empty search term leaves the grid as it is.
        If ToolStripComboBox1.Text = "显示全部" Then
            ShowHWXX()
        End If
        If ToolStripComboBox1.Text = "物品类型" Then
            If ToolStripTextBox1.Text <> "" Then
                ShowHWXXByLX(ToolStripTextBox1.Text)
            End If
        End If
        If ToolStripComboBox1.Text = "物品名称" Then
            If ToolStripTextBox1.Text <> "" Then
                ShowHWXXByMC(ToolStripTextBox1.Text)
            End If
        End If
        If ToolStripComboBox1.Text = "品牌" Then
            If ToolStripTextBox1.Text <> "" Then
                ShowHWXXByPP(ToolStripTextBox1.Text)
            End If
        End If
        If ToolStripComboBox1.Text = "计量单位" Then
            If ToolStripTextBox1.Text <> "" Then
            End If
        End If

    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    Private Sub HWXX1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting
        ' Rows alternate colours by index: row 0 is AntiqueWhite, row 1 is PowderBlue, and so on.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' The handler copies cells 0, 2, 3 and 6, which are BH, CPMC, GuiG and JLDW in the SELECT
    ''' order.
    ''' </summary>
    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        Try
            ' Setting Text3 first fires TextChanged and a database lookup; the three lines below
            ' then overwrite the boxes with the grid's own values.
            Text3.Text = HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString()
            ComboBox1.Text = HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString()
            Combo3.Text = HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString()
            ComboBox2.Text = HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This re-reads all HWXX rows, highest BH first, using the same query as Load, and hands the
    ''' table and this form's grid to frmCGSQNAG.ShowInGrid.
    ''' </summary>
    Public Function ShowHWXX() As Collection
        Dim sqlConnection1 As New SqlClient.SqlConnection(myConnection1)
        Dim sqlDataAdapter1 As New SqlClient.SqlDataAdapter()
        Dim dataSet1 As New DataSet()
        Dim dataTable1 As New DataTable()
        sqlConnection1.Open()
        Dim sSqlStr As String = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX order by bh desc"
        Dim sqlCommand1 As New SqlClient.SqlCommand(sSqlStr, sqlConnection1)
        sqlDataAdapter1.SelectCommand = sqlCommand1
        sqlDataAdapter1.Fill(dataSet1, "hwxx")
        dataTable1 = dataSet1.Tables("hwxx")
        sqlConnection1.Close()
        frmCGSQNAG.ShowInGrid(HWXX1DataGridView, dataTable1)

    End Function

    ''' <summary>
    ''' This fills a table with the HWXX rows whose bm exactly equals the argument, passed as a
    ''' parameter so quotes need no escaping.
    ''' </summary>
    Public Function ShowHWXXByBM(ByVal sBM As String) As Collection
        Dim sqlConnection1 As New SqlClient.SqlConnection(myConnection1)
        Dim sqlDataAdapter1 As New SqlClient.SqlDataAdapter()
        Dim dataSet1 As New DataSet()
        Dim dataTable1 As New DataTable()
        sqlConnection1.Open()
        Dim sSqlStr As String = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where bm=@bm"
        Dim sqlCommand1 As New SqlClient.SqlCommand(sSqlStr, sqlConnection1)
        ' A Nothing argument becomes an empty string, so the query then matches only rows whose bm
        ' is empty.
        sqlCommand1.Parameters.AddWithValue("@bm", If(sBM, ""))
        sqlDataAdapter1.SelectCommand = sqlCommand1
        sqlDataAdapter1.Fill(dataSet1, "hwxx")
        dataTable1 = dataSet1.Tables("hwxx")
        sqlConnection1.Close()

    End Function

    ''' <summary>
    ''' This is an exact match on CPLX with no wildcards, so partial type names return no rows. The
    ''' result goes to ShowInGrid with this form's grid.
    ''' </summary>
    Public Function ShowHWXXByLX(ByVal sLX As String) As Collection
        Dim sqlConnection1 As New SqlClient.SqlConnection(myConnection1)
        Dim sqlDataAdapter1 As New SqlClient.SqlDataAdapter()
        Dim dataSet1 As New DataSet()
        Dim dataTable1 As New DataTable()
        sqlConnection1.Open()
        Dim sSqlStr As String = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where CPLX=@lx"
        Dim sqlCommand1 As New SqlClient.SqlCommand(sSqlStr, sqlConnection1)
        sqlCommand1.Parameters.AddWithValue("@lx", If(sLX, ""))
        sqlDataAdapter1.SelectCommand = sqlCommand1
        sqlDataAdapter1.Fill(dataSet1, "hwxx")
        dataTable1 = dataSet1.Tables("hwxx")
        sqlConnection1.Close()
        frmCGSQNAG.ShowInGrid(HWXX1DataGridView, dataTable1)

    End Function
    ''' <summary>
    ''' This is an exact match on CPMC. It is called from the toolbar search only when the search
    ''' text is not empty.
    ''' </summary>
    Public Function ShowHWXXByMC(ByVal sMC As String) As Collection
        Dim sqlConnection1 As New SqlClient.SqlConnection(myConnection1)
        Dim sqlDataAdapter1 As New SqlClient.SqlDataAdapter()
        Dim dataSet1 As New DataSet()
        Dim dataTable1 As New DataTable()
        sqlConnection1.Open()
        Dim sSqlStr As String = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where CPMC=@mc"
        Dim sqlCommand1 As New SqlClient.SqlCommand(sSqlStr, sqlConnection1)
        sqlCommand1.Parameters.AddWithValue("@mc", If(sMC, ""))
        sqlDataAdapter1.SelectCommand = sqlCommand1
        sqlDataAdapter1.Fill(dataSet1, "hwxx")
        dataTable1 = dataSet1.Tables("hwxx")
        sqlConnection1.Close()
        frmCGSQNAG.ShowInGrid(HWXX1DataGridView, dataTable1)

    End Function
    ''' <summary>
    ''' This is an exact match on PP, passed as a parameter. Its rows replace the grid contents
    ''' through frmCGSQNAG.ShowInGrid.
    ''' </summary>
    Public Function ShowHWXXByPP(ByVal sPP As String) As Collection
        Dim sqlConnection1 As New SqlClient.SqlConnection(myConnection1)
        Dim sqlDataAdapter1 As New SqlClient.SqlDataAdapter()
        Dim dataSet1 As New DataSet()
        Dim dataTable1 As New DataTable()
        sqlConnection1.Open()
        Dim sSqlStr As String = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where PP=@pp"
        Dim sqlCommand1 As New SqlClient.SqlCommand(sSqlStr, sqlConnection1)
        sqlCommand1.Parameters.AddWithValue("@pp", If(sPP, ""))
        sqlDataAdapter1.SelectCommand = sqlCommand1
        sqlDataAdapter1.Fill(dataSet1, "hwxx")
        dataTable1 = dataSet1.Tables("hwxx")
        sqlConnection1.Close()
        frmCGSQNAG.ShowInGrid(HWXX1DataGridView, dataTable1)

    End Function

End Class
