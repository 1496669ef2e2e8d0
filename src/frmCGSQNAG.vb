' Lets the user pick a goods record from the HWXX table and send it, with a quantity, to
' eCommDBCall.AddCGSQNR under the document number held in frmCGSQM.Text3, then refreshes that
' form's line list. On load the grid is bound once to a table of eight HWXX columns. The toolbar
' filters later re-query and pour their rows into that same table through ShowInGrid, so the
' column order and header texts stay fixed. Typing a code in Text3, or clicking a grid row, fills
' the name, unit and spec boxes, which Command1 then checks and submits.
Imports System.Data.SqlClient 'Sql操作语句

Public Class frmCGSQNAG

    Private Sub frmCGSQNAG_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myConnection As New SqlConnection(myConnection1)
        Dim myDA As New System.Data.SqlClient.SqlDataAdapter
        Dim myDS As New DataSet
        Dim myDT As New DataTable
        myConnection.Open()
        Dim sStr As String
        ' The column order here sets the grid column indexes used for the header texts below and
        ' by the row click handler. The ShowHWXX queries select the same eight columns in the same
        ' order, so their rows fit this table.
        sStr = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX order by bh desc"
        Dim myCommand As New SqlCommand(sStr, myConnection)
        myDA.SelectCommand = myCommand
        myDA.Fill(myDS, "hwxx")
        myDT = myDS.Tables("hwxx")
        myConnection.Close()
        ' Columns are generated from the table, so index 0 is BH and index 7 is Descri.
        HWXX1DataGridView.AutoGenerateColumns = True
        HWXX1DataGridView.DataSource = myDT
        HWXX1DataGridView.Columns(0).HeaderText = "产品编号"
        HWXX1DataGridView.Columns(1).HeaderText = "类型"
        HWXX1DataGridView.Columns(2).HeaderText = "名称"
        HWXX1DataGridView.Columns(3).HeaderText = "规格"
        HWXX1DataGridView.Columns(4).HeaderText = "条形码"
        HWXX1DataGridView.Columns(5).HeaderText = "品牌"
        HWXX1DataGridView.Columns(6).HeaderText = "单位"
        HWXX1DataGridView.Columns(7).HeaderText = "备注"
    End Sub

    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    Private Sub Text3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text3.TextChanged
        Dim sStr As String
        ' The hwxxID condition gives a WHERE clause that the optional bh filter can extend with "
        ' and". With Text3 empty, no bh filter is added.
        sStr = "select * from hwxx where hwxxID>=1"
        Dim sText As String
        If Text3.Text <> "" Then
            sStr = sStr & " and bh="
            ' Single quotes are doubled, so a code such as A'1 becomes the literal 'A''1' rather
            ' than ending the string early.
            sText = "'" & Text3.Text.Replace("'", "''") & "'"
            sStr = sStr & sText
        End If
        HPSerachWN(sStr)
    End Sub
    ''' <summary>
    ''' Clears the drop-down lists, then writes each returned record's name, unit and spec into the
    ''' boxes' text. When several records come back, the last one in the collection is what stays
    ''' shown.
    ''' </summary>
    Sub HPSerachWN(ByVal sStr As String) '通过物品的编号得到所有核对的物品的信息
        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()
        Combo3.Items.Clear()

        Dim hwxxDB As New eCommDBCall
        Dim cHWXX As Collection
        cHWXX = hwxxDB.ShowHWXXByWN(sStr)
        For Each sHwxx As HWXX In cHWXX
            ComboBox1.Text = sHwxx.CPMC
            ComboBox2.Text = sHwxx.JLDW
            Combo3.Text = sHwxx.GuiG
        Next
    End Sub
    ''' <summary>
    ''' Refills ComboBox1's list with each name from ShowCPMC. Clearing first keeps repeated calls
    ''' from stacking duplicate entries.
    ''' </summary>
    Sub MCSerach()
        ComboBox1.Items.Clear()
        Dim hwxxDB As New eCommDBCall
        Dim cCPMC As Collection
        cCPMC = hwxxDB.ShowCPMC()
        For Each rCPMC As CPMC In cCPMC
            ComboBox1.Items.Add(rCPMC.MC)
        Next
    End Sub
    ''' <summary>
    ''' Runs on every focus, so the name list is read again from the database each time the box is
    ''' entered.
    ''' </summary>
    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus
        MCSerach()
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        Dim ZDBH As String
        Dim MC As String
        Dim XSBM As String
        Dim XSRY As String
        Dim XSLX As String
        Dim XSRQ As String
        Dim JSRQ As String
        ' Only the code and the name are checked here. Unit, spec, quantity and Text5 may be
        ' blank.
        If Text3.Text = "" Then
            MsgBox("产品编码不能为空", vbInformation, "提示")
            Text3.Focus()
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            MsgBox("物品名称不能为空", vbInformation, "提示")
            ComboBox1.Focus()
            Exit Sub
        End If
        MC = ComboBox1.Text
        ' The document number comes from frmCGSQM's Text3, so that form's default instance must
        ' hold the target document when this button is pressed.
        ZDBH = frmCGSQM.Text3.Text
        XSBM = Text3.Text
        XSRY = ComboBox2.Text
        ' The NumericUpDown Decimal is converted to a string implicitly, so 3 becomes "3".
        XSLX = NumericUpDown1.Value
        XSRQ = Combo3.Text
        JSRQ = Text5.Text
        Dim NRDB As New eCommDBCall
        ' Arguments go by position: Combo3's text is passed as XSRQ, ComboBox2's as XSRY, the
        ' quantity as XSLX and the product code as XSBM.
        NRDB.AddCGSQNR(ZDBH, MC, XSRQ, XSRY, XSLX, XSBM, JSRQ)
        NRDB = Nothing

        ' Reloads the lines of the same document on frmCGSQM so the new entry can appear there.
        frmCGSQM.CGSQNRSerach(ZDBH)
        MsgBox("添加成功", MsgBoxStyle.OkOnly, "提示")
        ' Clearing Text3 raises Text3_TextChanged, which reruns HPSerachWN with no bh filter.
        Text3.Text = ""

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Each branch compares the selected filter text. 显示全部 (show all) reloads whatever the
        ' search box holds, while the other filters do nothing when the box is empty. A selection
        ' matching no branch leaves the grid as it is.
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

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Me.Close()
    End Sub

    Private Sub HWXX1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HWXX1DataGridView.CellContentClick

    End Sub

    Private Sub HWXX1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HWXX1DataGridView.CellFormatting

        ' Even row indexes (0, 2, …) get AntiqueWhite and odd ones get PowderBlue, which gives
        ' alternating row colours.
        If e.RowIndex Mod 2 = 0 Then

            e.CellStyle.BackColor = Color.AntiqueWhite

        Else

            e.CellStyle.BackColor = Color.PowderBlue

        End If
    End Sub

    Private Sub HWXX1DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HWXX1DataGridView.Click
        ' Clicks that leave no current row, such as on an empty grid, are ignored.
        If HWXX1DataGridView.CurrentRow Is Nothing Then Exit Sub
        ' Setting Text3 first fires the code lookup in Text3_TextChanged. The next three lines
        ' then overwrite the boxes with the clicked row's name (cell 2), spec (cell 3) and unit
        ' (cell 6).
        Text3.Text = HWXX1DataGridView.CurrentRow.Cells(0).Value.ToString()
        ComboBox1.Text = HWXX1DataGridView.CurrentRow.Cells(2).Value.ToString()
        Combo3.Text = HWXX1DataGridView.CurrentRow.Cells(3).Value.ToString()
        ComboBox2.Text = HWXX1DataGridView.CurrentRow.Cells(6).Value.ToString()
    End Sub

    Public Function ShowHWXX() As Collection
        Dim HWXX As Collection

        Dim myConnection As New SqlConnection(myConnection1)
        Dim myDA As New System.Data.SqlClient.SqlDataAdapter
        Dim myDS As New DataSet
        Dim myDT As New DataTable
        Dim sStr As String
        myConnection.Open()
        ' Same query as the load handler, so the rows match the table the grid is bound to.
        sStr = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX order by bh desc"
        Dim myCommand As New SqlCommand(sStr, myConnection)
        myDA.SelectCommand = myCommand
        myDA.Fill(myDS, "hwxx")
        myDT = myDS.Tables("hwxx")
        myConnection.Close()
        ShowInGrid(HWXX1DataGridView, myDT)
        Return HWXX
    End Function
    Public Function ShowHWXXByBM(ByVal sBM As String) As Collection
        Dim HWXX As Collection

        Dim myConnection As New SqlConnection(myConnection1)
        Dim myDA As New System.Data.SqlClient.SqlDataAdapter
        Dim myDS As New DataSet
        Dim myDT As New DataTable
        Dim sStr As String
        myConnection.Open()
        ' Exact match on the code through a parameter, so the text needs no quote escaping.
        sStr = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where bh=@BM"
        Dim myCommand As New SqlCommand(sStr, myConnection)
        myCommand.Parameters.AddWithValue("@BM", sBM)
        myDA.SelectCommand = myCommand
        myDA.Fill(myDS, "hwxx")
        myDT = myDS.Tables("hwxx")
        myConnection.Close()
        ' The result replaces the grid's current rows. With no match, the grid ends up empty.
        ShowInGrid(HWXX1DataGridView, myDT)
        Return HWXX
    End Function
    Public Function ShowHWXXByLX(ByVal sLX As String) As Collection
        Dim HWXX As Collection

        Dim myConnection As New SqlConnection(myConnection1)
        Dim myDA As New System.Data.SqlClient.SqlDataAdapter
        Dim myDS As New DataSet
        Dim myDT As New DataTable
        Dim sStr As String
        myConnection.Open()
        ' Exact match on the type through a parameter.
        sStr = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where CPLX=@LX"
        Dim myCommand As New SqlCommand(sStr, myConnection)
        myCommand.Parameters.AddWithValue("@LX", sLX)
        myDA.SelectCommand = myCommand
        myDA.Fill(myDS, "hwxx")
        myDT = myDS.Tables("hwxx")
        myConnection.Close()
        ShowInGrid(HWXX1DataGridView, myDT)
        Return HWXX
    End Function
    Public Function ShowHWXXByMC(ByVal sMC As String) As Collection
        Dim HWXX As Collection

        Dim myConnection As New SqlConnection(myConnection1)
        Dim myDA As New System.Data.SqlClient.SqlDataAdapter
        Dim myDS As New DataSet
        Dim myDT As New DataTable
        Dim sStr As String
        myConnection.Open()
        ' Exact match on the name through a parameter.
        sStr = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where CPMC=@MC"
        Dim myCommand As New SqlCommand(sStr, myConnection)
        myCommand.Parameters.AddWithValue("@MC", sMC)
        myDA.SelectCommand = myCommand
        myDA.Fill(myDS, "hwxx")
        myDT = myDS.Tables("hwxx")
        myConnection.Close()
        ShowInGrid(HWXX1DataGridView, myDT)
        Return HWXX
    End Function
    Public Function ShowHWXXByPP(ByVal sPP As String) As Collection
        Dim HWXX As Collection

        Dim myConnection As New SqlConnection(myConnection1)
        Dim myDA As New System.Data.SqlClient.SqlDataAdapter
        Dim myDS As New DataSet
        Dim myDT As New DataTable
        Dim sStr As String
        myConnection.Open()
        ' Exact match on the brand through a parameter.
        sStr = "SELECT  BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Descri FROM  HWXX where PP=@PP"
        Dim myCommand As New SqlCommand(sStr, myConnection)
        myCommand.Parameters.AddWithValue("@PP", sPP)
        myDA.SelectCommand = myCommand
        myDA.Fill(myDS, "hwxx")
        myDT = myDS.Tables("hwxx")
        myConnection.Close()
        ShowInGrid(HWXX1DataGridView, myDT)
        Return HWXX
    End Function

    ''' <summary>
    ''' Requires grid.DataSource to already be a DataTable, as set in the load handler. The incoming
    ''' table has the same column names, so Merge adds only rows.
    ''' </summary>
    Friend Shared Sub ShowInGrid(ByVal grid As DataGridView, ByVal newDT As DataTable)
        ' Rows are copied into the bound table so the grid keeps its columns and header texts.
        Dim shownDT As DataTable = CType(grid.DataSource, DataTable)
        ' Clear comes first because Merge into a table without a primary key appends rows. Without
        ' it, the old and new rows would both show.
        shownDT.Clear()
        shownDT.Merge(newDT)
    End Sub

End Class
