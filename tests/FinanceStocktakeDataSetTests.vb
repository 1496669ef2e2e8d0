Imports System.Data.SqlClient
Imports drabeDex
Imports DS4 = drabeDex.drabeDexDataSet4TableAdapters
Imports DS5 = drabeDex.drabeDexDataSet5TableAdapters
Imports DS10 = drabeDex.drabeDexDataSet10TableAdapters

''' <summary>
''' drabeDexDataSet4, drabeDexDataSet5 and drabeDexDataSet10 through their TableAdapters against
''' the SQL Server stand-in. Every test writes rows under a fresh tag so that runs do not see
''' each other's rows.
''' </summary>
Public Class FinanceStocktakeDataSetTests
    ''' <summary>
    ''' "T9" plus 12 hex digits from a new GUID gives a 14-character tag, used as BH, name or
    ''' account so that fills by tag see only this test's rows.
    ''' </summary>
    Private Shared Function NewTag() As String
        Return "T9" & Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    ''' <summary>
    ''' The Random is seeded from a GUID's hash, so calls made in quick succession still differ. The
    ''' offset of 0 to 14999 days from 2030-01-01 spreads dates over about 41 years, which makes
    ''' date-range fills unlikely to pick up rows from other tests.
    ''' </summary>
    Private Shared Function SomeDay() As Date
        Return New Date(2030, 1, 1).AddDays(New Random(Guid.NewGuid().GetHashCode()).Next(0, 15000))
    End Function

    ''' <summary>Setup rows for tables whose writers are not part of these DataSets.</summary>
    Private Shared Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        ' Each call opens its own connection from the application's connection string, and Using
        ' closes it even when the command throws.
        Using cn As New SqlConnection(drabeDex.My.MySettings.Default.drabeDexConnectionString)
            cn.Open()
            Using cmd As New SqlCommand(sql, cn)
                ' The values bind to @p0, @p1 and so on in order, so the SQL text must use exactly
                ' those names.
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub DataSet4_UpdateAllInsertsChangesAndDeletesAccountsAndZJRZMovesTheBalance()
        ' Unlike the other test classes, this one has no constructor, so each test calls
        ' TestServer.Use itself before touching the database.
        TestServer.Use()
        Dim zh As String = NewTag()
        Dim ta As New DS4.ZHXXTableAdapter()
        ' The manager is given only the ZHXX adapter, so UpdateAll saves that table alone.
        Dim mgr As New DS4.TableAdapterManager() With {.ZHXXTableAdapter = ta}
        Dim ds As New drabeDexDataSet4()
        Dim row = ds.ZHXX.NewZHXXRow()
        row.ZH = "001"
        row.MC = zh
        row.YE = 100D
        ds.ZHXX.AddZHXXRow(row)
        ' UpdateAll returns the number of rows written: here one insert.
        Assert.Equal(1, mgr.UpdateAll(ds))
        ' After the insert, the row holds the database-assigned ZHXXID and has been accepted back
        ' to Unchanged.
        Assert.True(row.ZHXXID > 0)
        Assert.Equal(DataRowState.Unchanged, row.RowState)

        row.YE = 150D
        Assert.Equal(1, mgr.UpdateAll(ds))

        ' ZJRZ changes the stored balance of the account named zh by the amount given: 150 +
        ' (−30.5) = 119.5.
        ta.ZJRZ(-30.5D, zh)
        Dim fresh As New drabeDexDataSet4()
        ' A second DataSet reads the balance from the database, not from the copy that was just
        ' saved.
        ta.FillBy(fresh.ZHXX, zh)
        Assert.Equal(1, fresh.ZHXX.Count)
        Assert.Equal(119.5D, fresh.ZHXX(0).YE)

        ' The first copy still holds YE 150, so its next change matches no row and is refused.
        row.Descri = "旧"
        Assert.Throws(Of DBConcurrencyException)(Function() mgr.UpdateAll(ds))

        ' The delete goes through the fresh copy, whose original values match the database, so it
        ' succeeds where the stale copy failed.
        fresh.ZHXX(0).Delete()
        Assert.Equal(1, mgr.UpdateAll(fresh))
        ta.FillBy(fresh.ZHXX, zh)
        Assert.Equal(0, fresh.ZHXX.Count)
    End Sub

    <Fact>
    Public Sub DataSet4_JournalQueriesInsertUnapprovedApproveEditSearchByDateAndDelete()
        TestServer.Use()
        Dim bh As String = NewTag()
        Dim day As Date = SomeDay()
        Dim ta As New DS4.ZJRZTableAdapter()
        Dim ds As New drabeDexDataSet4()
        ' InsertQuery takes no status argument, and the inserted row reads back as 未审核.
        ta.InsertQuery(bh, day, "ZH" & bh, 10D, 0D, "张三", "财务部", "入账")
        ta.FillByBH(ds.ZJRZ, bh)
        Assert.Equal(1, ds.ZJRZ.Count)
        Assert.Equal("未审核", ds.ZJRZ(0).Status)
        Dim id As Integer = ds.ZJRZ(0).ZJRZID

        ' SH takes the status and then the ID twice, and it reports one row changed.
        Assert.Equal(1, ta.SH("审核", id, id))
        ta.FillByZT(ds.ZJRZ, "审核")
        Assert.Contains(ds.ZJRZ, Function(r) r.BH = bh)

        ' UpdateQuery rewrites the amounts and the other fields but leaves the status as 审核, as
        ' the assertions below check.
        Assert.Equal(1, ta.UpdateQuery(bh, day, "ZH2" & bh, 20D, 5D, "李四", "财务部", "改", id, id))
        ta.FillByBH(ds.ZJRZ, bh)
        Assert.Equal(20D, ds.ZJRZ(0).Jie)
        Assert.Equal(5D, ds.ZJRZ(0).Dai)
        Assert.Equal("审核", ds.ZJRZ(0).Status)

        ' The lambda reads ds.ZJRZ each time it is called, so each check sees the result of the
        ' fill just before it.
        Dim found = Function() ds.ZJRZ.Any(Function(r) r.BH = bh)
        ' With the row's own day as the argument, the row is found by FillBySJ, FillBySJDD and
        ' FillBySJXD, but not by FillBySJD or FillBySJX. Those two therefore leave out the
        ' boundary day itself.
        ta.FillBySJ(ds.ZJRZ, day) : Assert.True(found())
        ta.FillBySJD(ds.ZJRZ, day) : Assert.False(found())
        ta.FillBySJDD(ds.ZJRZ, day) : Assert.True(found())
        ta.FillBySJX(ds.ZJRZ, day) : Assert.False(found())
        ta.FillBySJXD(ds.ZJRZ, day) : Assert.True(found())

        Assert.Equal(1, ta.DeleteQuery(id))
        ta.FillByBH(ds.ZJRZ, bh)
        Assert.Equal(0, ds.ZJRZ.Count)
    End Sub

    <Fact>
    Public Sub DataSet4_PaidAndPrepaidTotalsPerSupplierAndOrderAndPaymentLines()
        TestServer.Use()
        Dim gys As String = NewTag(), dd As String = NewTag(), fk As String = NewTag()
        Dim day As Date = SomeDay()
        Dim yufd As New DS4.YUFDTableAdapter()
        ' Two payments under gys and dd total 300 + 100 = 400. The 999 payment carries a different
        ' order tag and so stays out of the total.
        yufd.InsertQuery(NewTag(), gys, dd, "现金", "ZH", 300D, "张三", "财务部", "", day)
        yufd.InsertQuery(NewTag(), gys, dd, "现金", "ZH", 100D, "张三", "财务部", "", day)
        yufd.InsertQuery(NewTag(), gys, NewTag(), "现金", "ZH", 999D, "张三", "财务部", "", day)
        Dim fkd As New DS4.FKDTableAdapter()
        ' The record carries 600, 550 and 50. The per-supplier, per-order total below comes to
        ' 550, the second amount.
        fkd.InsertQuery(fk, dd, day, gys, "王五", "123", "转账", 600D, 550D, 50D, "ZH", "货款", "张三", "财务部", "")

        Dim ds As New drabeDexDataSet4()
        Call New DS4.DataTable1TableAdapter().Fill(ds.DataTable1, gys, dd)
        Call New DS4.DataTable2TableAdapter().Fill(ds.DataTable2, gys, dd)
        Assert.Equal(400D, ds.DataTable1(0).Expr1)
        Assert.Equal(550D, ds.DataTable2(0).Expr1)

        ' The voucher's lines change status together by voucher number; a line goes by bill number.
        Dim nr As New DS4.FKDNRTableAdapter()
        Dim yfd As String = NewTag()
        nr.InsertQuery(fk, yfd, 550D)
        nr.InsertQuery(fk, NewTag(), 50D)
        ' ZTGB sets the status on every line with voucher number fk, here 2 lines.
        Assert.Equal(2, nr.ZTGB("完成", fk))
        nr.FillByBH(ds.FKDNR, fk)
        Assert.All(ds.FKDNR, Sub(r) Assert.Equal("完成", r.Status))
        ' DeleteQuery goes by bill number, so only the 550 line is removed and the other stays.
        Assert.Equal(1, nr.DeleteQuery(yfd))
        nr.FillByBH(ds.FKDNR, fk)
        Assert.Equal(1, ds.FKDNR.Count)
    End Sub

    <Fact>
    Public Sub DataSet4_LedgerLinesAreWrittenAndRemovedByVoucherNumber()
        TestServer.Use()
        Dim bh As String = NewTag(), zh As String = NewTag()
        Dim ta As New DS4.ZHMXTableAdapter()
        ' The final 7 is stored as DJID, and 450 comes back as YuE.
        ta.InsertQuery(bh, SomeDay(), zh, 550D, 0D, 450D, "付款", "张三", "财务部", "", 7)
        Dim ds As New drabeDexDataSet4()
        ta.FillByZH(ds.ZHMX, zh)
        Assert.Equal(1, ds.ZHMX.Count)
        Assert.Equal(450D, ds.ZHMX(0).YuE)
        Assert.Equal(7, ds.ZHMX(0).DJID)
        ' DeleteQueryBH removes the ledger line by its voucher number and reports one row.
        Assert.Equal(1, ta.DeleteQueryBH(bh))
        ta.FillByZH(ds.ZHMX, zh)
        Assert.Equal(0, ds.ZHMX.Count)
    End Sub

    <Fact>
    Public Sub DataSet5_StocktakingSheetAndLinesSaveThroughAdaptersAndUpdateAll()
        TestServer.Use()
        Dim bh As String = NewTag()
        Dim pdd As New DS5.PDDTableAdapter(), nr As New DS5.PDDNRTableAdapter()
        ' Both adapters are set so that UpdateAll saves the sheet and its lines in one call.
        Dim mgr As New DS5.TableAdapterManager() With {.PDDTableAdapter = pdd, .PDDNRTableAdapter = nr}
        Dim ds As New drabeDexDataSet5()
        Dim sheet = ds.PDD.NewPDDRow()
        sheet.BH = bh
        sheet.DateOn = SomeDay()
        sheet.Status = "未审核"
        ds.PDD.AddPDDRow(sheet)
        For Each sl As Decimal In {3D, 4D}
            Dim line = ds.PDDNR.NewPDDNRRow()
            line.BH = bh
            line.BM = "HW1"
            line.SL = sl
            line.Price = 2.5D
            ds.PDDNR.AddPDDNRRow(line)
        Next
        ' Three rows are written: one sheet and two lines.
        Assert.Equal(3, mgr.UpdateAll(ds))
        Assert.True(sheet.PDDID > 0)
        ' Each line gets its own database ID, filled back into the DataSet.
        Assert.NotEqual(ds.PDDNR(0).PDDNRID, ds.PDDNR(1).PDDNRID)

        sheet.CK = "一号库"
        ' Only the changed sheet row is written, so the count is 1.
        Assert.Equal(1, pdd.Update(ds.PDD))
        ' SH sets the status by PDDID and reports one row.
        Assert.Equal(1, pdd.SH("审核", sheet.PDDID))
        Dim fresh As New drabeDexDataSet5()
        pdd.FillBy(fresh.PDD, bh)
        Assert.Equal("一号库", fresh.PDD(0).CK)
        Assert.Equal("审核", fresh.PDD(0).Status)

        ' Both lines are removed by the sheet's BH before the sheet row itself is deleted.
        Assert.Equal(2, nr.DeleteQueryBH(bh))
        nr.FillBy(fresh.PDDNR, bh)
        Assert.Equal(0, fresh.PDDNR.Count)
        fresh.PDD(0).Delete()
        Assert.Equal(1, pdd.Update(fresh.PDD))
        pdd.FillBy(fresh.PDD, bh)
        Assert.Equal(0, fresh.PDD.Count)
    End Sub

    <Fact>
    Public Sub DataSet5_StockAlertListsOnlyGoodsOutsideTheirLimitsAndStockIsSummedPerWarehouse()
        TestServer.Use()
        Dim low As String = NewTag(), high As String = NewTag(), fine As String = NewTag(), none As String = NewTag()
        For Each bh As String In {low, high, fine, none}
            ' Each goods row is inserted with DKC 5 and GKC 20, the two limits the alert compares
            ' stock against.
            Exec("INSERT INTO HWXX (BH, CPLX, CPMC, Price, DKC, GKC) VALUES (@p0, N'耗材', N'墨盒', 12, 5, 20)", bh)
        Next
        ' Stock comes to 2 for low (below 5), 15 + 10 = 25 for high across two warehouses (above
        ' 20), and 8 for fine (within). none has no stock rows at all.
        Exec("INSERT INTO DQKC (BH, BM, SL, CK) VALUES (N'RK', @p0, 2, N'一号库')", low)
        Exec("INSERT INTO DQKC (BH, BM, SL, CK) VALUES (N'RK', @p0, 15, N'一号库')", high)
        Exec("INSERT INTO DQKC (BH, BM, SL, CK) VALUES (N'RK', @p0, 10, N'二号库')", high)
        Exec("INSERT INTO DQKC (BH, BM, SL, CK) VALUES (N'RK', @p0, 8, N'一号库')", fine)

        Dim ds As New drabeDexDataSet5()
        Call New DS5.HWXXTableAdapter().Fill(ds.HWXX)
        Dim mine = ds.HWXX.Where(Function(r) {low, high, fine, none}.Contains(r.BH)).ToList()
        ' Three rows are listed: fine is within its limits and left out, while none is listed with
        ' a stock of 0.
        Assert.Equal(3, mine.Count)
        Assert.Equal(2, mine.Single(Function(r) r.BH = low).Expr1)
        Assert.Equal(25, mine.Single(Function(r) r.BH = high).Expr1)
        Assert.Equal(0, mine.Single(Function(r) r.BH = none).Expr1)

        Call New DS5.DataTable1TableAdapter().Fill(ds.DataTable1)
        ' The second fill gives one row per goods number and warehouse, so high appears twice.
        Dim stock = ds.DataTable1.Where(Function(r) r.BH = high).ToList()
        Assert.Equal(2, stock.Count)
        Assert.Equal(15, stock.Single(Function(r) r.CK = "一号库").Expr1)
        ' The price comes from the goods row, 12, on each warehouse line.
        Assert.Equal(12D, stock(0).Price)
    End Sub

    <Fact>
    Public Sub DataSet10_OutboundSummaryCountsDocumentsPerGroupWithinTheDateRange()
        TestServer.Use()
        Dim lx As String = NewTag()
        Dim day As Date = SomeDay()
        Dim ckd As New DS4.CKDTableAdapter()
        ' Three records share the lx tag, dated day, day + 1 and day + 40. Only the first two fall
        ' within the range day to day + 2 used below.
        ckd.InsertQuery(NewTag(), day, lx, "一号库", "", "张三", "仓储部", "未审核", "")
        ckd.InsertQuery(NewTag(), day.AddDays(1), lx, "一号库", "", "张三", "仓储部", "审核", "")
        ckd.InsertQuery(NewTag(), day.AddDays(40), lx, "一号库", "", "张三", "仓储部", "审核", "")

        Dim ds As New drabeDexDataSet10()
        Dim ta As New DS10.CKDTableAdapter()
        ta.FillByLXFL(ds.CKD, lx, day, day.AddDays(2))
        ' FillByLXFL returns one grouped row, and its CKDID column carries the count: 2.
        Assert.Equal(1, ds.CKD.Count)
        Assert.Equal(2, ds.CKD(0).CKDID)
        ta.FillByLX(ds.CKD, day, day.AddDays(2))
        ' FillByLX groups every type within the range, and the row for lx again counts 2.
        Assert.Equal(2, ds.CKD.Single(Function(r) r.LX = lx).CKDID)

        Dim list As New drabeDexDataSet4()
        ' FillBySJJY lists the records one by one rather than grouped, giving 2 rows for lx.
        ckd.FillBySJJY(list.CKD, day, day.AddDays(2))
        Assert.Equal(2, list.CKD.Where(Function(r) r.LX = lx).Count())
    End Sub

    <Fact>
    Public Sub DataSet10_ReceiptSummaryAddsUpReceivedLessChangePerHandler()
        TestServer.Use()
        Dim em As String = NewTag()
        Dim day As Date = SomeDay()
        ' Within the range day to day + 2, the handler's net receipts are (100 − 20) + (50 − 0) =
        ' 130 over 2 records. The 70 at day + 30 is outside the range.
        Exec("INSERT INTO SKJL (Employee, DateOn, SK, ZL, SKFS) VALUES (@p0, @p1, 100, 20, N'现金')", em, day)
        Exec("INSERT INTO SKJL (Employee, DateOn, SK, ZL, SKFS) VALUES (@p0, @p1, 50, 0, N'刷卡')", em, day.AddDays(1))
        Exec("INSERT INTO SKJL (Employee, DateOn, SK, ZL, SKFS) VALUES (@p0, @p1, 70, 0, N'现金')", em, day.AddDays(30))

        Dim ds As New drabeDexDataSet10()
        Call New DS10.SKJLTableAdapter().FillByEMFL(ds.SKJL, day, day.AddDays(2), em)
        Assert.Equal(1, ds.SKJL.Count)
        ' The grouped row carries the record count in its SKJLID column and the net sum in Expr1.
        Assert.Equal(2, ds.SKJL(0).SKJLID)
        Assert.Equal(130D, ds.SKJL(0).Expr1)
    End Sub
End Class
