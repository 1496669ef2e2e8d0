''' <summary>
''' Charts the Price amounts of six tables in DrabeDexDataSet8 over a date range, each as a column
''' chart keyed by a different column (CPLX, MC, GuiG, Status, Employee, BM). On load the date
''' pickers are set to the current month so far, and the filter lists are filled from eCommDBCall,
''' each starting with a 显示全部 entry. The six charts are then bound to their binding sources, and
''' each table adapter fills its table using the two picker values. Each filter handler refills only
''' its own table: the plain Fill when the text is 显示全部, the FillBy variant with that text
''' otherwise. ToolStripButton5 repeats this for all six tables, and every grid gets alternating row
''' colors.
''' </summary>
Public Class frmHWHZ

    '加载下拉框的生产类型  货品名称
    Sub CPMC()
        ' Clearing first means a second call does not add duplicates. 显示全部 is always item 0, and
        ' it is the exact text ToolStripComboBox9_TextChanged treats as no filter, so the real
        ' names from ShowCPMC must follow it.
        ToolStripComboBox9.Items.Clear()
        ToolStripComboBox9.Items.Add("显示全部")
        Dim eCommDBCall As New eCommDBCall
        Dim Result As Collection = eCommDBCall.ShowCPMC()
        Dim item As CPMC
        ' For Each casts every element of the untyped Collection to CPMC, so an element of another
        ' type throws an InvalidCastException here.
        For Each item In Result
            ToolStripComboBox9.Items.Add(item.MC)
        Next item
    End Sub

    Sub LX()
        'LX为函数，加载生产类型  CPLX
        ToolStripComboBox8.Items.Clear()
        ' Same pattern as CPMC but for ToolStripComboBox8, whose text later chooses between FillLX
        ' and FillByLXFL on the CGDDNR table.
        ToolStripComboBox8.Items.Add("显示全部")
        Dim eCommDBCall As New eCommDBCall
        Dim Result As Collection = eCommDBCall.ShowCPLX()
        Dim item As CPLX
        For Each item In Result
            ToolStripComboBox8.Items.Add(item.MC)
        Next item
    End Sub

    '经办人
    Sub JBR()
        ToolStripComboBox3.Items.Clear()
        ' ToolStripComboBox3 is the filter for CGDD1 (FillJBR / FillByJBR), so the names added
        ' here are the values passed to FillByJBR.
        ToolStripComboBox3.Items.Add("显示全部")
        Dim eCommDBCall As New eCommDBCall
        Dim Result As Collection = eCommDBCall.ShowEmployee()
        Dim item As Employee
        For Each item In Result
            ToolStripComboBox3.Items.Add(item.EmployeeName)
        Next item
    End Sub
    Sub BM()
        ' ToolStripLabel11 is used as a list with Items despite its name. Its text drives FillBM /
        ' FillByBM on CGDD2 in the same way as the other filters.
        ToolStripLabel11.Items.Clear()
        ToolStripLabel11.Items.Add("显示全部")
        Dim eCommDBCall As New eCommDBCall
        Dim Result As Collection = eCommDBCall.ShowBM
        Dim item As BM
        For Each item In Result
            ToolStripLabel11.Items.Add(item.MC)
        Next item
    End Sub

    Public Sub LXTB()
        ' Relies on the chart already having a series named 金额. X comes from the CPLX column and Y
        ' from Price of the rows in CGDDNRBindingSource.
        Chart1.Series("金额").ChartType = DataVisualization.Charting.SeriesChartType.Column
        Chart1.Series("金额").XValueMember = "CPLX"
        Chart1.Series("金额").YValueMembers = "Price"
        Chart1.Series("金额").Points.DataBindXY(Me.CGDDNRBindingSource, "CPLX", Me.CGDDNRBindingSource, "Price")
    End Sub

    Public Sub MCTB()
        ' Same binding as LXTB, but Chart2 plots MC against Price from CGDDNR1BindingSource.
        Chart2.Series("金额").ChartType = DataVisualization.Charting.SeriesChartType.Column
        Chart2.Series("金额").XValueMember = "MC"
        Chart2.Series("金额").YValueMembers = "Price"
        Chart2.Series("金额").Points.DataBindXY(Me.CGDDNR1BindingSource, "MC", Me.CGDDNR1BindingSource, "Price")
    End Sub

    Public Sub GGTB()
        ' Chart3 plots GuiG against Price from CGDDNR2BindingSource.
        Chart3.Series("金额").ChartType = DataVisualization.Charting.SeriesChartType.Column
        Chart3.Series("金额").XValueMember = "GuiG"
        Chart3.Series("金额").YValueMembers = "Price"
        Chart3.Series("金额").Points.DataBindXY(Me.CGDDNR2BindingSource, "GuiG", Me.CGDDNR2BindingSource, "Price")
    End Sub

    Public Sub ZTTB()
        ' Chart4 plots Status against Price from CGDDBindingSource, the table filtered by
        ' ToolStripComboBox2.
        Chart4.Series("金额").ChartType = DataVisualization.Charting.SeriesChartType.Column
        Chart4.Series("金额").XValueMember = "Status"
        Chart4.Series("金额").YValueMembers = "Price"
        Chart4.Series("金额").Points.DataBindXY(Me.CGDDBindingSource, "Status", Me.CGDDBindingSource, "Price")
    End Sub

    Public Sub JBRTB()
        ' Chart5 plots Employee against Price from CGDD1BindingSource, the table filtered by the
        ' employee list.
        Chart5.Series("金额").ChartType = DataVisualization.Charting.SeriesChartType.Column
        Chart5.Series("金额").XValueMember = "Employee"
        Chart5.Series("金额").YValueMembers = "Price"
        Chart5.Series("金额").Points.DataBindXY(Me.CGDD1BindingSource, "Employee", Me.CGDD1BindingSource, "Price")
    End Sub

    Public Sub BMTB()
        ' Chart6 plots BM against Price from CGDD2BindingSource, the table filtered by
        ' ToolStripLabel11.
        Chart6.Series("金额").ChartType = DataVisualization.Charting.SeriesChartType.Column
        Chart6.Series("金额").XValueMember = "BM"
        Chart6.Series("金额").YValueMembers = "Price"
        Chart6.Series("金额").Points.DataBindXY(Me.CGDD2BindingSource, "BM", Me.CGDD2BindingSource, "Price")
    End Sub

    Private Sub frmHWHZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Builds year-month-1 as a string that VB converts implicitly to a Date. For example,
        ' month 7 gives "<year>-7-1", the first of the current month, so the default range runs
        ' from there to today.
        DateTimePicker1.Value = System.DateTime.Now.Year & "-" & System.DateTime.Now.Month & "-1"
        DateTimePicker2.Value = Today
        ' Fills the filter lists first, then sets up the six chart bindings, and only afterwards
        ' runs the queries inside the Try.
        Call JBR()
        Call BM()
        Call LX()
        Call CPMC()

        Call LXTB()
        Call MCTB()
        Call GGTB()
        Call ZTTB()
        Call JBRTB()
        Call BMTB()
        ' The six fills share one Try. If any query throws, the later ones are skipped, their
        ' tables stay unfilled, and only the exception message is shown.
        Try
            Me.CGDDNRTableAdapter.FillLX(Me.DrabeDexDataSet8.CGDDNR, DateTimePicker1.Value, DateTimePicker2.Value)
            ' The adapter's connection is closed explicitly after every fill. The same
            ' Fill-then-Close pair recurs in every handler below.
            Me.CGDDNRTableAdapter.Connection.Close()


            Me.CGDDNR1TableAdapter.FillMC(Me.DrabeDexDataSet8.CGDDNR1, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDDNR1TableAdapter.Connection.Close()

            Me.CGDDNR2TableAdapter.FillGG(Me.DrabeDexDataSet8.CGDDNR2, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDDNR2TableAdapter.Connection.Close()

            Me.CGDDTableAdapter.FillZT(Me.DrabeDexDataSet8.CGDD, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDDTableAdapter.Connection.Close()

            Me.CGDD1TableAdapter.FillJBR(Me.DrabeDexDataSet8.CGDD1, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDD1TableAdapter.Connection.Close()

            Me.CGDD2TableAdapter.FillBM(Me.DrabeDexDataSet8.CGDD2, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDD2TableAdapter.Connection.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripComboBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox8.Click

    End Sub

    Private Sub ToolStripComboBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox8.TextChanged
        ' Only the exact text 显示全部 means no filter. Any other text, including an empty string or
        ' text typed by hand, is passed unchanged to FillByLXFL as the filter value.
        If ToolStripComboBox8.Text = "显示全部" Then
            Me.CGDDNRTableAdapter.FillLX(Me.DrabeDexDataSet8.CGDDNR, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDDNRTableAdapter.Connection.Close()
        Else
            ' Reuses the current picker values, so changing the dates alone does not requery. The
            ' new dates take effect on the next filter change or on ToolStripButton5.
            Me.CGDDNRTableAdapter.FillByLXFL(Me.DrabeDexDataSet8.CGDDNR, DateTimePicker1.Value, DateTimePicker2.Value, ToolStripComboBox8.Text)
            Me.CGDDNRTableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub ToolStripComboBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox9.Click

    End Sub

    Private Sub ToolStripComboBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox9.TextChanged
        ' Handles the product-name list against CGDDNR1. TextChanged fires on every change of the
        ' text, so each change causes a new query.
        If ToolStripComboBox9.Text = "显示全部" Then
            Me.CGDDNR1TableAdapter.FillMC(Me.DrabeDexDataSet8.CGDDNR1, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDDNR1TableAdapter.Connection.Close()
        Else
            ' Unlike Form_Load, there is no Try here, so a failing FillByMC raises its exception
            ' out of the event handler.
            Me.CGDDNR1TableAdapter.FillByMC(Me.DrabeDexDataSet8.CGDDNR1, DateTimePicker1.Value, DateTimePicker2.Value, ToolStripComboBox9.Text)
            Me.CGDDNR1TableAdapter.Connection.Close()
        End If
    End Sub


    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    Private Sub ToolStripComboBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripComboBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same rule for the GuiG table CGDDNR2: 显示全部 calls FillGG, any other text calls FillByGG
        ' with it.
        If ToolStripComboBox5.Text = "显示全部" Then
            Me.CGDDNR2TableAdapter.FillGG(Me.DrabeDexDataSet8.CGDDNR2, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDDNR2TableAdapter.Connection.Close()
        Else
            Me.CGDDNR2TableAdapter.FillByGG(Me.DrabeDexDataSet8.CGDDNR2, DateTimePicker1.Value, DateTimePicker2.Value, ToolStripComboBox5.Text)
            Me.CGDDNR2TableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub ToolStripComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This one runs on Click rather than TextChanged. It requeries CGDD by Status with
        ' whatever text the box holds at the moment of the click.
        If ToolStripComboBox2.Text = "显示全部" Then
            Me.CGDDTableAdapter.FillZT(Me.DrabeDexDataSet8.CGDD, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDDTableAdapter.Connection.Close()
        Else
            Me.CGDDTableAdapter.FillByZT(Me.DrabeDexDataSet8.CGDD, DateTimePicker1.Value, DateTimePicker2.Value, ToolStripComboBox2.Text)
            Me.CGDDTableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub ToolStripComboBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripComboBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Employee filter for CGDD1, passing the selected employee name to FillByJBR.
        If ToolStripComboBox3.Text = "显示全部" Then
            Me.CGDD1TableAdapter.FillJBR(Me.DrabeDexDataSet8.CGDD1, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDD1TableAdapter.Connection.Close()
        Else
            Me.CGDD1TableAdapter.FillByJBR(Me.DrabeDexDataSet8.CGDD1, DateTimePicker1.Value, DateTimePicker2.Value, ToolStripComboBox3.Text)
            Me.CGDD1TableAdapter.Connection.Close()
        End If
    End Sub
    Private Sub ToolStripLabel11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripLabel11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Department filter for CGDD2, using ToolStripLabel11's text in the same way.
        If ToolStripLabel11.Text = "显示全部" Then
            Me.CGDD2TableAdapter.FillBM(Me.DrabeDexDataSet8.CGDD2, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDD2TableAdapter.Connection.Close()
        Else
            Me.CGDD2TableAdapter.FillByBM(Me.DrabeDexDataSet8.CGDD2, DateTimePicker1.Value, DateTimePicker2.Value, ToolStripLabel11.Text)
            Me.CGDD2TableAdapter.Connection.Close()
        End If
    End Sub



    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TabControl1.SelectedTab Is Me.TabPage1 Then

        End If

        If TabControl1.SelectedTab Is Me.TabPage2 Then

        End If

        If TabControl1.SelectedTab Is Me.TabPage3 Then

        End If

        If TabControl1.SelectedTab Is Me.TabPage4 Then

        End If

        If TabControl1.SelectedTab Is Me.TabPage5 Then

        End If

        If TabControl1.SelectedTab Is Me.TabPage6 Then

        End If
    End Sub


    Private Sub CGDDNRDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGDDNRDataGridView.CellContentClick

    End Sub

    Private Sub CGDDNRDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGDDNRDataGridView.CellFormatting
        ' Stripes rows by index parity. For example, rows 0, 2 and 4 get AntiqueWhite and rows 1
        ' and 3 get PowderBlue. The color is set per cell on each format pass, so it follows the
        ' row's current position after sorting or filtering.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CGDDNR1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGDDNR1DataGridView.CellContentClick

    End Sub

    Private Sub CGDDNR1DataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGDDNR1DataGridView.CellFormatting
        ' Same even/odd striping as CGDDNRDataGridView, applied to the MC grid.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CGDDNR2DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGDDNR2DataGridView.CellContentClick

    End Sub

    Private Sub CGDDNR2DataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGDDNR2DataGridView.CellFormatting
        ' Same striping for the GuiG grid.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CGDDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGDDDataGridView.CellContentClick

    End Sub

    Private Sub CGDDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGDDDataGridView.CellFormatting
        ' Same striping for the Status grid.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CGDD1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGDD1DataGridView.CellContentClick

    End Sub

    Private Sub CGDD1DataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGDD1DataGridView.CellFormatting
        ' Same striping for the employee grid.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CGDD2DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CGDD2DataGridView.CellContentClick

    End Sub

    Private Sub CGDD2DataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CGDD2DataGridView.CellFormatting
        ' Same striping for the department grid.
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Refresh button: reruns all six queries with the current date range, each keeping its own
        ' filter. This is how a date change reaches every table at once.
        If ToolStripComboBox8.Text = "显示全部" Then
            Me.CGDDNRTableAdapter.FillLX(Me.DrabeDexDataSet8.CGDDNR, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDDNRTableAdapter.Connection.Close()
        Else
            Me.CGDDNRTableAdapter.FillByLXFL(Me.DrabeDexDataSet8.CGDDNR, DateTimePicker1.Value, DateTimePicker2.Value, ToolStripComboBox8.Text)
            Me.CGDDNRTableAdapter.Connection.Close()
        End If

        ' Each block is independent and reads its own list's text. A table whose list shows 显示全部
        ' gets the unfiltered query.
        If ToolStripComboBox9.Text = "显示全部" Then
            Me.CGDDNR1TableAdapter.FillMC(Me.DrabeDexDataSet8.CGDDNR1, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDDNR1TableAdapter.Connection.Close()
        Else
            Me.CGDDNR1TableAdapter.FillByMC(Me.DrabeDexDataSet8.CGDDNR1, DateTimePicker1.Value, DateTimePicker2.Value, ToolStripComboBox9.Text)
            Me.CGDDNR1TableAdapter.Connection.Close()
        End If

        ' Uses ToolStripComboBox5's text for the GuiG table.
        If ToolStripComboBox5.Text = "显示全部" Then
            Me.CGDDNR2TableAdapter.FillGG(Me.DrabeDexDataSet8.CGDDNR2, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDDNR2TableAdapter.Connection.Close()
        Else
            Me.CGDDNR2TableAdapter.FillByGG(Me.DrabeDexDataSet8.CGDDNR2, DateTimePicker1.Value, DateTimePicker2.Value, ToolStripComboBox5.Text)
            Me.CGDDNR2TableAdapter.Connection.Close()
        End If


        ' Uses ToolStripComboBox2's text for the Status table.
        If ToolStripComboBox2.Text = "显示全部" Then
            Me.CGDDTableAdapter.FillZT(Me.DrabeDexDataSet8.CGDD, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDDTableAdapter.Connection.Close()
        Else
            Me.CGDDTableAdapter.FillByZT(Me.DrabeDexDataSet8.CGDD, DateTimePicker1.Value, DateTimePicker2.Value, ToolStripComboBox2.Text)
            Me.CGDDTableAdapter.Connection.Close()
        End If

        ' There is no Try around these blocks, so an exception in any earlier query stops this one
        ' and the one after it.
        If ToolStripComboBox3.Text = "显示全部" Then
            Me.CGDD1TableAdapter.FillJBR(Me.DrabeDexDataSet8.CGDD1, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDD1TableAdapter.Connection.Close()
        Else
            Me.CGDD1TableAdapter.FillByJBR(Me.DrabeDexDataSet8.CGDD1, DateTimePicker1.Value, DateTimePicker2.Value, ToolStripComboBox3.Text)
            Me.CGDD1TableAdapter.Connection.Close()
        End If


        ' Last block: refreshes CGDD2 from ToolStripLabel11's text.
        If ToolStripLabel11.Text = "显示全部" Then
            Me.CGDD2TableAdapter.FillBM(Me.DrabeDexDataSet8.CGDD2, DateTimePicker1.Value, DateTimePicker2.Value)
            Me.CGDD2TableAdapter.Connection.Close()
        Else
            Me.CGDD2TableAdapter.FillByBM(Me.DrabeDexDataSet8.CGDD2, DateTimePicker1.Value, DateTimePicker2.Value, ToolStripLabel11.Text)
            Me.CGDD2TableAdapter.Connection.Close()
        End If
    End Sub

End Class
