Imports drabeDex
Imports drabeDex.drabeDexDataSet3TableAdapters
Imports drabeDex.drabeDexDataSet4TableAdapters

''' <summary>
''' Purchasing: the enquiry, the supplier choice, the order and its arrival, the return
''' and the purchase summary, through the calls and adapters their forms use, against the SQL
''' Server stand-in. Each test keys its rows by a fresh number.
''' </summary>
Public Class PurchasingTests
    ''' <summary>
    ''' xUnit creates a new instance for every test, so TestServer.Use runs before each one.
    ''' </summary>
    Public Sub New()
        TestServer.Use()
    End Sub

    ''' <summary>
    ''' Prefix plus 10 hex digits of a new GUID, unique per call.
    ''' </summary>
    Private Shared Function NewBH(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function

    ''' <summary>frmCGXJA / frmCGXJM: the lines by the enquiry's number, the quoted price, a deletion.</summary>
    <Fact>
    Public Sub EnquiryStartsUnapprovedAndItsLinesArePricedAndDeleted()
        Dim bh = NewBH("XJ")
        ' AddCGXJ takes its dates as strings, so they are produced with CStr.
        Call New eCommDBCall().AddCGXJ(bh, CStr(New Date(2026, 12, 1)), "采购部", "CGSQ-1", CStr(New Date(2026, 12, 9)), "甲供应商", "张三", "", "")
        Call New eCommDBCall().AddCGXJNR(bh, "打印纸", "W001", "A4", "0", "5", "箱", "甲供应商", "")
        Call New eCommDBCall().AddCGXJNR(bh, "墨盒", "W002", "黑", "0", "2", "个", "甲供应商", "")

        Dim ds As New drabeDexDataSet3()
        Dim nr As New CGXJNRTableAdapter()
        Assert.Equal(2, nr.FillBy(ds.CGXJNR, bh))
        ' ShowCGXJNRByID is given the CGXJNRID of the W001 line, and the element at index 1 of its
        ' result is read as that line.
        Dim paper As CGXJNR = New eCommDBCall().ShowCGXJNRByID(ds.CGXJNR.Select("BM = 'W001'")(0)("CGXJNRID"))(1)
        ' Only the price and total change: 2.5 per box and 12.5 for the five boxes (2.5 × 5), both
        ' supplied here. The other fields are sent back as read.
        Call New eCommDBCall().ModifyCGXJNR(CStr(paper.ID), bh, paper.MC, paper.BM, paper.GLDD, paper.GuiG, "2.5", paper.ShuiL, "12.5", paper.Descri)
        Dim priced As CGXJNR = New eCommDBCall().ShowCGXJNRByID(paper.ID)(1)
        Assert.Equal(2.5D, CDec(priced.Price))
        Assert.Equal(12.5D, CDec(priced.ZongE))

        ' Deleting the W002 line by its ID leaves one of the two lines.
        Call New eCommDBCall().DeleteCGXJNR(CStr(ds.CGXJNR.Select("BM = 'W002'")(0)("CGXJNRID")))
        Assert.Equal(1, nr.FillBy(ds.CGXJNR, bh))

        ' The enquiry was never approved, so its head still reads 未审核 once trimmed.
        Dim head As CGXJD = New eCommDBCall().ShowCGXJByWN("select * from cgxjd where bh='" & bh & "'")(1)
        Assert.Equal("未审核", CStr(head.Status).Trim())
    End Sub

    ''' <summary>frmCGXJA / frmCGXJM / frmXJSH: text with an apostrophe is saved, priced, changed and approved as typed.</summary>
    <Fact>
    Public Sub EnquiryTextWithAnApostropheIsSavedAsTyped()
        Dim bh = NewBH("XJ")
        ' Apostrophes appear in the supplier, the description, the modified description and the
        ' approver. Each comes back unchanged through add, modify, approve and read.
        Call New eCommDBCall().AddCGXJ(bh, CStr(New Date(2026, 12, 1)), "采购部", "", CStr(New Date(2026, 12, 9)), "O'Neil Ltd", "张三", "", "O'Neil")
        Call New eCommDBCall().AddCGXJNR(bh, "Kid's paper", "W001", "A4", "0", "5", "箱", "O'Neil Ltd", "")
        Dim ds As New drabeDexDataSet3()
        Call New CGXJNRTableAdapter().FillBy(ds.CGXJNR, bh)
        Dim line As CGXJNR = New eCommDBCall().ShowCGXJNRByID(ds.CGXJNR.Rows(0)("CGXJNRID"))(1)
        Call New eCommDBCall().ModifyCGXJNR(CStr(line.ID), line.BH, line.MC, line.BM, line.GLDD, line.GuiG, "2.5", line.ShuiL, "12.5", line.Descri)
        Assert.Equal(2.5D, CDec(CType(New eCommDBCall().ShowCGXJNRByID(line.ID)(1), CGXJNR).Price))

        Dim head As CGXJD = New eCommDBCall().ShowCGXJByWN("select * from cgxjd where bh='" & bh & "'")(1)
        Call New eCommDBCall().ModifyCGXJ(CStr(head.ID), bh, CStr(head.DateOn), "采购部", "", CStr(head.DateOff), "O'Neil Ltd", "张三", "", "Mary's")
        Call New eCommDBCall().CGXJDSH(CStr(head.ID), "审核", "O'Brien")
        Dim saved As CGXJD = New eCommDBCall().ShowCGXJByID(head.ID)(1)
        Assert.Equal("O'Neil Ltd", CStr(saved.GYS))
        Assert.Equal("Mary's", CStr(saved.Descri))
        Assert.Equal("O'Brien", CStr(saved.SHR))
        Assert.Equal("审核", CStr(saved.Status))
    End Sub

    ''' <summary>frmGYSXZ lists the priced lines of approved enquiries only; frmGYSZB keeps the choice.</summary>
    <Fact>
    Public Sub ApprovedEnquiryLinesAreOfferedAndTheChosenSupplierIsApproved()
        Dim bh = NewBH("XJ")
        Call New eCommDBCall().AddCGXJ(bh, CStr(New Date(2026, 12, 1)), "采购部", "", CStr(New Date(2026, 12, 9)), "乙供应商", "张三", "", "")
        Call New eCommDBCall().AddCGXJNR(bh, "打印纸", "W001", "A4", "3", "4", "箱", "乙供应商", "")
        Dim ds As New drabeDexDataSet3()
        Dim offers As New drabeDexDataSet3TableAdapters.DataTable2TableAdapter()
        offers.Fill(ds.DataTable2)
        ' Before approval, the enquiry's line is not among the offers.
        Assert.DoesNotContain(ds.DataTable2.Rows.Cast(Of DataRow)(), Function(r) CStr(r("BH")) = bh)

        Dim head As CGXJD = New eCommDBCall().ShowCGXJByWN("select * from cgxjd where bh='" & bh & "'")(1)
        Call New eCommDBCall().CGXJDSH(CStr(head.ID), "审核", "李四")
        offers.Fill(ds.DataTable2)
        Dim offer = ds.DataTable2.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("BH")) = bh)
        ' The offer carries the price 3 given to AddCGXJNR.
        Assert.Equal(3D, CDec(offer("Price")))

        Dim xz As New GYSXZTableAdapter()
        Dim choice = NewBH("XD")
        ' A supplier choice under its own key refers to the enquiry's BH. After SH with the
        ' choice's ID, its Status reads 审核.
        xz.InsertQuery(choice, "", bh, "乙供应商", "W001", "打印纸", 3D, New Date(2026, 12, 2), 4D, "张三", "", "", "A4", "箱")
        xz.Fill(ds.GYSXZ)
        Dim id = CInt(ds.GYSXZ.Select("BH = '" & choice & "'")(0)("GYSXZID"))
        xz.SH("审核", "李四", id, id)
        xz.Fill(ds.GYSXZ)
        Assert.Equal("审核", CStr(ds.GYSXZ.Select("BH = '" & choice & "'")(0)("Status")).Trim())
    End Sub

    ''' <summary>frmCGSQM: 修改 saves the request it loaded by its number, under that request's ID.</summary>
    <Fact>
    Public Sub ModifiedRequestIsSavedUnderItsOwnId()
        Dim bh = NewBH("SQ")
        Call New eCommDBCall().AddCGSQ(bh, CStr(New Date(2026, 12, 1)), "办公用品", "一号库", "张三", "采购部", "")
        Dim head As CGSQ = New eCommDBCall().ShowCGSQByBH(bh)(1)
        ' ModifyCGSQ is given the ID read by BH; reading by BH again shows the change landed on
        ' that same row.
        Call New eCommDBCall().ModifyCGSQ(head.ID, CStr(head.DateOn), "办公用品", "一号库", "张三", "财务部", "加急")
        Dim saved As CGSQ = New eCommDBCall().ShowCGSQByBH(bh)(1)
        Assert.Equal("财务部", CStr(saved.BM))
        Assert.Equal("加急", CStr(saved.Descri))
    End Sub

    ''' <summary>frmCGDD approves the order (frmCGDDXZ then offers it); frmDHD's approval marks it 到货.</summary>
    <Fact>
    Public Sub ApprovedOrderIsOfferedForArrivalAndArrivalMarksIt()
        Dim bh = NewBH("DD")
        Dim dd As New CGDDTableAdapter()
        dd.InsertQuery(bh, New Date(2026, 12, 3), "办公用品", "一号库", "张三", "采购部", "甲供应商", "", "", "", "", New Date(2026, 12, 3), "", "", "", "", "", "", 24.5D, "", "", "")
        Dim ds As New drabeDexDataSet3()
        dd.FillBy(ds.CGDD, bh)
        ' SH approves by CGDDID, after which FillBySH lists the order. DH then sets Status by BH.
        dd.SH("审核", CInt(ds.CGDD.Rows(0)("CGDDID")))
        dd.FillBySH(ds.CGDD)
        Assert.Contains(ds.CGDD.Rows.Cast(Of DataRow)(), Function(r) CStr(r("BH")) = bh)

        dd.DH("到货", bh)
        dd.FillBy(ds.CGDD, bh)
        Assert.Equal("到货", CStr(ds.CGDD.Rows(0)("Status")).Trim())
    End Sub

    ''' <summary>frmCGTH saves the return through the CGTH adapter; frmTHNRA / frmTHNRM write its lines.</summary>
    <Fact>
    Public Sub ReturnNoteIsSavedAndItsLineIsAddedAndChanged()
        Dim bh = NewBH("TH")
        Dim ds3 As New drabeDexDataSet3()
        Dim th As New CGTHTableAdapter()
        ' A new CGTH row is saved through the adapter's Update, which counts the one insert.
        Dim r = ds3.CGTH.NewRow()
        r("BH") = bh
        r("MC") = "甲供应商"
        r("DateOn") = New Date(2026, 12, 5)
        r("Employee") = "张三"
        r("Status") = "未审核"
        ds3.CGTH.Rows.Add(r)
        Assert.Equal(1, th.Update(ds3.CGTH))
        th.Fill(ds3.CGTH)
        Assert.Equal("甲供应商", CStr(ds3.CGTH.Select("BH = '" & bh & "'")(0)("MC")))

        Dim ds4 As New drabeDexDataSet4()
        Dim nr As New THNRTableAdapter()
        nr.InsertQuery(bh, "W001", "打印纸", 1D, 2.5D, "A4", "箱")
        Assert.Equal(1, nr.FillByBH(ds4.THNR, bh))
        Dim id = CInt(ds4.THNR.Rows(0)("THNRID"))
        ' UpdateQuery addresses the line by THNRID and changes SL from 1 to 2.
        nr.UpdateQuery(bh, "W001", "打印纸", 2D, 2.5D, "A4", "箱", id)
        Assert.Equal(1, nr.FillByID(ds4.THNR, id))
        Assert.Equal(2D, CDec(ds4.THNR.Rows(0)("SL")))
    End Sub

    ''' <summary>frmCGHZB: one row per item with its order count and amount; padded values group together.</summary>
    <Fact>
    Public Sub PurchaseSummaryCountsOrdersAndAddsTheirAmountsPerItem()
        ' A padded and an unpadded 审核 must group together, and a DBNull price must count as zero.
        Dim orders As New DataTable()
        orders.Columns.Add("Status", GetType(String))
        orders.Columns.Add("Price", GetType(Decimal))
        orders.Rows.Add("审核      ", 24.5D)
        orders.Rows.Add("审核", 10D)
        orders.Rows.Add("到货", DBNull.Value)
        ' Worked example: 审核 collects two orders, with SL 2 and JE 24.5 + 10 = 34.5. 到货 has one
        ' order with JE 0, giving two groups in all.
        Dim t = frmCGHZB.SumBy(orders, "Status")
        Assert.Equal(2, t.Rows.Count)
        Dim approved = t.Select("XM = '审核'")(0)
        Assert.Equal(2, CInt(approved("SL")))
        Assert.Equal(34.5D, CDec(approved("JE")))
        Assert.Equal(0D, CDec(t.Select("XM = '到货'")(0)("JE")))
    End Sub
End Class
