''' <summary>
''' 付款汇总表: the payments (FKD) of the chosen dates summed on five tabs, each a grid and a column
''' chart, in the shape of frmCKHZB. Each tab groups by one column; its toolbar list narrows it
''' to one value ("显示全部" is no filter).
''' </summary>
Public Class frmFKHZB
    Private Sub frmFKHZB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = Date.Now.Year & "-" & Date.Now.Month & "-" & "1"
        DateTimePicker2.Value = Today

        Call LB(ToolStripComboBox1, New eCommDBCall().ShowGYS(), "MC")
        Call LB(ToolStripComboBox2, New eCommDBCall().ShowZHXX(), "MC")
        Call LB(ToolStripComboBox4, New eCommDBCall().ShowEmployee(), "EmployeeName")
        Call LB(ToolStripComboBox5, New eCommDBCall().ShowBM(), "MC")
        Call CX()
    End Sub

    ''' <summary>
    ''' Rebuilds a filter list: "显示全部" first, then the named property of each row of the list.
    ''' </summary>
    Public Sub LB(ByVal cb As ToolStripComboBox, ByVal col As Collection, ByVal sMC As String)
        cb.Items.Clear()
        cb.Items.Add("显示全部")
        For Each item As Object In col
            cb.Items.Add(CallByName(item, sMC, CallType.Get))
        Next
        cb.Text = "显示全部"
    End Sub

    ''' <summary>
    ''' Refills every tab for the dates and filters, then binds each chart to its rows. Each grid is
    ''' bound again after the fill: left bound, it showed its new rows with empty cells.
    ''' </summary>
    Public Sub CX()
        Me.BindingSource1.DataSource = HZ("GYS", Me.ToolStripComboBox1.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        Me.DataGridView1.DataSource = Nothing
        Me.DataGridView1.DataSource = Me.BindingSource1
        Me.Chart1.Series("付款金额").ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Me.Chart1.Series("付款金额").Points.DataBindXY(Me.BindingSource1, "GYS", Me.BindingSource1, "JE")
        Me.BindingSource2.DataSource = HZ("ZH", Me.ToolStripComboBox2.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        Me.DataGridView2.DataSource = Nothing
        Me.DataGridView2.DataSource = Me.BindingSource2
        Me.Chart2.Series("付款金额").ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Me.Chart2.Series("付款金额").Points.DataBindXY(Me.BindingSource2, "ZH", Me.BindingSource2, "JE")
        Me.BindingSource3.DataSource = HZ("Status", Me.ToolStripComboBox3.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        Me.DataGridView3.DataSource = Nothing
        Me.DataGridView3.DataSource = Me.BindingSource3
        Me.Chart3.Series("付款金额").ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Me.Chart3.Series("付款金额").Points.DataBindXY(Me.BindingSource3, "Status", Me.BindingSource3, "JE")
        Me.BindingSource4.DataSource = HZ("JBR", Me.ToolStripComboBox4.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        Me.DataGridView4.DataSource = Nothing
        Me.DataGridView4.DataSource = Me.BindingSource4
        Me.Chart4.Series("付款金额").ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Me.Chart4.Series("付款金额").Points.DataBindXY(Me.BindingSource4, "JBR", Me.BindingSource4, "JE")
        Me.BindingSource5.DataSource = HZ("BM", Me.ToolStripComboBox5.Text, Me.DateTimePicker1.Value, Me.DateTimePicker2.Value)
        Me.DataGridView5.DataSource = Nothing
        Me.DataGridView5.DataSource = Me.BindingSource5
        Me.Chart5.Series("付款金额").ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Column
        Me.Chart5.Series("付款金额").Points.DataBindXY(Me.BindingSource5, "BM", Me.BindingSource5, "JE")
    End Sub

    ''' <summary>
    ''' The FKD rows dated from dQ to dZ grouped by the column sLie (one of the tabs' own
    ''' column names, never typed text), narrowed to sFL unless it is "显示全部".
    ''' </summary>
    Friend Shared Function HZ(ByVal sLie As String, ByVal sFL As String, ByVal dQ As Date, ByVal dZ As Date) As DataTable
        Dim sSQL As String = "SELECT " & sLie & ", COUNT(FKDID) AS FKDID, SUM(SFJE) AS JE FROM FKD WHERE (DateOn >= @DateOn) AND (DateOn <= @DateOn1)"
        If sFL <> "显示全部" Then sSQL = sSQL & " AND (" & sLie & " = @FL)"
        sSQL = sSQL & " GROUP BY " & sLie
        Dim da As New SqlClient.SqlDataAdapter(sSQL, My.Settings.drabeDexConnectionString)
        da.SelectCommand.Parameters.Add("@DateOn", SqlDbType.SmallDateTime).Value = dQ
        da.SelectCommand.Parameters.Add("@DateOn1", SqlDbType.SmallDateTime).Value = dZ
        da.SelectCommand.Parameters.Add("@FL", SqlDbType.NVarChar, 50).Value = sFL
        Dim dt As New DataTable(sLie)
        da.Fill(dt)
        da.SelectCommand.Connection.Close()
        Return dt
    End Function

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Call CX()
    End Sub

    ''' <summary>
    ''' Prints the grid of the tab shown.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim dgv As DataGridView = CType(TabControl1.SelectedTab.Controls(0), SplitContainer).Panel1.Controls(0)
        Me.DgVprint1.MainTitle = "付款汇总表--" & TabControl1.SelectedTab.Text
        Me.DgVprint1.Print(dgv, False)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub
End Class
