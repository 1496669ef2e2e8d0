Imports System.Data.SqlClient
Imports drabeDex
Imports drabeDex.drabeDexDataSet3TableAdapters

''' <summary>
''' drabeDexDataSet3 (purchasing and stock) and drabeDexDataSet8 (frmHWHZ's purchase summaries)
''' through their TableAdapters against the SQL Server stand-in. Each test keys its rows by a
''' fresh number, so tests sharing one database do not see each other's rows.
''' </summary>
Public Class PurchasingStockDataSetTests
    ''' <summary>
    ''' Builds a per-test key from the prefix plus the first 10 hex digits of a new GUID, so "KZ"
    ''' gives a 12-character value that other tests sharing the database will not reuse.
    ''' </summary>
    Private Shared Function NewBH(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function

    ''' <summary>
    ''' True when some row's column, trimmed, equals value. Rows holding DBNull in that column are
    ''' skipped rather than cast, and a space-padded stored value still matches.
    ''' </summary>
    Private Shared Function Has(table As DataTable, column As String, value As String) As Boolean
        Return table.Rows.Cast(Of DataRow)().Any(Function(r) Not r.IsNull(column) AndAlso CStr(r(column)).Trim() = value)
    End Function

    ''' <summary>
    ''' Two rows are inserted directly, then the DataSet edits one, deletes one and adds one.
    ''' UpdateAll must send all three changes (1 + 1 + 1 = 3), accept them and give the added row
    ''' the server's KCZID.
    ''' </summary>
    <Fact>
    Public Sub KCZ_UpdateAllWritesNewChangedAndDeletedRows()
        TestServer.Use()
        Dim bh = NewBH("KZ")
        Dim kcz As New KCZTableAdapter()
        kcz.InsertQuery(bh, New Date(2024, 3, 1), "入库", "一号库", "", "张三", "采购部", "甲")
        kcz.InsertQuery(bh, New Date(2024, 3, 2), "入库", "一号库", "", "张三", "采购部", "乙")
        Dim ds As New drabeDexDataSet3()
        Assert.Equal(2, kcz.FillByBH(ds.KCZ, bh))

        ' Sorting by DateOn makes rows(0) the first inserted row and rows(1) the second, whatever
        ' order FillByBH returned them in.
        Dim rows = ds.KCZ.Select("", "DateOn")
        rows(0)("Descri") = "甲改"
        rows(1).Delete()
        Dim added = ds.KCZ.NewRow()
        added("BH") = bh
        added("DateOn") = New Date(2024, 3, 3)
        added("LX") = "出库"
        added("Descri") = "丙"
        ds.KCZ.Rows.Add(added)
        Dim tam As New TableAdapterManager() With {.KCZTableAdapter = kcz}
        Assert.Equal(3, tam.UpdateAll(ds))
        ' Once UpdateAll succeeds, the changes have been accepted, so nothing is pending and the
        ' added row holds a positive key.
        Assert.False(ds.HasChanges())
        Assert.True(CInt(added("KCZID")) > 0)

        Dim check As New drabeDexDataSet3()
        kcz.FillByBH(check.KCZ, bh)
        ' The comparison is ordered: the refetch lists 丙 before 甲改, and the deleted 乙 row is
        ' absent.
        Assert.Equal({"丙", "甲改"}, check.KCZ.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Descri"))).ToArray())
        ' The key written back into the added row is the same one the database holds for it.
        Assert.Equal(added("KCZID"), check.KCZ.Select("Descri = '丙'")(0)("KCZID"))
    End Sub

    ''' <summary>
    ''' Two DataSets load the same row. After the first saves a JBR change, the second's original
    ''' values no longer match the database, so its UpdateAll raises DBConcurrencyException and the
    ''' first save's value stays.
    ''' </summary>
    <Fact>
    Public Sub KCZ_ChangeOfARowChangedMeanwhileIsRefused()
        TestServer.Use()
        Dim bh = NewBH("KC")
        Dim kcz As New KCZTableAdapter()
        kcz.InsertQuery(bh, New Date(2024, 4, 1), "入库", "一号库", "", "张三", "采购部", "")
        Dim first As New drabeDexDataSet3(), second As New drabeDexDataSet3()
        kcz.FillByBH(first.KCZ, bh)
        kcz.FillByBH(second.KCZ, bh)
        Dim tam As New TableAdapterManager() With {.KCZTableAdapter = kcz}
        first.KCZ.Rows(0)("JBR") = "李四"
        Assert.Equal(1, tam.UpdateAll(first))

        second.KCZ.Rows(0)("JBR") = "王五"
        Assert.Throws(Of DBConcurrencyException)(Function() tam.UpdateAll(second))
        ' Refilling replaces the stale row and shows the value the first save wrote.
        kcz.FillByBH(second.KCZ, bh)
        Assert.Equal("李四", second.KCZ.Rows(0)("JBR"))
    End Sub

    ''' <summary>
    ''' Every text column is built from the unique key, so each column fill can expect exactly one
    ''' row. The date fills use Has instead, because other rows may share the day.
    ''' </summary>
    <Fact>
    Public Sub KCZ_QueriesSelectByTheirColumnAndDate()
        TestServer.Use()
        Dim bh = NewBH("KQ")
        Dim day As New Date(1999, 7, 13)
        Dim kcz As New KCZTableAdapter()
        kcz.InsertQuery(bh, day, bh & "L", bh & "C", "", bh & "J", bh & "B", "")
        Dim t As New drabeDexDataSet3.KCZDataTable()
        ' Each lambda selects by one column's unique value and must count one row carrying the
        ' key.
        For Each fill As Func(Of Integer) In {Function() kcz.FillByBH(t, bh), Function() kcz.FillByLX(t, bh & "L"),
                                             Function() kcz.FillByCK(t, bh & "C"), Function() kcz.FillByJBR(t, bh & "J"),
                                             Function() kcz.FillByBM(t, bh & "B")}
            Assert.Equal(1, fill())
            Assert.Equal(bh, t.Rows(0)("BH"))
        Next
        ' On the row's own day, FillBySJ, FillBySJDD and FillBySJXD include it while FillBySJD and
        ' FillBySJX exclude it. This separates the inclusive bounds from the strict ones.
        kcz.FillBySJ(t, day) : Assert.True(Has(t, "BH", bh))
        kcz.FillBySJDD(t, day) : Assert.True(Has(t, "BH", bh))
        kcz.FillBySJXD(t, day) : Assert.True(Has(t, "BH", bh))
        kcz.FillBySJD(t, day) : Assert.False(Has(t, "BH", bh))
        kcz.FillBySJX(t, day) : Assert.False(Has(t, "BH", bh))

        ' DeleteQuery removes by BH, so the following FillByBH counts zero.
        kcz.DeleteQuery(bh)
        Assert.Equal(0, kcz.FillByBH(t, bh))
    End Sub

    ''' <summary>
    ''' A KCZNR line and a DQKC row share one slip number and are removed by it. The stock JE of -10
    ''' is 2.5 × -4 as passed in, and the insert stores it as given.
    ''' </summary>
    <Fact>
    Public Sub StockPostingLinesAreWrittenAndRemovedBySlipNumber()
        TestServer.Use()
        Dim bh = NewBH("CK")
        Dim kcznr As New KCZNRTableAdapter(), dqkc As New DQKCTableAdapter()
        kcznr.InsertQuery(bh, "HW01", "复印机", -4D, 2.5D, "A4", "台", "出库")
        dqkc.InsertQuery(bh, "HW01", 2.5D, -4, -10D, New Date(2024, 5, 6), "一号库")
        Dim ds As New drabeDexDataSet3()
        Assert.Equal(1, kcznr.FillByBH(ds.KCZNR, bh))
        Assert.Equal(-4D, CDec(ds.KCZNR.Rows(0)("SL")))
        Assert.Equal("出库", ds.KCZNR.Rows(0)("Descrit"))
        ' DQKC is loaded whole and filtered locally by BH; Single demands exactly one row for the
        ' key.
        dqkc.Fill(ds.DQKC)
        Dim stock = ds.DQKC.Select("BH = '" & bh & "'")
        Assert.Equal(-10D, CDec(stock.Single()("JE")))

        kcznr.DeleteQuery(bh)
        dqkc.DeleteQuery(bh)
        Assert.Equal(0, kcznr.FillByBH(ds.KCZNR, bh))
        dqkc.Fill(ds.DQKC)
        Assert.False(Has(ds.DQKC, "BH", bh))
    End Sub

    ''' <summary>
    ''' Both line tables are keyed by the slip number. CGDDNR is cleared with DeleteQueryBH, while
    ''' DHDNR first loses one line by its own ID and then the rest through DeleteQueryByDHD.
    ''' </summary>
    <Fact>
    Public Sub OrderAndDeliveryLinesFollowTheirSlip()
        TestServer.Use()
        Dim bh = NewBH("DD")
        Dim cgddnr As New CGDDNRTableAdapter(), dhdnr As New DHDNRTableAdapter()
        Dim ds As New drabeDexDataSet3()
        cgddnr.InsertQuery(bh, "HW01", "复印机", 2D, 1500D, "A3", "台", "GYSXZ-1")
        Assert.Equal(1, cgddnr.FillByBH(ds.CGDDNR, bh))
        ' The last InsertQuery argument lands in Descri.
        Assert.Equal("GYSXZ-1", ds.CGDDNR.Rows(0)("Descri"))
        cgddnr.DeleteQueryBH(bh)
        Assert.Equal(0, cgddnr.FillByBH(ds.CGDDNR, bh))

        dhdnr.InsertQuery(bh, "HW01", "复印机", 2D, 1500D, "A3", "台", "")
        dhdnr.InsertQuery(bh, "HW02", "碳粉", 5D, 80D, "", "盒", "")
        Assert.Equal(2, dhdnr.FillByBH(ds.DHDNR, bh))
        ' Deleting by DHDNRID removes only the HW02 line, so one of the two lines remains.
        dhdnr.DeleteQuery(CInt(ds.DHDNR.Select("BM = 'HW02'")(0)("DHDNRID")))
        Assert.Equal(1, dhdnr.FillByBH(ds.DHDNR, bh))
        dhdnr.DeleteQueryByDHD(bh)
        Assert.Equal(0, dhdnr.FillByBH(ds.DHDNR, bh))
    End Sub

    ''' <summary>
    ''' For a row dated one day, the date fills show the bound directions. FillBySJD with the day
    ''' before and FillBySJX with the day after include it. FillBySJDD with the day after and
    ''' FillBySJXD with the day before exclude it.
    ''' </summary>
    <Fact>
    Public Sub RKD_ApprovalEditAndDelete()
        TestServer.Use()
        Dim bh = NewBH("RK")
        Dim rkd As New RKDTableAdapter()
        Dim t As New drabeDexDataSet3.RKDDataTable()
        rkd.InsertQuery(bh, New Date(1999, 8, 2), bh & "L", bh & "C", bh & "G", bh & "J", bh & "B", "备注", "DHD-1")
        Assert.Equal(1, rkd.FillByBH(t, bh))
        Dim id = CInt(t.Rows(0)("RKDID"))
        ' The final InsertQuery argument is stored in DHD.
        Assert.Equal("DHD-1", t.Rows(0)("DHD"))
        For Each fill As Func(Of Integer) In {Function() rkd.FillByLX(t, bh & "L"), Function() rkd.FillByCK(t, bh & "C"),
                                             Function() rkd.FillByGYS(t, bh & "G"), Function() rkd.FillByJBR(t, bh & "J"),
                                             Function() rkd.FillByBM(t, bh & "B")}
            Assert.Equal(1, fill())
        Next
        rkd.FillBySJ(t, New Date(1999, 8, 2)) : Assert.True(Has(t, "BH", bh))
        rkd.FillBySJD(t, New Date(1999, 8, 1)) : Assert.True(Has(t, "BH", bh))
        rkd.FillBySJDD(t, New Date(1999, 8, 3)) : Assert.False(Has(t, "BH", bh))
        rkd.FillBySJX(t, New Date(1999, 8, 3)) : Assert.True(Has(t, "BH", bh))
        rkd.FillBySJXD(t, New Date(1999, 8, 1)) : Assert.False(Has(t, "BH", bh))

        ' SH receives the row's ID twice. Afterwards Status holds the passed value, so
        ' FillBySTATUS finds the row.
        rkd.SH("审核", id, id)
        rkd.FillBySTATUS(t, "审核") : Assert.True(Has(t, "BH", bh))
        ' UpdateQuery rewrites the editable columns by ID but leaves Status alone, as the approval
        ' surviving the edit shows.
        rkd.UpdateQuery(bh, New Date(1999, 8, 2), "入库", "二号库", "新供应商", "李四", "采购部", "改", id, id)
        rkd.FillByBH(t, bh)
        Assert.Equal("二号库", t.Rows(0)("CK"))
        Assert.Equal("审核", t.Rows(0)("Status"))
        rkd.DeleteQuery(id)
        Assert.Equal(0, rkd.FillByBH(t, bh))
    End Sub

    ''' <summary>
    ''' Follows one payable bill through lookups, approval, a status change and an edit. It ends
    ''' with three kinds of deletion: by linked order number, by BH and by YFDID.
    ''' </summary>
    <Fact>
    Public Sub YFD_PayableBillLifecycle()
        TestServer.Use()
        Dim bh = NewBH("YF"), cgdh = NewBH("CG"), gys = NewBH("GY")
        Dim yfd As New YFDTableAdapter()
        Dim t As New drabeDexDataSet3.YFDDataTable()
        yfd.InsertQuery(bh, "采购付款", New Date(2024, 6, 1), gys, "王", "123", "现金", New Date(2024, 7, 1), "是", "普通",
                        "转账", bh & "J", bh & "B", "", 100.5D, cgdh)
        Assert.Equal(1, yfd.FillByBH(t, bh))
        Dim id = CInt(t.Rows(0)("YFDID"))
        Assert.Equal(1, yfd.FillByDYDD(t, cgdh))
        Assert.Equal(1, yfd.FillByGYS(t, gys))
        Assert.Equal(1, yfd.FillByJBR(t, bh & "J"))
        Assert.Equal(1, yfd.FillByBM(t, bh & "B"))
        ' Only approved bills are offered for payment and shown by the CX lookups.
        Assert.Equal(0, yfd.FillByFKD(t, gys))
        Assert.Equal(0, yfd.FillByBHCX(t, bh))
        ' Approval makes the bill visible to FillBySH, FillByFKD and every CX lookup, each
        ' counting exactly one row for its unique value.
        yfd.SH("审核", id, id)
        yfd.FillBySH(t) : Assert.True(Has(t, "BH", bh))
        Assert.Equal(1, yfd.FillByFKD(t, gys))
        For Each fill As Func(Of Integer) In {Function() yfd.FillByBHCX(t, bh), Function() yfd.FillByCGDDCX(t, cgdh),
                                             Function() yfd.FillByGYSCX(t, gys), Function() yfd.FillByJBRCX(t, bh & "J"),
                                             Function() yfd.FillByBMCX(t, bh & "B")}
            Assert.Equal(1, fill())
        Next
        ' ZTZH sets Status by BH. Once it reads 待付, the bill drops out of FillByFKD, so that query
        ' depends on the current Status.
        yfd.ZTZH("待付", bh)
        Assert.Equal(0, yfd.FillByFKD(t, gys))
        Assert.Equal(1, yfd.FillBySTATUS(t, "待付"))

        ' The update takes no order number, yet CGDH keeps its value, so DeleteQueryGLDD can still
        ' find the bill through it.
        yfd.UpdateQuery(bh, "采购付款", New Date(2024, 6, 1), gys, "王", "123", "现金", New Date(2024, 7, 1), "是", "普通",
                        "转账", bh & "J", bh & "B", "改", 200D, id, id)
        yfd.FillByBH(t, bh)
        Assert.Equal(200D, CDec(t.Rows(0)("Price")))
        Assert.Equal(cgdh, t.Rows(0)("CGDH"))
        yfd.DeleteQueryGLDD(cgdh)
        Assert.Equal(0, yfd.FillByBH(t, bh))

        ' A minimal bill with blank text and no order number is inserted twice: first to test
        ' DeleteQueryBH, then DeleteQuery by YFDID.
        yfd.InsertQuery(bh, "押金", Today, gys, "", "", "", Today, "", "", "", "", "", "", 1D, "")
        yfd.DeleteQueryBH(bh)
        Assert.Equal(0, yfd.FillByBH(t, bh))
        yfd.InsertQuery(bh, "押金", Today, gys, "", "", "", Today, "", "", "", "", "", "", 1D, "")
        yfd.FillByBH(t, bh)
        yfd.DeleteQuery(CInt(t.Rows(0)("YFDID")))
        Assert.Equal(0, yfd.FillByBH(t, bh))
    End Sub

    ''' <summary>
    ''' Rows for four tables are built in one DataSet and saved by one UpdateAll, one insert per
    ''' table for 4 in all. Only the request starts approved.
    ''' </summary>
    <Fact>
    Public Sub InquiryTablesSelectApprovedRequestsAndQuotes()
        TestServer.Use()
        Dim sq = NewBH("SQ"), xj = NewBH("XJ"), gys = NewBH("GY")
        Dim ds As New drabeDexDataSet3()
        Dim sqRow = ds.CGSQ.NewRow() : sqRow("BH") = sq : sqRow("Status") = "审核" : ds.CGSQ.Rows.Add(sqRow)
        Dim sqnr = ds.CGSQNR.NewRow() : sqnr("BH") = sq : sqnr("BM") = "HW01" : sqnr("SL") = 3D : ds.CGSQNR.Rows.Add(sqnr)
        Dim xjd = ds.CGXJD.NewRow() : xjd("BH") = xj : xjd("Status") = "未审核" : xjd("Employee") = "张三" : ds.CGXJD.Rows.Add(xjd)
        Dim xjnr = ds.CGXJNR.NewRow() : xjnr("BH") = xj : xjnr("GYS") = gys : xjnr("MC") = "复印机" : xjnr("Price") = 99D
        ds.CGXJNR.Rows.Add(xjnr)
        Dim cgsq As New CGSQTableAdapter(), cgsqnr As New CGSQNRTableAdapter(), cgxjd As New CGXJDTableAdapter(),
            cgxjnr As New CGXJNRTableAdapter()
        Dim tam As New TableAdapterManager() With {.CGSQTableAdapter = cgsq, .CGSQNRTableAdapter = cgsqnr,
                                                   .CGXJDTableAdapter = cgxjd, .CGXJNRTableAdapter = cgxjnr}
        Assert.Equal(4, tam.UpdateAll(ds))

        Dim check As New drabeDexDataSet3()
        cgsq.FillBySH(check.CGSQ) : Assert.True(Has(check.CGSQ, "BH", sq))
        Assert.Equal(1, cgsqnr.FillBH(check.CGSQNR, sq))
        Assert.Equal(1, cgxjnr.FillBy(check.CGXJNR, xj))
        Dim quotes As New DataTable2TableAdapter(), picks As New DataTable1TableAdapter()
        ' While its CGXJD head reads 未审核, the quote is absent from DataTable2. After UpdateQuery
        ' sets the head to 审核 by BH, exactly one row appears, carrying the head's BH and Employee.
        quotes.Fill(check.DataTable2) : Assert.False(Has(check.DataTable2, "GYS", gys))
        cgxjd.UpdateQuery("审核", xj)
        quotes.Fill(check.DataTable2)
        Dim quote = check.DataTable2.Select("GYS = '" & gys & "'").Single()
        Assert.Equal(xj, quote("BH"))
        Assert.Equal("张三", quote("Employee"))
        ' DataTable1's FillBy also lists the quoted supplier once the head is approved.
        picks.FillBy(check.DataTable1) : Assert.True(Has(check.DataTable1, "GYS", gys))
    End Sub

    ''' <summary>
    ''' XJDYDD links an enquiry to a request number, LSXJNR groups its lines, and GYSXZ1 lists
    ''' suppliers drawn only from approved choices.
    ''' </summary>
    <Fact>
    Public Sub InquiryWorkListsLinkAndGroup()
        TestServer.Use()
        Dim xj = NewBH("XJ"), gys = NewBH("GY")
        Dim ds As New drabeDexDataSet3()
        Dim xjdydd As New XJDYDDTableAdapter()
        xjdydd.Insert(xj, "SQ-1")
        Assert.Equal(1, xjdydd.FillByBH(ds.XJDYDD, xj))
        Assert.Equal("SQ-1", ds.XJDYDD.Rows(0)("DD"))
        xjdydd.DeleteQueryBH(xj)
        Assert.Equal(0, xjdydd.FillByBH(ds.XJDYDD, xj))

        Dim lsxjnr As New LSXJNRTableAdapter()
        lsxjnr.InsertQuery(xj, "复印机", "A3", "台", 2D)
        lsxjnr.InsertQuery(xj, "复印机", "A3", "台", 3D)
        lsxjnr.FillByGroup(ds.LSXJNR)
        ' FillByGroup adds the two lines of the same item, 2 + 3 = 5. The key is looked up in BM
        ' because the first InsertQuery argument feeds that column.
        Assert.Equal(5D, CDec(ds.LSXJNR.Select("BM = '" & xj & "'").Single()("SL")))
        ' DeleteQuery takes no key and empties the table, so Fill counts zero rows.
        lsxjnr.DeleteQuery()
        lsxjnr.Fill(ds.LSXJNR)
        Assert.Equal(0, ds.LSXJNR.Rows.Count)

        Dim gysxz As New GYSXZTableAdapter()
        Dim row = ds.GYSXZ.NewRow() : row("BH") = xj : row("GYS") = gys : row("Status") = "审核" : ds.GYSXZ.Rows.Add(row)
        Dim other = ds.GYSXZ.NewRow() : other("BH") = xj : other("GYS") = gys & "X" : other("Status") = "未审核"
        ds.GYSXZ.Rows.Add(other)
        ' Two choices for one enquiry are saved, one approved and one not. FillDis keeps only the
        ' approved supplier.
        Assert.Equal(2, New TableAdapterManager() With {.GYSXZTableAdapter = gysxz}.UpdateAll(ds))
        Dim suppliers As New GYSXZ1TableAdapter()
        suppliers.FillDis(ds.GYSXZ1)
        Assert.True(Has(ds.GYSXZ1, "GYS", gys))
        Assert.False(Has(ds.GYSXZ1, "GYS", gys & "X"))
    End Sub

    ''' <summary>
    ''' Three orders share one item and status; two fall inside the date range and one after it.
    ''' Every summary must therefore add only the first two orders' lines.
    ''' </summary>
    <Fact>
    Public Sub DataSet8_SummariesAddUpOrderLinesInTheDateRange()
        TestServer.Use()
        Dim a = NewBH("HA"), b = NewBH("HB"), late = NewBH("HC"), bm = NewBH("HW")
        ' The CPLX check below expects bm & "类", and only this HWXX row, written directly through
        ' ADO.NET, supplies that value.
        Using cn As New SqlConnection(drabeDex.My.MySettings.Default.drabeDexConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("INSERT INTO HWXX (BH, CPLX) VALUES (@BH, @CPLX)", cn)
            cmd.Parameters.AddWithValue("@BH", bm)
            cmd.Parameters.AddWithValue("@CPLX", bm & "类")
            cmd.ExecuteNonQuery()
        End Using
        Dim ds3 As New drabeDexDataSet3()
        For Each o In {(a, New Date(1998, 2, 3), "甲"), (b, New Date(1998, 2, 20), "甲"), (late, New Date(1998, 4, 1), "甲")}
            Dim order = ds3.CGDD.NewRow()
            ' Status gets the first 10 characters of bm, and the ZT checks look for that same
            ' 10-character value.
            order("BH") = o.Item1 : order("DateOn") = o.Item2 : order("Status") = bm.Substring(0, 10)
            order("Employee") = bm & o.Item3 : order("BM") = bm
            ds3.CGDD.Rows.Add(order)
        Next
        Dim lines As New CGDDNRTableAdapter()
        lines.InsertQuery(a, bm, bm & "名", 2D, 10D, bm & "规", "台", "")
        lines.InsertQuery(b, bm, bm & "名", 3D, 20D, bm & "规", "台", "")
        lines.InsertQuery(late, bm, bm & "名", 100D, 1D, bm & "规", "台", "")
        ' The lines were already inserted through InsertQuery; this UpdateAll inserts the three
        ' order heads, hence 3.
        Assert.Equal(3, New TableAdapterManager() With {.CGDDTableAdapter = New CGDDTableAdapter()}.UpdateAll(ds3))

        Dim d1 As New Date(1998, 2, 1), d2 As New Date(1998, 2, 28)
        Dim ds8 As New drabeDexDataSet8()
        ' Each tuple holds the summary table, its grouping column and the key this test's rows
        ' group under. It also holds a fill over all groups and a fill restricted to that key.
        Dim checks As New List(Of Tuple(Of DataTable, String, String, Func(Of Integer), Func(Of Integer)))
        Dim zt As New drabeDexDataSet8TableAdapters.CGDDTableAdapter(), jbr As New drabeDexDataSet8TableAdapters.CGDD1TableAdapter(),
            dept As New drabeDexDataSet8TableAdapters.CGDD2TableAdapter(), lx As New drabeDexDataSet8TableAdapters.CGDDNRTableAdapter(),
            mc As New drabeDexDataSet8TableAdapters.CGDDNR1TableAdapter(), gg As New drabeDexDataSet8TableAdapters.CGDDNR2TableAdapter()
        checks.Add(Tuple.Create(Of DataTable, String, String, Func(Of Integer), Func(Of Integer))(ds8.CGDD, "Status", bm.Substring(0, 10),
            Function() zt.FillZT(ds8.CGDD, d1, d2), Function() zt.FillByZT(ds8.CGDD, d1, d2, bm.Substring(0, 10))))
        checks.Add(Tuple.Create(Of DataTable, String, String, Func(Of Integer), Func(Of Integer))(ds8.CGDD1, "Employee", bm & "甲",
            Function() jbr.FillJBR(ds8.CGDD1, d1, d2), Function() jbr.FillByJBR(ds8.CGDD1, d1, d2, bm & "甲")))
        checks.Add(Tuple.Create(Of DataTable, String, String, Func(Of Integer), Func(Of Integer))(ds8.CGDD2, "BM", bm,
            Function() dept.FillBM(ds8.CGDD2, d1, d2), Function() dept.FillByBM(ds8.CGDD2, d1, d2, bm)))
        checks.Add(Tuple.Create(Of DataTable, String, String, Func(Of Integer), Func(Of Integer))(ds8.CGDDNR, "CPLX", bm & "类",
            Function() lx.FillLX(ds8.CGDDNR, d1, d2), Function() lx.FillByLXFL(ds8.CGDDNR, d1, d2, bm & "类")))
        checks.Add(Tuple.Create(Of DataTable, String, String, Func(Of Integer), Func(Of Integer))(ds8.CGDDNR1, "MC", bm & "名",
            Function() mc.FillMC(ds8.CGDDNR1, d1, d2), Function() mc.FillByMC(ds8.CGDDNR1, d1, d2, bm & "名")))
        checks.Add(Tuple.Create(Of DataTable, String, String, Func(Of Integer), Func(Of Integer))(ds8.CGDDNR2, "GuiG", bm & "规",
            Function() gg.FillGG(ds8.CGDDNR2, d1, d2), Function() gg.FillByGG(ds8.CGDDNR2, d1, d2, bm & "规")))
        For Each c In checks
            ' Both fills must yield one group for the key, with SL 2 + 3 = 5 and Price 2 × 10 + 3
            ' × 20 = 80. The later order's 100 × 1 would show if the range leaked.
            For Each fill In {c.Item4, c.Item5}
                fill.Invoke()
                Dim sum = c.Item1.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r(c.Item2)).Trim() = c.Item3)
                Assert.Equal(5D, CDec(sum("SL")))
                Assert.Equal(80D, CDec(sum("Price")))
            Next
            ' The restricted fill returns only the requested group, a single row.
            Assert.Equal(1, c.Item5.Invoke())
        Next
    End Sub
End Class
