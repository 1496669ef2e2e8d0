''' <summary>
''' A form that edits one stored line item. On load it fills a grid with every HWXX product row. It
''' then reads the record whose ID comes from the focused item of frmCGSQM.lstCGSQNR and puts its
''' fields into the edit controls. The product fields can be filled in three ways: by clicking a
''' grid row, by typing a code into Text3 (which looks the product up), or by filtering the grid
''' from the toolbar. Command1 writes the values back through eCommDBCall.ModifyCGSQNR and refreshes
''' frmCGSQM. Both loading and saving need frmCGSQM's list to still have a focused item.
''' </summary>
Public Class frmCGSQNMG


    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the key without its first character through Mid from position 2, so "K15" gives
    ''' "15". A key of one character or none gives "", and the Integer callers then raise a
    ''' conversion exception.
    ''' </summary>
    Function fromKey(ByRef Key As String)
        fromKey = Mid(Key, 2)
    End Function


    ''' <summary>
    ''' Runs on every keystroke. Single quotes are doubled so the code can sit inside a SQL string
    ''' literal, so O'Neil becomes 'O''Neil'. The always-true hwxxID&gt;=1 gives the appended "and"
    ''' clause something to follow. The lookup runs only for non-empty text, but the SQL is printed
    ''' to the debug output either way.
    ''' </summary>
    Private Sub Text3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text3.TextChanged
        Dim sSql As String
        sSql = "select * from hwxx where hwxxID>=1"
        If Text3.Text <> "" Then
            sSql = sSql & " and bh="
            sSql = sSql & "'" & Replace(Text3.Text, "'", "''") & "'"
            HPSerachWN(sSql)
        End If
        Debug.Print(sSql)
    End Sub


    ''' <summary>
    ''' Clears the drop-down item lists and then sets only the Text of each combo. When several rows
    ''' match, the last row's values are the ones left showing.
    ''' </summary>
    Sub HPSerachWN(ByVal sStr As String)
        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()
        Combo3.Items.Clear()
        Dim m As eCommDBCall
        Dim mCol As Collection
        m = New eCommDBCall
        mCol = m.ShowHWXXByWN(sStr)
        Dim mHW As HWXX
        For Each mHW In mCol
            ComboBox1.Text = mHW.CPMC
            ComboBox2.Text = mHW.JLDW
            Combo3.Text = mHW.GuiG
        Next

    End Sub

    Private Sub frmCGSQNMG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim conn As SqlClient.SqlConnection = New SqlClient.SqlConnection(myConnection1)
        Dim da As New SqlClient.SqlDataAdapter
        Dim ds As New DataSet
        Dim dt As New DataTable
        conn.Open()
        Dim sql As String = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX order by bh desc"
        Dim cmd As New SqlClient.SqlCommand(sql, conn)
        da.SelectCommand = cmd
        da.Fill(ds, "hwxx")
        dt = ds.Tables("hwxx")
        conn.Close()
        Me.HWXX1DataGridView.AutoGenerateColumns = True
        Me.HWXX1DataGridView.DataSource = dt
        Me.HWXX1DataGridView.Columns(0).HeaderText = "产品编号"
        Me.HWXX1DataGridView.Columns(1).HeaderText = "类型"
        Me.HWXX1DataGridView.Columns(2).HeaderText = "名称"
        Me.HWXX1DataGridView.Columns(3).HeaderText = "规格"
        Me.HWXX1DataGridView.Columns(4).HeaderText = "条形码"
        Me.HWXX1DataGridView.Columns(5).HeaderText = "品牌"
        Me.HWXX1DataGridView.Columns(6).HeaderText = "单位"
        Me.HWXX1DataGridView.Columns(7).HeaderText = "备注"

        Dim m As Integer
        Dim mDBCall As eCommDBCall
        Dim mCol As Collection
        Dim myrs As CGSQNR
        ' Throws a NullReferenceException if lstCGSQNR on frmCGSQM has no focused item.
        m = fromKey(frmCGSQM.lstCGSQNR.FocusedItem.Name)
        mDBCall = New eCommDBCall
        mCol = New Collection
        myrs = New CGSQNR
        mCol = mDBCall.ShowCGSQNRByID(m)
        ' If several records come back, the last one fills the controls. Setting
        ' NumericUpDown1.Value outside its Minimum and Maximum throws ArgumentOutOfRangeException.
        For Each myrs In mCol
            ComboBox1.Text = myrs.MC
            Text3.Text = myrs.BM
            Text5.Text = myrs.Descri
            ComboBox2.Text = myrs.JLDW
            Combo3.Text = myrs.GuiG
            NumericUpDown1.Value = myrs.SL
        Next
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        Dim mCGSQID As String
        Dim mBM As String
        Dim mJLDW As String
        Dim mGuiG As String
        Dim mSL As String
        Dim mMC As String
        Dim mDesc As String
        Dim msgsj As Integer
        Dim mRet As Boolean
        Dim mDBCall As eCommDBCall
        ' The ID is read again at save time, so the focused item in frmCGSQM must still be the row
        ' that was loaded.
        msgsj = fromKey(frmCGSQM.lstCGSQNR.FocusedItem.Name)
        ' The code is checked before the name. Each failure shows a message, moves focus to the
        ' empty field and returns without saving.
        If Text3.Text = "" Then
            mRet = MsgBox("产品编码不能为空", MsgBoxStyle.Information, "提示")
            Text3.Focus()
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            mRet = MsgBox("物品名称不能为空", MsgBoxStyle.Information, "提示")
            ComboBox1.Focus()
            Exit Sub
        End If
        mMC = ComboBox1.Text

        ' This parent-form value is used only to refresh frmCGSQM's list after the update.
        mCGSQID = frmCGSQM.Text3.Text
        mBM = Text3.Text
        mJLDW = ComboBox2.Text
        ' The decimal from the spinner is converted to a string here.
        mSL = NumericUpDown1.Value
        mGuiG = Combo3.Text
        mDesc = Text5.Text
        mDBCall = New eCommDBCall
        Call mDBCall.ModifyCGSQNR(msgsj, mMC, mGuiG, mJLDW, mSL, mBM, mDesc)
        mDBCall = Nothing
        ' The parent list is refreshed before the confirmation box. Clearing Text3 afterwards
        ' fires TextChanged with empty text, so no lookup runs.
        frmCGSQM.CGSQNRSerach(mCGSQID)
        mRet = MsgBox("修改成功", MsgBoxStyle.OkOnly, "提示")
        Text3.Text = ""
        Me.Close()
    End Sub

    ''' <summary>
    ''' Compares the combo's caption with fixed strings. The captions differ, so at most one branch
    ''' runs. Every filter except "显示全部" does nothing when the search box is empty.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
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


        If ToolStripComboBox1.Text = "编码" Then
            If ToolStripTextBox1.Text <> "" Then
                ShowHWXXByBM(ToolStripTextBox1.Text)
            End If
        End If
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Alternates row colours by index parity, so rows 0 and 2 are AntiqueWhite and row 1 is
    ''' PowderBlue.
    ''' </summary>
    Private Sub HWXX1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Cells 0, 2, 3 and 6 match BH, CPMC, GuiG and JLDW in the SELECT order. Setting Text3 fires
    ''' its TextChanged lookup, which can overwrite the three combo texts again from the database. A
    ''' DBNull cell turns into "" through ToString.
    ''' </summary>
    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        Text3.Text = Me.HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString
        ComboBox1.Text = Me.HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString
        Combo3.Text = Me.HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString
        ComboBox2.Text = Me.HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString
    End Sub

    ''' <summary>
    ''' Reruns the load query unfiltered and rebinds the grid.
    ''' </summary>
    Public Function ShowHWXX() As Collection
        Dim conn As SqlClient.SqlConnection = New SqlClient.SqlConnection(myConnection1)
        Dim da As New SqlClient.SqlDataAdapter
        Dim ds As New DataSet
        Dim dt As New DataTable
        conn.Open()
        Dim sql As String = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX order by bh desc"
        Dim cmd As New SqlClient.SqlCommand(sql, conn)
        da.SelectCommand = cmd
        da.Fill(ds, "hwxx")
        dt = ds.Tables("hwxx")
        conn.Close()
        BindHWXX(dt)
    End Function

    ''' <summary>
    ''' Exact match on the code. The value goes in as a parameter, so quotes in it need no escaping.
    ''' </summary>
    Public Function ShowHWXXByBM(ByVal sBM As String) As Collection
        Dim conn As SqlClient.SqlConnection = New SqlClient.SqlConnection(myConnection1)
        Dim da As New SqlClient.SqlDataAdapter
        Dim ds As New DataSet
        Dim dt As New DataTable
        conn.Open()
        Dim sql As String = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where bh=@bh"
        Dim cmd As New SqlClient.SqlCommand(sql, conn)
        cmd.Parameters.AddWithValue("@bh", sBM)
        da.SelectCommand = cmd
        da.Fill(ds, "hwxx")
        dt = ds.Tables("hwxx")
        conn.Close()
        BindHWXX(dt)
    End Function

    ''' <summary>
    ''' Exact, parameterised match on the type column.
    ''' </summary>
    Public Function ShowHWXXByLX(ByVal sLX As String) As Collection
        Dim conn As SqlClient.SqlConnection = New SqlClient.SqlConnection(myConnection1)
        Dim da As New SqlClient.SqlDataAdapter
        Dim ds As New DataSet
        Dim dt As New DataTable
        conn.Open()
        Dim sql As String = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where CPLX=@lx"
        Dim cmd As New SqlClient.SqlCommand(sql, conn)
        cmd.Parameters.AddWithValue("@lx", sLX)
        da.SelectCommand = cmd
        da.Fill(ds, "hwxx")
        dt = ds.Tables("hwxx")
        conn.Close()
        BindHWXX(dt)
    End Function


    ''' <summary>
    ''' Exact, parameterised match on the name column, not a partial search.
    ''' </summary>
    Public Function ShowHWXXByMC(ByVal sMC As String) As Collection
        Dim conn As SqlClient.SqlConnection = New SqlClient.SqlConnection(myConnection1)
        Dim da As New SqlClient.SqlDataAdapter
        Dim ds As New DataSet
        Dim dt As New DataTable
        conn.Open()
        Dim sql As String = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where CPMC=@mc"
        Dim cmd As New SqlClient.SqlCommand(sql, conn)
        cmd.Parameters.AddWithValue("@mc", sMC)
        da.SelectCommand = cmd
        da.Fill(ds, "hwxx")
        dt = ds.Tables("hwxx")
        conn.Close()
        BindHWXX(dt)
    End Function

    ''' <summary>
    ''' Exact, parameterised match on the brand column.
    ''' </summary>
    Public Function ShowHWXXByPP(ByVal sPP As String) As Collection
        Dim conn As SqlClient.SqlConnection = New SqlClient.SqlConnection(myConnection1)
        Dim da As New SqlClient.SqlDataAdapter
        Dim ds As New DataSet
        Dim dt As New DataTable
        conn.Open()
        Dim sql As String = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where PP=@pp"
        Dim cmd As New SqlClient.SqlCommand(sql, conn)
        cmd.Parameters.AddWithValue("@pp", sPP)
        da.SelectCommand = cmd
        da.Fill(ds, "hwxx")
        dt = ds.Tables("hwxx")
        conn.Close()
        BindHWXX(dt)
    End Function

    ''' <summary>
    ''' Rebinds the grid and resets the captions by position. An empty result still carries the
    ''' column schema from Fill, so the eight indexes exist.
    ''' </summary>
    Private Sub BindHWXX(ByVal dt As DataTable)
        Me.HWXX1DataGridView.DataSource = dt
        Me.HWXX1DataGridView.Columns(0).HeaderText = "产品编号"
        Me.HWXX1DataGridView.Columns(1).HeaderText = "类型"
        Me.HWXX1DataGridView.Columns(2).HeaderText = "名称"
        Me.HWXX1DataGridView.Columns(3).HeaderText = "规格"
        Me.HWXX1DataGridView.Columns(4).HeaderText = "条形码"
        Me.HWXX1DataGridView.Columns(5).HeaderText = "品牌"
        Me.HWXX1DataGridView.Columns(6).HeaderText = "单位"
        Me.HWXX1DataGridView.Columns(7).HeaderText = "备注"
    End Sub

End Class
