' Charts the Expr1 value of SKJL records for a date range in three ways: by SKFS value, by
' employee and by customer name. Each view is a table filled by a TableAdapter plus a column chart
' bound to that table's BindingSource. Every refresh path runs in the same order: fill the tables
' for the DateTimePicker1 to DateTimePicker2 range, then refill each summary table either
' unfiltered or filtered by its combo box text, then call LXTB, JBRTB and BMTB to rebind the
' charts. SKFS, JBR and BM build the three filter lists from eCommDBCall collections, and each
' list starts with the show-all entry. All the row-formatting handlers share one even/odd colour
' rule.
Imports System.Windows.Forms.DataVisualization.Charting
Public Class frmSKJLHZB
    ''' <summary>
    ''' Binds Chart5 to SKJL2BindingSource with one column per row, using cusname as the category
    ''' and Expr1 as the height. DataBindXY copies the current values into points, so after SKJL2 is
    ''' refilled the chart shows new figures only when this runs again. Looking up the series by
    ''' name throws if Chart5 has no series called 金额.
    ''' </summary>
    Sub BMTB()
        ''柱状图
        Chart5.Series("金额").ChartType = DataVisualization.Charting.SeriesChartType.Column
        '设置X轴所代表的数据
        Chart5.Series("金额").XValueMember = "cusname"
        '设置Y轴所代表的数据
        Chart5.Series("金额").YValueMembers = "Expr1"
        '绑定数据源
        Chart5.Series("金额").Points.DataBindXY(SKJL2BindingSource, "cusname", SKJL2BindingSource, "Expr1")

    End Sub

    ''' <summary>
    ''' Does the same for Chart4 over SKJLBindingSource, keyed by employee. For example, rows (A,
    ''' 100) and (B, 250) become two columns, A at 100 and B at 250.
    ''' </summary>
    Sub JBRTB()
        ''柱状图
        Chart4.Series("金额").ChartType = DataVisualization.Charting.SeriesChartType.Column
        '设置X轴所代表的数据
        Chart4.Series("金额").XValueMember = "employee"
        '设置Y轴所代表的数据
        Chart4.Series("金额").YValueMembers = "Expr1"

        '绑定数据源
        Chart4.Series("金额").Points.DataBindXY(SKJLBindingSource, "employee", SKJLBindingSource, "Expr1")

    End Sub
    ''' <summary>
    ''' Does the same for Chart1 over SKJL1BindingSource, keyed by SKFS. It is the only chart
    ''' rebound when ToolStripComboBox7's text changes.
    ''' </summary>
    Sub LXTB()
        ''柱状图
        Chart1.Series("金额").ChartType = DataVisualization.Charting.SeriesChartType.Column
        '设置X轴所代表的数据
        Chart1.Series("金额").XValueMember = "SKFS"
        '设置Y轴所代表的数据
        Chart1.Series("金额").YValueMembers = "Expr1"

        '绑定数据源
        Chart1.Series("金额").Points.DataBindXY(SKJL1BindingSource, "SKFS", SKJL1BindingSource, "Expr1")

    End Sub


    ''' <summary>
    ''' Runs in a fixed order: unfiltered fills, date defaults, filter lists, filtered refills, then
    ''' chart binds. The charts come last because each bind reads whatever rows its table holds at
    ''' that moment.
    ''' </summary>
    Private Sub frmCKHZB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The first fills use the pickers' designer values, because the month-start and today
        ' defaults are only assigned further down.
        Me.SKJLTableAdapter1.FillBySJJY(Me.DrabeDexDataSet6.SKJL, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        ' Each adapter's connection is closed explicitly before the next adapter runs. Closing an
        ' already closed connection does nothing.
        Me.SKJLTableAdapter1.Connection.Close()

        ' A plain Fill loads each summary table with no range or filter. The conditional fills
        ' below then run again against these same tables.
        Me.SKJL2TableAdapter.Fill(Me.DrabeDexDataSet10.SKJL2)
        Me.SKJL2TableAdapter.Connection.Close()

        Me.SKJL1TableAdapter.Fill(Me.DrabeDexDataSet10.SKJL1)
        Me.SKJL1TableAdapter.Connection.Close()

        Me.SKJLTableAdapter.Fill(Me.DrabeDexDataSet10.SKJL)
        Me.SKJLTableAdapter.Connection.Close()

        ' Builds text of the form year-month-1 from the current year and month and converts it
        ' implicitly to a Date at midnight on the first of the month; the conversion relies on the
        ' current culture accepting that order. If the new value differs from the old one,
        ' DateTimePicker1_ValueChanged fires and refills every table and chart before the filter
        ' lists below exist.
        DateTimePicker1.Value = Now.Year & "-" & Now.Month & "-" & "1"
        ' Today has a time of midnight. If this changes the value, DateTimePicker2_ValueChanged
        ' runs another full refill, and that handler has no error trapping.
        DateTimePicker2.Value = Today
        ' The lists are rebuilt before the Text checks below. Each rebuild clears its items and
        ' puts the show-all entry first.
        Call JBR()
        Call BM()
        Call SKFS()
        ' A Text equal to 显示全部 selects the range-only query. Any other Text, including an empty
        ' one, is passed as the filter value to the FL query.
        If ToolStripComboBox7.Text = "显示全部" Then
            Me.SKJL1TableAdapter.FillBySKFS(Me.DrabeDexDataSet10.SKJL1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJL1TableAdapter.Connection.Close()
        Else
            Me.SKJL1TableAdapter.FillBySKFSFL(Me.DrabeDexDataSet10.SKJL1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, ToolStripComboBox7.Text)
            Me.SKJL1TableAdapter.Connection.Close()
        End If

        If ToolStripComboBox3.Text = "显示全部" Then
            Me.SKJLTableAdapter.FillByEM(Me.DrabeDexDataSet10.SKJL, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJLTableAdapter.Connection.Close()
        Else
            Me.SKJLTableAdapter.FillByEMFL(Me.DrabeDexDataSet10.SKJL, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, ToolStripComboBox3.Text)
            Me.SKJLTableAdapter.Connection.Close()
        End If
        If ToolStripLabel11.Text = "显示全部" Then
            Me.SKJL2TableAdapter.FillByCus(Me.DrabeDexDataSet10.SKJL2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJL2TableAdapter.Connection.Close()
        Else
            Me.SKJL2TableAdapter.FillByCusFL(Me.DrabeDexDataSet10.SKJL2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, ToolStripLabel11.Text)
            Me.SKJL2TableAdapter.Connection.Close()
        End If
        ' The charts are bound only after all three conditional fills, so each one reflects the
        ' filtered rows rather than the plain Fill above.
        Call LXTB()     ''分结果类型表/条形图
        Call JBRTB()    '收款汇总表/按经办人/条形图
        Call BMTB()     '按客户名称分条形图

    End Sub
    ''' <summary>
    ''' Fills ToolStripComboBox7 with the show-all entry followed by the MC of each ZFFS that
    ''' ShowZFFS returns. For Each casts every element, so an element of another type throws
    ''' InvalidCastException. An empty collection leaves only the show-all entry.
    ''' </summary>
    Sub SKFS()
        Me.ToolStripComboBox7.Items.Clear()
        Me.ToolStripComboBox7.Items.Add("显示全部")

        Dim eCommCall As New eCommDBCall
        Dim PartList As Collection = eCommCall.ShowZFFS
        For Each m_Country As ZFFS In PartList
            ToolStripComboBox7.Items.Add(m_Country.MC)
        Next

    End Sub
    ''' <summary>
    ''' Follows the same pattern for ToolStripComboBox3, using the EmployeeName of each Employee
    ''' from ShowEmployee. Duplicate names are added as separate items.
    ''' </summary>
    Sub JBR()
        Me.ToolStripComboBox3.Items.Clear()
        Me.ToolStripComboBox3.Items.Add("显示全部")

        Dim eCommCall As New eCommDBCall
        Dim PartList As Collection = eCommCall.ShowEmployee
        For Each m_Country As Employee In PartList
            ToolStripComboBox3.Items.Add(m_Country.EmployeeName)
        Next
    End Sub
    ''' <summary>
    ''' Follows the same pattern for ToolStripLabel11, which has Items like a combo box, using the
    ''' CustomerName of each Cus from ShowCus.
    ''' </summary>
    Sub BM()
        Me.ToolStripLabel11.Items.Clear()
        Me.ToolStripLabel11.Items.Add("显示全部")

        Dim eCommCall As New eCommDBCall
        Dim PartList As Collection = eCommCall.ShowCus
        For Each m_Country As Cus In PartList
            ToolStripLabel11.Items.Add(m_Country.CustomerName)
        Next
    End Sub

    ''' <summary>
    ''' Without a Handles clause, this method and the other CKD handlers down to
    ''' CKDDataGridView_CellFormatting run only if attached with AddHandler.
    ''' </summary>
    Private Sub CKD3DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    ''' <summary>
    ''' Colours rows by parity: rows 0, 2 and 4 get AntiqueWhite, and rows 1, 3 and 5 get
    ''' PowderBlue. Row 7 gives 7 Mod 2 = 1, so it is PowderBlue.
    ''' </summary>
    Private Sub CKD3DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        ''单行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CKD2DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub CKD2DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        ''单行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CKD4DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub CKD4DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        ''单行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CKD1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub CKD1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        ''单行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CKDDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub CKDDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        ''单行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripComboBox7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox7.Click

    End Sub

    ''' <summary>
    ''' TextChanged is raised on every change of Text, including each typed character, so each
    ''' keystroke runs a query with the partial text as filter. Only SKJL1 is refilled here, and
    ''' Chart1 is rebound to it once the form has been created (the designer sets this
    ''' Text before the chart has its series).
    ''' </summary>
    Private Sub ToolStripComboBox7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox7.TextChanged

        ' SKJL1 is refilled even before the form is created; only the chart bind waits for
        ' Created.
        If Me.ToolStripComboBox7.Text = "显示全部" Then
            Me.SKJL1TableAdapter.FillBySKFS(Me.DrabeDexDataSet10.SKJL1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJL1TableAdapter.Connection.Close()
        Else
            ' Partial text typed so far is sent as the filter, so an intermediate query can return
            ' no rows, and LXTB then binds an empty series.
            Me.SKJL1TableAdapter.FillBySKFSFL(Me.DrabeDexDataSet10.SKJL1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, Me.ToolStripComboBox7.Text)
            Me.SKJL1TableAdapter.Connection.Close()
        End If
        If Me.Created Then Call LXTB() ''分结果类型表/条形图
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Carries no Handles clause, so it runs only if attached with AddHandler. Text typed into
    ''' ToolStripComboBox3 still reaches the query through ToolStripButton5 or a date change.
    ''' </summary>
    Private Sub ToolStripComboBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ToolStripComboBox3.Text = "显示全部" Then
            Me.SKJLTableAdapter.FillByEM(Me.DrabeDexDataSet10.SKJL, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJLTableAdapter.Connection.Close()
        Else
            Me.SKJLTableAdapter.FillByEMFL(Me.DrabeDexDataSet10.SKJL, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, Me.ToolStripComboBox3.Text)
            Me.SKJLTableAdapter.Connection.Close()
        End If
    End Sub

    Private Sub ToolStripLabel11_Click(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Carries no Handles clause either. The ToolStripLabel11 text is read by the Load, date and
    ''' ToolStripButton5 paths.
    ''' </summary>
    Private Sub ToolStripLabel11_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)


        If ToolStripLabel11.Text = "显示全部" Then
            Me.SKJL2TableAdapter.FillByCus(Me.DrabeDexDataSet10.SKJL2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJL2TableAdapter.Connection.Close()
        Else
            Me.SKJL2TableAdapter.FillByCusFL(Me.DrabeDexDataSet10.SKJL2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, Me.ToolStripLabel11.Text)
            Me.SKJL2TableAdapter.Connection.Close()
        End If
    End Sub


    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Repeats the Load sequence apart from the date defaults and the list rebuilds. A new start
    ''' date therefore reaches the DrabeDexDataSet6 table, all three summary tables and the charts.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Of the paths shown, only the Load and date handlers fill this DrabeDexDataSet6 table,
        ' and no chart reads it.
        Me.SKJLTableAdapter1.FillBySJJY(Me.DrabeDexDataSet6.SKJL, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        Me.SKJLTableAdapter1.Connection.Close()

        Me.SKJL2TableAdapter.Fill(Me.DrabeDexDataSet10.SKJL2)
        Me.SKJL2TableAdapter.Connection.Close()

        Me.SKJL1TableAdapter.Fill(Me.DrabeDexDataSet10.SKJL1)
        Me.SKJL1TableAdapter.Connection.Close()

        Me.SKJLTableAdapter.Fill(Me.DrabeDexDataSet10.SKJL)
        Me.SKJLTableAdapter.Connection.Close()

        ' From here on, an error in a fill or chart bind does not stop this handler; execution
        ' moves on to the next statement, and the last error is shown once all have run. The
        ' DateTimePicker2 handler has no such statement, so an error there ends that handler.
        On Error Resume Next
        If Me.ToolStripComboBox7.Text = "显示全部" Then
            Me.SKJL1TableAdapter.FillBySKFS(Me.DrabeDexDataSet10.SKJL1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJL1TableAdapter.Connection.Close()
        Else
            Me.SKJL1TableAdapter.FillBySKFSFL(Me.DrabeDexDataSet10.SKJL1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, Me.ToolStripComboBox7.Text)
            Me.SKJL1TableAdapter.Connection.Close()
        End If

        If Me.ToolStripComboBox3.Text = "显示全部" Then
            Me.SKJLTableAdapter.FillByEM(Me.DrabeDexDataSet10.SKJL, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJLTableAdapter.Connection.Close()
        Else
            Me.SKJLTableAdapter.FillByEMFL(Me.DrabeDexDataSet10.SKJL, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, Me.ToolStripComboBox3.Text)
            Me.SKJLTableAdapter.Connection.Close()
        End If
        If Me.ToolStripLabel11.Text = "显示全部" Then
            Me.SKJL2TableAdapter.FillByCus(Me.DrabeDexDataSet10.SKJL2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJL2TableAdapter.Connection.Close()
        Else
            Me.SKJL2TableAdapter.FillByCusFL(Me.DrabeDexDataSet10.SKJL2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, Me.ToolStripLabel11.Text)
            Me.SKJL2TableAdapter.Connection.Close()
        End If

        ' Under Resume Next the chart binds still run after a failed fill, so a chart may be bound
        ' to a table whose fill raised an error.
        Call LXTB()          ''分结果类型表/条形图
        Call JBRTB()         '收款汇总表/按经办人/条形图
        Call BMTB()  '按客户名称分条形图
        ' Err.Number is nonzero only if a statement after On Error Resume Next raised an error,
        ' and at most one message box appears however many failed.
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
    End Sub

    ''' <summary>
    ''' Runs the same sequence, keyed to the end date. Both date handlers read both pickers, so a
    ''' change to either one queries the full current range.
    ''' </summary>
    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        Me.SKJLTableAdapter1.FillBySJJY(Me.DrabeDexDataSet6.SKJL, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        Me.SKJLTableAdapter1.Connection.Close()

        Me.SKJL2TableAdapter.Fill(Me.DrabeDexDataSet10.SKJL2)
        Me.SKJL2TableAdapter.Connection.Close()

        Me.SKJL1TableAdapter.Fill(Me.DrabeDexDataSet10.SKJL1)
        Me.SKJL1TableAdapter.Connection.Close()

        Me.SKJLTableAdapter.Fill(Me.DrabeDexDataSet10.SKJL)
        Me.SKJLTableAdapter.Connection.Close()

        If Me.ToolStripComboBox7.Text = "显示全部" Then
            Me.SKJL1TableAdapter.FillBySKFS(Me.DrabeDexDataSet10.SKJL1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJL1TableAdapter.Connection.Close()
        Else
            Me.SKJL1TableAdapter.FillBySKFSFL(Me.DrabeDexDataSet10.SKJL1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, Me.ToolStripComboBox7.Text)
            Me.SKJL1TableAdapter.Connection.Close()
        End If

        If Me.ToolStripComboBox3.Text = "显示全部" Then
            Me.SKJLTableAdapter.FillByEM(Me.DrabeDexDataSet10.SKJL, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJLTableAdapter.Connection.Close()
        Else
            Me.SKJLTableAdapter.FillByEMFL(Me.DrabeDexDataSet10.SKJL, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, Me.ToolStripComboBox3.Text)
            Me.SKJLTableAdapter.Connection.Close()
        End If
        If Me.ToolStripLabel11.Text = "显示全部" Then
            Me.SKJL2TableAdapter.FillByCus(Me.DrabeDexDataSet10.SKJL2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJL2TableAdapter.Connection.Close()
        Else
            Me.SKJL2TableAdapter.FillByCusFL(Me.DrabeDexDataSet10.SKJL2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, Me.ToolStripLabel11.Text)
            Me.SKJL2TableAdapter.Connection.Close()
        End If

        Call LXTB()         ''分结果类型表/条形图
        Call JBRTB()          '收款汇总表/按经办人/条形图
        Call BMTB()   '按客户名称分条形图
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    ''' <summary>
    ''' Applies the same even/odd rule to DataGridView2. The colour is set per cell on each
    ''' formatting pass, so after a sort the rows are recoloured by their new positions.
    ''' </summary>
    Private Sub DataGridView2_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView2.CellFormatting
        ''单行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    ''' <summary>
    ''' The _1 and 1-suffixed methods carry the Handles clauses for CKD3DataGridView and
    ''' CKD2DataGridView, unlike the earlier same-named methods.
    ''' </summary>
    Private Sub CKD3DataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CKD3DataGridView.CellContentClick

    End Sub

    Private Sub CKD3DataGridView_CellFormatting1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CKD3DataGridView.CellFormatting
        ''单行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CKD2DataGridView_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CKD2DataGridView.CellContentClick

    End Sub

    Private Sub CKD2DataGridView_CellFormatting1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CKD2DataGridView.CellFormatting
        ''单行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Applies the same parity colouring to DataGridView1: even row indexes get AntiqueWhite and
    ''' odd ones PowderBlue.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ''单行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub
 
    Private Sub SKJL1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SKJL1DataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' Applies the same parity colouring to SKJL1DataGridView.
    ''' </summary>
    Private Sub SKJL1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles SKJL1DataGridView.CellFormatting
        ''单行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub CKDDataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CKDDataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Applies the same parity colouring to CKDDataGridView1.
    ''' </summary>
    Private Sub CKDDataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles CKDDataGridView1.CellFormatting
        ''单行变色
        If e.RowIndex Mod 2 = 0 Then
            e.CellStyle.BackColor = Color.AntiqueWhite
        Else
            e.CellStyle.BackColor = Color.PowderBlue
        End If
    End Sub

    Private Sub ToolStripComboBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This refills only the three summary tables, using the current filters and range. The charts
    ''' are rebound to them afterwards, and the receipt lists are not refilled.
    ''' </summary>
    Private Sub ToolStripButton5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Takes the filter texts as they stand. A value typed into ToolStripComboBox3 or
        ' ToolStripLabel11 reaches its query here, even though their TextChanged methods carry no
        ' Handles clause.
        If Me.ToolStripComboBox7.Text = "显示全部" Then
            Me.SKJL1TableAdapter.FillBySKFS(Me.DrabeDexDataSet10.SKJL1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJL1TableAdapter.Connection.Close()
        Else
            Me.SKJL1TableAdapter.FillBySKFSFL(Me.DrabeDexDataSet10.SKJL1, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, Me.ToolStripComboBox7.Text)
            Me.SKJL1TableAdapter.Connection.Close()
        End If

        If Me.ToolStripComboBox3.Text = "显示全部" Then
            Me.SKJLTableAdapter.FillByEM(Me.DrabeDexDataSet10.SKJL, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJLTableAdapter.Connection.Close()
        Else
            Me.SKJLTableAdapter.FillByEMFL(Me.DrabeDexDataSet10.SKJL, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, Me.ToolStripComboBox3.Text)
            Me.SKJLTableAdapter.Connection.Close()
        End If

        If Me.ToolStripLabel11.Text = "显示全部" Then
            Me.SKJL2TableAdapter.FillByCus(Me.DrabeDexDataSet10.SKJL2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
            Me.SKJL2TableAdapter.Connection.Close()
        Else
            Me.SKJL2TableAdapter.FillByCusFL(Me.DrabeDexDataSet10.SKJL2, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value, Me.ToolStripLabel11.Text)
            Me.SKJL2TableAdapter.Connection.Close()
        End If

        ' The three binds do not depend on each other, because each chart reads only its own
        ' BindingSource.
        Call LXTB()     ''分结果类型表/条形图
        Call JBRTB()    '收款汇总表/按经办人/条形图
        Call BMTB()     '按客户名称分条形图
    End Sub
End Class
