''' <summary>
''' Outbound summary report. Five grouped tables in DrabeDexDataSet10 each feed a grid and a column
''' chart on one tab: CKD by type, CKD1 by warehouse, CKD4 by status, CKD2 by handler and CKD3 by
''' department. DrabeDexDataSet4.CKD holds the document list, and every tab shows it.
''' </summary>
Public Class frmCKHZB
    ''' <summary>
    ''' Builds Chart5's department chart from CKD3BindingSource. Each row of that source becomes one
    ''' column, with its X label taken from the BM field and its height from CKDID, so three
    ''' department rows give three columns. The series "单据数量" must already exist on the chart, which
    ''' is why the TextChanged handlers wait for Me.Created before rebinding. Every refresh path
    ''' calls this only after CKD3 has been refilled, so the columns match the current rows.
    ''' </summary>
    Public Sub BMTB()
        '单据数量
        Chart5.Series("单据数量").ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        ' XValueMember and YValueMembers are read only when the chart binds through its own
        ' DataSource. The points drawn here come from the explicit DataBindXY call two lines down,
        ' which names the same fields.
        Chart5.Series("单据数量").XValueMember = "BM"
        Chart5.Series("单据数量").YValueMembers = "CKDID"
        Chart5.Series("单据数量").Points.DataBindXY(CKD3BindingSource, "BM", CKD3BindingSource, "CKDID")
    End Sub

    ''' <summary>
    ''' Builds the handler chart on Chart4 from CKD2BindingSource. Each row gives one column, with
    ''' the JBR field as its label and CKDID as its height. Like the other four chart methods, it
    ''' relies on the series "单据数量" already being present.
    ''' </summary>
    Public Sub JBRTB()
        '单据数量
        Chart4.Series("单据数量").ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Chart4.Series("单据数量").XValueMember = "JBR"
        Chart4.Series("单据数量").YValueMembers = "CKDID"
        Chart4.Series("单据数量").Points.DataBindXY(CKD2BindingSource, "JBR", CKD2BindingSource, "CKDID")
    End Sub


    ''' <summary>
    ''' Builds the status chart on Chart3 from CKD4BindingSource, using STATUS for the labels and
    ''' CKDID for the heights. The status filter's TextChanged handler does not call this, so Chart3
    ''' only changes when the load, the refresh button or a date change runs it.
    ''' </summary>
    Public Sub ZTTB()
        '单据数量
        Chart3.Series("单据数量").ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Chart3.Series("单据数量").XValueMember = "STATUS"
        Chart3.Series("单据数量").YValueMembers = "CKDID"
        Chart3.Series("单据数量").Points.DataBindXY(CKD4BindingSource, "STATUS", CKD4BindingSource, "CKDID")
    End Sub

    ''' <summary>
    ''' Builds the warehouse chart on Chart2 from CKD1BindingSource, using CK for the labels and
    ''' CKDID for the heights. The warehouse filter handler calls it once the form is created, and
    ''' every full refresh calls it as well.
    ''' </summary>
    Public Sub CKTB()
        '单据数量
        Chart2.Series("单据数量").ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Chart2.Series("单据数量").XValueMember = "CK"
        Chart2.Series("单据数量").YValueMembers = "CKDID"
        Chart2.Series("单据数量").Points.DataBindXY(CKD1BindingSource, "CK", CKD1BindingSource, "CKDID")
    End Sub

    ''' <summary>
    ''' Builds the type chart on Chart1 from CKDBindingSource, using LX for the labels and CKDID for
    ''' the heights. It is the only chart redrawn by the type filter's TextChanged handler.
    ''' </summary>
    Public Sub LXTB()
        '单据数量
        Chart1.Series("单据数量").ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Chart1.Series("单据数量").XValueMember = "LX"
        Chart1.Series("单据数量").YValueMembers = "CKDID"
        Chart1.Series("单据数量").Points.DataBindXY(CKDBindingSource, "LX", CKDBindingSource, "CKDID")
    End Sub


  
    ''' <summary>
    ''' Loads the five grouped tables unfiltered and sets the range from the first of the current
    ''' month to today. It then loads the document list for that range, fills three filter lists,
    ''' refills each grouped table with its filter and the dates, and binds the charts last, so each
    ''' chart shows the filtered rows.
    ''' </summary>
    Private Sub frmCKHZB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
       
        ' This first pass loads each grouped table with no date or filter. The filtered FillBy
        ' calls further down replace these rows as long as the adapters clear before filling,
        ' which is the TableAdapter default.
        CKD3TableAdapter.Fill(DrabeDexDataSet10.CKD3)
        ' When Fill opened the connection itself it also closes it, so this explicit Close is
        ' needed only if the connection was already open. The same pattern follows every fill in
        ' this class.
        CKD3TableAdapter.Connection.Close()

        CKD2TableAdapter.Fill(DrabeDexDataSet10.CKD2)
        CKD2TableAdapter.Connection.Close()

        CKD4TableAdapter.Fill(DrabeDexDataSet10.CKD4)
        CKD4TableAdapter.Connection.Close()

        CKD1TableAdapter.Fill(DrabeDexDataSet10.CKD1)
        CKD1TableAdapter.Connection.Close()

        CKDTableAdapter.Fill(DrabeDexDataSet10.CKD)
        CKDTableAdapter.Connection.Close()

        ' Joins the year, the month and day 1 with hyphens and lets VB convert that text to a
        ' Date, giving midnight on the first day of the current month. Assigning a different Value
        ' raises DateTimePicker1.ValueChanged, so that handler's full reload runs here while
        ' DateTimePicker2 still holds its previous value.
        DateTimePicker1.Value = Date.Now.Year & "-" & Date.Now.Month & "-" & "1"
        ' Today carries no time part. Changing the value raises DateTimePicker2.ValueChanged,
        ' which runs the same full reload again, now with both bounds set.
        DateTimePicker2.Value = Today


        ' Loads the document list for the chosen range into DrabeDexDataSet4.CKD through the
        ' second adapter, CKDTableAdapter1. This table is kept apart from the grouped CKD table in
        ' DrabeDexDataSet10 that drives Chart1.
        Me.CKDTableAdapter1.FillBySJJY(Me.DrabeDexDataSet4.CKD, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        Me.CKDTableAdapter.Connection.Close()


        ' Rebuilds the warehouse, handler and department filter lists. The type and status lists,
        ' ToolStripComboBox7 and ToolStripComboBox2, are not touched here.
        Call CK()
        Call JBR()
        Call BM()


        ' Each of the five filters follows the same rule. If its text is exactly "显示全部", the plain
        ' FillBy query runs with only the two dates. Otherwise the FL variant runs with the text
        ' as an extra first argument, so any other type text goes to FillByLXFL together with both
        ' dates.
        If ToolStripComboBox7.Text = "显示全部" Then
            Me.CKDTableAdapter.FillByLX(Me.DrabeDexDataSet10.CKD, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKDTableAdapter.Connection.Close()
        Else
            Me.CKDTableAdapter.FillByLXFL(Me.DrabeDexDataSet10.CKD, Me.ToolStripComboBox7.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKDTableAdapter.Connection.Close()
        End If

        ' The warehouse filter chooses between FillByCK and FillByCKFL for CKD1.
        If ToolStripComboBox9.Text = "显示全部" Then
            Me.CKD1TableAdapter.FillByCK(Me.DrabeDexDataSet10.CKD1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD1TableAdapter.Connection.Close()
        Else
            Me.CKD1TableAdapter.FillByCKFL(Me.DrabeDexDataSet10.CKD1, Me.ToolStripComboBox9.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD1TableAdapter.Connection.Close()
        End If

        ' The handler filter chooses between FillByJBR and FillByJBRFL for CKD2. The chosen name
        ' is passed unchanged.
        If Me.ToolStripComboBox3.Text = "显示全部" Then
            Me.CKD2TableAdapter.FillByJBR(Me.DrabeDexDataSet10.CKD2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD2TableAdapter.Connection.Close()
        Else
            Me.CKD2TableAdapter.FillByJBRFL(Me.DrabeDexDataSet10.CKD2, Me.ToolStripComboBox3.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD2TableAdapter.Connection.Close()
        End If

        ' The status filter chooses between FillBySTATUS and FillBySTATUSFL for CKD4.
        If Me.ToolStripComboBox2.Text = "显示全部" Then
            Me.CKD4TableAdapter.FillBySTATUS(Me.DrabeDexDataSet10.CKD4, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD4TableAdapter.Connection.Close()
        Else
            Me.CKD4TableAdapter.FillBySTATUSFL(Me.DrabeDexDataSet10.CKD4, Me.ToolStripComboBox2.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD4TableAdapter.Connection.Close()
        End If

        ' ToolStripLabel11 holds Items and text like the combo boxes, and its text chooses between
        ' FillByBM and FillByBMFL for CKD3.
        If Me.ToolStripLabel11.Text = "显示全部" Then
            Me.CKD3TableAdapter.FillByBM(Me.DrabeDexDataSet10.CKD3, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD3TableAdapter.Connection.Close()
        Else
            Me.CKD3TableAdapter.FillByBMFL(Me.DrabeDexDataSet10.CKD3, Me.ToolStripLabel11.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD3TableAdapter.Connection.Close()
        End If

        ' The charts are rebound only after all five tables hold their filtered rows. Calling a
        ' chart method earlier would draw the unfiltered first pass.
        Call LXTB()
        Call CKTB()
        Call ZTTB()
        Call JBRTB()
        Call BMTB()
    End Sub

    ''' <summary>
    ''' Rebuilds the warehouse list. It clears the list, adds "显示全部" first so the top entry selects
    ''' the unfiltered query, then adds each item's MC from ShowCK in collection order. The typed
    ''' For Each casts every element to CK, so an element of another type raises
    ''' InvalidCastException. An empty collection leaves only "显示全部", and a repeated MC appears
    ''' twice.
    ''' </summary>
    Public Sub CK()
        ToolStripComboBox9.Items.Clear()
        ToolStripComboBox9.Items.Add("显示全部")
        Dim eCommDBCall As New eCommDBCall
        Dim CKList As Collection = eCommDBCall.ShowCK()
        For Each ckItem As CK In CKList
            ToolStripComboBox9.Items.Add(ckItem.MC)
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the handler list in the same way from ShowEmployee, adding each EmployeeName after
    ''' "显示全部". Whatever name is selected later becomes the filter argument of FillByJBRFL.
    ''' </summary>
    Public Sub JBR()
        ToolStripComboBox3.Items.Clear()
        ToolStripComboBox3.Items.Add("显示全部")
        Dim eCommDBCall As New eCommDBCall
        Dim EmployeeList As Collection = eCommDBCall.ShowEmployee()
        For Each Employee As Employee In EmployeeList
            ToolStripComboBox3.Items.Add(Employee.EmployeeName)
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the department list on ToolStripLabel11 from ShowBM, with "显示全部" first and then
    ''' each MC in order.
    ''' </summary>
    Public Sub BM()
        ToolStripLabel11.Items.Clear()
        ToolStripLabel11.Items.Add("显示全部")
        Dim eCommDBCall As New eCommDBCall
        Dim BMList As Collection = eCommDBCall.ShowBM()
        For Each bmItem As BM In BMList
            ToolStripLabel11.Items.Add(bmItem.MC)
        Next
    End Sub

    Private Sub CKD3DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Bands rows by index parity: even rows get AntiqueWhite and odd rows PowderBlue, so rows 0, 1
    ''' and 2 come out white, blue and white. Header cells have RowIndex -1, and -1 Mod 2 is -1 in
    ''' VB, so they take the PowderBlue branch.
    ''' </summary>
    Private Sub CKD3DataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CKD2DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' CellFormatting runs for each cell every time it is painted, so the color is worked out again
    ''' on each paint rather than stored in the cell's own Style.
    ''' </summary>
    Private Sub CKD2DataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CKD4DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' The same parity rule applies, so a grid with one row shows only AntiqueWhite.
    ''' </summary>
    Private Sub CKD4DataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CKD1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Only the display style of this formatting pass is changed, and the cell values stay
    ''' untouched.
    ''' </summary>
    Private Sub CKD1DataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' This uses the same two colors as every other grid on the form, so all tabs share one
    ''' banding.
    ''' </summary>
    Private Sub CKDDataGridView_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripComboBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox7.Click

    End Sub

    ''' <summary>
    ''' Refills only the type table CKD with the new type filter and the current dates, then redraws
    ''' Chart1. The other four tables keep their rows. No Close follows these two fills.
    ''' </summary>
    Private Sub ToolStripComboBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox7.TextChanged

        If ToolStripComboBox7.Text = "显示全部" Then
            Me.CKDTableAdapter.FillByLX(Me.DrabeDexDataSet10.CKD, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        Else
            Me.CKDTableAdapter.FillByLXFL(Me.DrabeDexDataSet10.CKD, Me.ToolStripComboBox7.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        End If
        ' The designer sets this text before the chart has its series, so the chart is rebound
        ' only once the form has been created.
        If Me.Created Then Call LXTB()

    End Sub

    ''' <summary>
    ''' Refills the five summary tables with the current filters and date range, then rebinds the
    ''' charts to them. The document list is not touched here.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        ' Refills the type table first. All five tables are refilled before any chart is redrawn.
        If ToolStripComboBox7.Text = "显示全部" Then
            Me.CKDTableAdapter.FillByLX(Me.DrabeDexDataSet10.CKD, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKDTableAdapter.Connection.Close()
        Else
            Me.CKDTableAdapter.FillByLXFL(Me.DrabeDexDataSet10.CKD, Me.ToolStripComboBox7.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKDTableAdapter.Connection.Close()
        End If


        If ToolStripComboBox9.Text = "显示全部" Then
            Me.CKD1TableAdapter.FillByCK(Me.DrabeDexDataSet10.CKD1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD1TableAdapter.Connection.Close()
        Else
            Me.CKD1TableAdapter.FillByCKFL(Me.DrabeDexDataSet10.CKD1, Me.ToolStripComboBox9.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD1TableAdapter.Connection.Close()
        End If

        If Me.ToolStripComboBox3.Text = "显示全部" Then
            Me.CKD2TableAdapter.FillByJBR(Me.DrabeDexDataSet10.CKD2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD2TableAdapter.Connection.Close()
        Else
            Me.CKD2TableAdapter.FillByJBRFL(Me.DrabeDexDataSet10.CKD2, Me.ToolStripComboBox3.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD2TableAdapter.Connection.Close()
        End If

        If Me.ToolStripComboBox2.Text = "显示全部" Then
            Me.CKD4TableAdapter.FillBySTATUS(Me.DrabeDexDataSet10.CKD4, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD4TableAdapter.Connection.Close()
        Else
            Me.CKD4TableAdapter.FillBySTATUSFL(Me.DrabeDexDataSet10.CKD4, Me.ToolStripComboBox2.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD4TableAdapter.Connection.Close()
        End If

        If Me.ToolStripLabel11.Text = "显示全部" Then
            Me.CKD3TableAdapter.FillByBM(Me.DrabeDexDataSet10.CKD3, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD3TableAdapter.Connection.Close()
        Else
            Me.CKD3TableAdapter.FillByBMFL(Me.DrabeDexDataSet10.CKD3, Me.ToolStripLabel11.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD3TableAdapter.Connection.Close()
        End If

        ' Every chart is redrawn from the same set of filters and dates, because each binding
        ' reads its source only after all the refills above have run.
        Call LXTB()
        Call CKTB()
        Call ZTTB()
        Call JBRTB()
        Call BMTB()
    End Sub

    Private Sub ToolStripComboBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox9.Click

    End Sub

    ''' <summary>
    ''' Refills only CKD1 for the chosen warehouse and the current dates. A warehouse with no
    ''' documents in range leaves CKD1 empty, and CKTB then draws no columns.
    ''' </summary>
    Private Sub ToolStripComboBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox9.TextChanged

        If ToolStripComboBox9.Text = "显示全部" Then
            Me.CKD1TableAdapter.FillByCK(Me.DrabeDexDataSet10.CKD1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD1TableAdapter.Connection.Close()
        Else
            Me.CKD1TableAdapter.FillByCKFL(Me.DrabeDexDataSet10.CKD1, Me.ToolStripComboBox9.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD1TableAdapter.Connection.Close()
        End If
        ' The designer sets this text before the chart has its series, so the chart is rebound
        ' only once the form has been created.
        If Me.Created Then Call CKTB()

    End Sub

    Private Sub ToolStripComboBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Refills only CKD4 for the chosen status. Chart3 is not rebound here and keeps its columns
    ''' until ZTTB next runs.
    ''' </summary>
    Private Sub ToolStripComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.ToolStripComboBox2.Text = "显示全部" Then
            Me.CKD4TableAdapter.FillBySTATUS(Me.DrabeDexDataSet10.CKD4, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD4TableAdapter.Connection.Close()
        Else
            Me.CKD4TableAdapter.FillBySTATUSFL(Me.DrabeDexDataSet10.CKD4, Me.ToolStripComboBox2.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD4TableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub ToolStripComboBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Refills only CKD2 for the chosen handler. Chart4 changes only on the next full refresh that
    ''' calls JBRTB.
    ''' </summary>
    Private Sub ToolStripComboBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.ToolStripComboBox3.Text = "显示全部" Then
            Me.CKD2TableAdapter.FillByJBR(Me.DrabeDexDataSet10.CKD2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD2TableAdapter.Connection.Close()
        Else
            Me.CKD2TableAdapter.FillByJBRFL(Me.DrabeDexDataSet10.CKD2, Me.ToolStripComboBox3.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD2TableAdapter.Connection.Close()
        End If

    End Sub

    Private Sub ToolStripLabel11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Refills only CKD3 for the department shown in ToolStripLabel11. Chart5 waits for the next
    ''' BMTB call.
    ''' </summary>
    Private Sub ToolStripLabel11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        If Me.ToolStripLabel11.Text = "显示全部" Then
            Me.CKD3TableAdapter.FillByBM(Me.DrabeDexDataSet10.CKD3, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD3TableAdapter.Connection.Close()
        Else
            Me.CKD3TableAdapter.FillByBMFL(Me.DrabeDexDataSet10.CKD3, Me.ToolStripLabel11.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD3TableAdapter.Connection.Close()
        End If

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Reloads everything for the new start date. It loads the document list first, then runs an
    ''' unfiltered Fill of all five grouped tables, then the filtered fills and the five chart
    ''' rebinds. During Load this runs once while DateTimePicker2 still holds its old value.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

        Me.CKDTableAdapter1.FillBySJJY(Me.DrabeDexDataSet4.CKD, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        Me.CKDTableAdapter.Connection.Close()

        ' These unfiltered fills come before the error handler below, so a failure in any of them
        ' still raises normally.
        Me.CKD3TableAdapter.Fill(Me.DrabeDexDataSet10.CKD3)
        Me.CKD3TableAdapter.Connection.Close()

        Me.CKD2TableAdapter.Fill(Me.DrabeDexDataSet10.CKD2)
        Me.CKD2TableAdapter.Connection.Close()

        Me.CKD4TableAdapter.Fill(Me.DrabeDexDataSet10.CKD4)
        Me.CKD4TableAdapter.Connection.Close()

        Me.CKD1TableAdapter.Fill(Me.DrabeDexDataSet10.CKD1)
        Me.CKD1TableAdapter.Connection.Close()

        Me.CKDTableAdapter.Fill(Me.DrabeDexDataSet10.CKD)
        Me.CKDTableAdapter.Connection.Close()
        ' From this line on, a runtime error in any statement is skipped and execution continues
        ' with the next one. This includes an error raised inside LXTB through BMTB, which returns
        ' to the statement after that call. So one failing fill or chart does not stop the rest.
        On Error Resume Next
        If ToolStripComboBox7.Text = "显示全部" Then
            Me.CKDTableAdapter.FillByLX(Me.DrabeDexDataSet10.CKD, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKDTableAdapter.Connection.Close()
        Else
            Me.CKDTableAdapter.FillByLXFL(Me.DrabeDexDataSet10.CKD, Me.ToolStripComboBox7.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKDTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox9.Text = "显示全部" Then
            Me.CKD1TableAdapter.FillByCK(Me.DrabeDexDataSet10.CKD1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD1TableAdapter.Connection.Close()
        Else
            Me.CKD1TableAdapter.FillByCKFL(Me.DrabeDexDataSet10.CKD1, Me.ToolStripComboBox9.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD1TableAdapter.Connection.Close()
        End If

        If Me.ToolStripComboBox3.Text = "显示全部" Then
            Me.CKD2TableAdapter.FillByJBR(Me.DrabeDexDataSet10.CKD2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD2TableAdapter.Connection.Close()
        Else
            Me.CKD2TableAdapter.FillByJBRFL(Me.DrabeDexDataSet10.CKD2, Me.ToolStripComboBox3.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD2TableAdapter.Connection.Close()
        End If

        If Me.ToolStripComboBox2.Text = "显示全部" Then
            Me.CKD4TableAdapter.FillBySTATUS(Me.DrabeDexDataSet10.CKD4, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD4TableAdapter.Connection.Close()
        Else
            Me.CKD4TableAdapter.FillBySTATUSFL(Me.DrabeDexDataSet10.CKD4, Me.ToolStripComboBox2.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD4TableAdapter.Connection.Close()
        End If

        If Me.ToolStripLabel11.Text = "显示全部" Then
            Me.CKD3TableAdapter.FillByBM(Me.DrabeDexDataSet10.CKD3, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD3TableAdapter.Connection.Close()
        Else
            Me.CKD3TableAdapter.FillByBMFL(Me.DrabeDexDataSet10.CKD3, Me.ToolStripLabel11.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD3TableAdapter.Connection.Close()
        End If

        ' Because of the error handler above, a chart whose series lookup fails is simply left as
        ' it was while the following charts are still rebound.
        Call LXTB()
        Call CKTB()
        Call ZTTB()
        Call JBRTB()
        Call BMTB()
    End Sub


    ''' <summary>
    ''' Runs the same reload as the start-date handler, here when the end date changes. The two
    ''' bodies are identical, so a change to one has to be copied into the other.
    ''' </summary>
    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged

        Me.CKDTableAdapter1.FillBySJJY(Me.DrabeDexDataSet4.CKD, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        Me.CKDTableAdapter.Connection.Close()

        Me.CKD3TableAdapter.Fill(Me.DrabeDexDataSet10.CKD3)
        Me.CKD3TableAdapter.Connection.Close()

        Me.CKD2TableAdapter.Fill(Me.DrabeDexDataSet10.CKD2)
        Me.CKD2TableAdapter.Connection.Close()

        Me.CKD4TableAdapter.Fill(Me.DrabeDexDataSet10.CKD4)
        Me.CKD4TableAdapter.Connection.Close()

        Me.CKD1TableAdapter.Fill(Me.DrabeDexDataSet10.CKD1)
        Me.CKD1TableAdapter.Connection.Close()

        Me.CKDTableAdapter.Fill(Me.DrabeDexDataSet10.CKD)
        Me.CKDTableAdapter.Connection.Close()
        ' The error handler covers only the filtered fills and rebinds below, just as in the
        ' start-date handler.
        On Error Resume Next
        If ToolStripComboBox7.Text = "显示全部" Then
            Me.CKDTableAdapter.FillByLX(Me.DrabeDexDataSet10.CKD, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKDTableAdapter.Connection.Close()
        Else
            Me.CKDTableAdapter.FillByLXFL(Me.DrabeDexDataSet10.CKD, Me.ToolStripComboBox7.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKDTableAdapter.Connection.Close()
        End If

        If ToolStripComboBox9.Text = "显示全部" Then
            Me.CKD1TableAdapter.FillByCK(Me.DrabeDexDataSet10.CKD1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD1TableAdapter.Connection.Close()
        Else
            Me.CKD1TableAdapter.FillByCKFL(Me.DrabeDexDataSet10.CKD1, Me.ToolStripComboBox9.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD1TableAdapter.Connection.Close()
        End If

        If Me.ToolStripComboBox3.Text = "显示全部" Then
            Me.CKD2TableAdapter.FillByJBR(Me.DrabeDexDataSet10.CKD2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD2TableAdapter.Connection.Close()
        Else
            Me.CKD2TableAdapter.FillByJBRFL(Me.DrabeDexDataSet10.CKD2, Me.ToolStripComboBox3.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD2TableAdapter.Connection.Close()
        End If

        If Me.ToolStripComboBox2.Text = "显示全部" Then
            Me.CKD4TableAdapter.FillBySTATUS(Me.DrabeDexDataSet10.CKD4, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD4TableAdapter.Connection.Close()
        Else
            Me.CKD4TableAdapter.FillBySTATUSFL(Me.DrabeDexDataSet10.CKD4, Me.ToolStripComboBox2.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD4TableAdapter.Connection.Close()
        End If

        If Me.ToolStripLabel11.Text = "显示全部" Then
            Me.CKD3TableAdapter.FillByBM(Me.DrabeDexDataSet10.CKD3, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD3TableAdapter.Connection.Close()
        Else
            Me.CKD3TableAdapter.FillByBMFL(Me.DrabeDexDataSet10.CKD3, Me.ToolStripLabel11.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.CKD3TableAdapter.Connection.Close()
        End If

        Call LXTB()
        Call CKTB()
        Call ZTTB()
        Call JBRTB()
        Call BMTB()
    End Sub

    Private Sub CKDDataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CKDDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' RowIndex is the row's current position, so after a sort the banding is applied to the new
    ''' order and keeps alternating.
    ''' </summary>
    Private Sub CKDDataGridView_CellFormatting1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CKDDataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CKDDataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CKDDataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Only BackColor is set. SelectionBackColor is left alone, so selected cells keep the grid's
    ''' selection color.
    ''' </summary>
    Private Sub CKDDataGridView1_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CKDDataGridView1.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Colors the warehouse grid with the same even and odd banding.
    ''' </summary>
    Private Sub CKD1DataGridView_CellFormatting1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CKD1DataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Colors the status grid with the same even and odd banding.
    ''' </summary>
    Private Sub CKD4DataGridView_CellFormatting1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CKD4DataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Row 4 gives 4 Mod 2 = 0 and is painted AntiqueWhite. Row 5 gives 1 and is painted
    ''' PowderBlue.
    ''' </summary>
    Private Sub DataGridView2_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Colors the handler grid with the same banding.
    ''' </summary>
    Private Sub CKD2DataGridView_CellFormatting1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CKD2DataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Applies the same parity rule each time a cell is painted.
    ''' </summary>
    Private Sub DataGridView3_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView3.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Colors the department grid with the same banding.
    ''' </summary>
    Private Sub CKD3DataGridView_CellFormatting1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CKD3DataGridView.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' Every cell in a row gets the same color, because only the row index decides it.
    ''' </summary>
    Private Sub DataGridView4_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView4.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If TabControl1.SelectedTab Is TabPage1 Then
        End If
        If TabControl1.SelectedTab Is TabPage2 Then
        End If
        If TabControl1.SelectedTab Is TabPage3 Then
        End If
        If TabControl1.SelectedTab Is TabPage4 Then

        End If
        If TabControl1.SelectedTab Is TabPage5 Then
        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Shades the rows of this grid with the same two colors used across the form.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
End Class
