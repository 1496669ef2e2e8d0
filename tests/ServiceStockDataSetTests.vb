Imports System.Data.SqlClient
Imports drabeDex

''' <summary>
''' The typed DataSets drabeDexDataSet, drabeDexDataSet1, drabeDexDataSet7, drabeDexDataSet9 and
''' drabeDexDataSet12 driven through their TableAdapters against the SQL Server stand-in. Each test
''' marks its rows with a fresh tag so that runs on one database do not see each other's rows.
''' </summary>
Public Class ServiceStockDataSetTests

    ''' <summary>
    ''' Builds a 10-character tag: "T6" plus the first 8 hex digits of a new GUID in "N" form (32
    ''' digits, no hyphens). The tests use it as a key, name, type or filter value, and then pick
    ''' out their own rows by equality or by StartsWith.
    ''' </summary>
    Private Shared Function NewTag() As String
        Return "T6" & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>Setup rows the program writes elsewhere (eCommDBCall, forms not built yet).</summary>
    Private Shared Sub Exec(sql As String, ParamArray values() As Object)
        ' Opens a new connection for each call, using the settings connection string. Each test
        ' calls TestServer.Use before its first Exec, so that string already points at the test
        ' database.
        Using cn As New SqlConnection(drabeDex.My.MySettings.Default.drabeDexConnectionString)
            cn.Open()
            Using cmd As New SqlCommand(sql, cn)
                For i As Integer = 0 To values.Length - 1
                    ' Values bind by position: the i-th argument becomes @p0, @p1 and so on, so
                    ' the SQL text must name its parameters in argument order. AddWithValue infers
                    ' each SQL type from the value's .NET type, for example Byte() or Decimal.
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                ' The affected-row count is dropped here. A failing statement still surfaces as a
                ' SqlException.
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Sub AddPart(bh As String, name As String, lx As String, dkc As Integer, gkc As Integer)
        ' The value order differs from the parameter order: CPLX gets lx and CPMC gets name. GuiG,
        ' TXM and PP are derived as "G"&bh, "X"&bh and "P"&lx, which is what the later FillByGG,
        ' FillByTXM and FillByPP filters search for. Price is always 12.5, and dkc and gkc are the
        ' part's low and high stock bounds.
        Exec("INSERT INTO HWXX (BH, CPLX, CPMC, GuiG, TXM, PP, JLDW, Price, DKC, GKC) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9)",
             bh, lx, name, "G" & bh, "X" & bh, "P" & lx, "个", 12.5D, dkc, gkc)
    End Sub

    <Fact>
    Public Sub ServiceItems_InsertFilterUpdateDeleteQueries()
        ' frmFWNR and frmFWNR1: InsertQuery, FillByLX/FillByMC, UpdateQuery and DeleteQuery by ID.
        TestServer.Use()
        Dim tag = NewTag()
        Dim ta As New drabeDexDataSetTableAdapters.FWNRTableAdapter()
        Dim ds As New drabeDexDataSet()
        ' Both rows share LX = tag and differ in MC, so FillByLX returns both and FillByMC narrows
        ' to one.
        ta.InsertQuery(tag, "洗车" & tag, 30D, #2026-01-05#, "a")
        ta.InsertQuery(tag, "打蜡" & tag, 80D, #2026-01-06#, "b")
        ta.FillByLX(ds.FWNR, tag)
        Assert.Equal(2, ds.FWNR.Count)
        ' Single() holds only because this fill replaces the two rows the previous fill left in
        ' ds.FWNR.
        ta.FillByMC(ds.FWNR, "打蜡" & tag)
        Dim wax = ds.FWNR.Single()
        Dim id = wax.FWNRID
        Assert.Equal(80D, wax.Price)
        ' UpdateQuery rewrites every column and takes the row ID last, so the unchanged LX, MC and
        ' DateOn are passed back from the row just read.
        ta.UpdateQuery(tag, wax.MC, 90D, wax.DateOn, "c", id)
        ta.FillByMC(ds.FWNR, "打蜡" & tag)
        Assert.Equal(90D, ds.FWNR.Single().Price)
        ta.DeleteQuery(id)
        ta.FillByLX(ds.FWNR, tag)
        ' After the delete by ID, only the first inserted service item remains under the tag.
        Assert.Equal({"洗车" & tag}, ds.FWNR.Select(Function(r) r.MC).ToArray())
    End Sub

    <Fact>
    Public Sub ServiceItems_UpdateAllWritesNewChangedAndDeletedRows()
        ' frmFWNR1/frmJSFWAdd save through TableAdapterManager.UpdateAll.
        TestServer.Use()
        Dim tag = NewTag()
        Dim ta As New drabeDexDataSetTableAdapters.FWNRTableAdapter()
        ' Passing Nothing for DateOn and the last column shows those columns accept nulls.
        ta.InsertQuery(tag, "A", 30D, #2026-01-05#, Nothing)
        ta.InsertQuery(tag, "B", 80D, Nothing, Nothing)
        Dim ds As New drabeDexDataSet()
        ta.FillByLX(ds.FWNR, tag)
        ' Three pending changes follow: A is modified, B is deleted and C is added. UpdateAll
        ' therefore reports 1 update + 1 delete + 1 insert = 3 affected rows.
        Dim a = ds.FWNR.Single(Function(r) r.MC = "A")
        a.Price = 35D
        ds.FWNR.Single(Function(r) r.MC = "B").Delete()
        Dim c = ds.FWNR.NewFWNRRow()
        ' c gets no FWNRID here; the later FWNRID > 0 check shows the insert reads the database
        ' identity back into the row.
        c.LX = tag : c.MC = "C" : c.Price = 120D
        ds.FWNR.AddFWNRRow(c)
        Dim tam As New drabeDexDataSetTableAdapters.TableAdapterManager() With {.FWNRTableAdapter = ta}

        Assert.Equal(3, tam.UpdateAll(ds))
        Assert.True(c.FWNRID > 0)
        ' HasChanges is false only if every saved row was accepted; a row still marked Added,
        ' Modified or Deleted would make it true.
        Assert.False(ds.HasChanges())

        Dim check As New drabeDexDataSet()
        ta.FillByLX(check.FWNR, tag)
        ' The ordinal sort makes the expected order independent of the current culture.
        Assert.Equal({"A", "C"}, check.FWNR.Select(Function(r) r.MC).OrderBy(Function(m) m, StringComparer.Ordinal).ToArray())
        ' The lookups use IDs from the original rows, which proves they match the keys the
        ' database assigned.
        Assert.Equal(35D, check.FWNR.FindByFWNRID(a.FWNRID).Price)
        Assert.Equal(120D, check.FWNR.FindByFWNRID(c.FWNRID).Price)
    End Sub

    <Fact>
    Public Sub ServiceItems_UpdateAllFailsOnAChangedOriginalAndKeepsTheRowChanged()
        ' Optimistic concurrency: the row was changed in the database since it was read.
        TestServer.Use()
        Dim tag = NewTag()
        Dim ta As New drabeDexDataSetTableAdapters.FWNRTableAdapter()
        ta.InsertQuery(tag, "A", 30D, Nothing, Nothing)
        Dim ds As New drabeDexDataSet()
        ta.FillByLX(ds.FWNR, tag)
        Dim a = ds.FWNR.Single()
        ' This changes Price to 40 in the database only. Row a still holds 30 as its original
        ' value.
        ta.UpdateQuery(tag, "A", 40D, Nothing, Nothing, a.FWNRID)
        ' The local edit keeps 30 as the original. The update command's original-value check then
        ' matches no row, so UpdateAll raises DBConcurrencyException instead of overwriting 40
        ' with 50.
        a.Price = 50D
        Dim tam As New drabeDexDataSetTableAdapters.TableAdapterManager() With {.FWNRTableAdapter = ta}
        Assert.Throws(Of DBConcurrencyException)(Sub() tam.UpdateAll(ds))
        ' The failed row is not accepted and stays Modified, so the edit is not lost.
        Assert.Equal(DataRowState.Modified, a.RowState)
        ta.FillByLX(ds.FWNR, tag)
        ' The refill shows the database kept the other writer's 40.
        Assert.Equal(40D, ds.FWNR.Single().Price)
    End Sub

    <Fact>
    Public Sub MemberTypes_InsertUpdateDeleteQueries()
        ' frmHYLX: member types are added, changed and removed by ID.
        TestServer.Use()
        Dim tag = NewTag()
        Dim ta As New drabeDexDataSetTableAdapters.HYTableAdapter()
        Dim ds As New drabeDexDataSet()
        ' The arguments are HName, Price, ZQ, a text value and ZKL, in that order, as the
        ' assertions on ZKL 0.8 and ZQ 12 confirm.
        ta.InsertQuery(tag, 1000D, 12, "年卡", 0.8)
        ta.Fill(ds.HY)
        ' Fill loads every member type, so the unique tag in HName is what isolates this test's
        ' row.
        Dim hy = ds.HY.Single(Function(r) r.HName = tag)
        Dim id = hy.HYID
        Assert.Equal(0.8, hy.ZKL)
        Assert.Equal(12, hy.ZQ)
        ta.UpdateQuery(tag, 900D, 6, "半年卡", 0.9, id)
        ta.Fill(ds.HY)
        Assert.Equal(900D, ds.HY.FindByHYID(id).Price)
        ta.DeleteQuery(id)
        ta.Fill(ds.HY)
        ' FindByHYID returns Nothing because the refill no longer contains the deleted key.
        Assert.Null(ds.HY.FindByHYID(id))
    End Sub

    <Fact>
    Public Sub RepairItems_FillByOrderNumberAfterInsertQuery()
        ' frmFWNR1 adds an item to a repair order; frmWXBYP reads the order's items back.
        TestServer.Use()
        Dim bh = NewTag()
        Dim ta As New drabeDexDataSetTableAdapters.BXMTableAdapter()
        ta.InsertQuery("保养", "换机油", 150D, bh)
        ' The second item belongs to a different order number. Fill(ds.BXM, bh) must therefore
        ' filter by order rather than return every item.
        ta.InsertQuery("保养", "换机滤", 60D, "other" & bh)
        Dim ds As New drabeDexDataSet()
        ta.Fill(ds.BXM, bh)
        Assert.Equal("换机油", ds.BXM.Single().MC)
        Assert.Equal(150D, ds.BXM.Single().Price)
    End Sub

    <Fact>
    Public Sub Stock_DocumentRowsAreRemovedByDocumentNumberAndTotalledPerPartAndWarehouse()
        ' frmPDD/frmLSD write a document's stock moves (InsertQuery) and remove them again
        ' (DeleteQuery by BH); frmDQKCCX shows DataTable1, the stock per part and warehouse.
        TestServer.Use()
        Dim part = NewTag()
        AddPart(part, "机油", "油品", 1, 10)
        Dim ta As New drabeDexDataSetTableAdapters.DQKCTableAdapter()
        ' The arguments are document number, part code (BM), price, quantity, amount, date and
        ' warehouse. The three moves net to W1: 5 − 2 = 3 and W2: 7.
        ta.InsertQuery("D1" & part, part, 10D, 5, 50D, Today, "W1")
        ta.InsertQuery("D2" & part, part, 10D, -2, -20D, Today, "W1")
        ta.InsertQuery("D2" & part, part, 10D, 7, 70D, Today, "W2")
        Dim ds As New drabeDexDataSet()
        Dim stock As New drabeDexDataSetTableAdapters.DataTable1TableAdapter()
        stock.Fill(ds.DataTable1)
        ' DataTable1 holds every part's stock, so the rows are filtered to this part and sorted by
        ' warehouse.
        Dim mine = ds.DataTable1.Where(Function(r) r.BH = part).OrderBy(Function(r) r.CK, StringComparer.Ordinal).ToArray()
        Assert.Equal({"W1", "W2"}, mine.Select(Function(r) r.CK).ToArray())
        ' Expr1 sums quantities per part and warehouse, so W1 gives 5 + (−2) = 3 and W2 gives 7.
        Assert.Equal({3, 7}, mine.Select(Function(r) r.Expr1).ToArray())
        ' Expr2 is the part's HWXX price of 12.5 set by AddPart, not the move price of 10.
        Assert.Equal(12.5D, mine(0).Expr2)

        ' DeleteQuery matches on the document number in BH and returns the affected count: both D2
        ' moves, in W1 and W2.
        Assert.Equal(2, ta.DeleteQuery("D2" & part))
        ta.Fill(ds.DQKC)
        ' BM holds the part code and BH the document, so only the D1 move survives for this part.
        Assert.Equal({"D1" & part}, ds.DQKC.Where(Function(r) r.BM = part).Select(Function(r) r.BH).ToArray())
    End Sub

    <Fact>
    Public Sub Attachments_FillByActivityAndDeleteByCaption()
        ' frmPCCLShow shows the pictures of an activity (HYHDID); frmHYHD deletes one by caption.
        TestServer.Use()
        Dim cap = NewTag()
        ' Random.Next excludes its upper bound, giving 100000 to 999998. The second row uses
        ' activity + 1, which checks that FillBy matches BH exactly.
        Dim activity = New Random().Next(100000, 999999)
        Dim png As Byte() = {137, 80, 78, 71, 1, 2, 3}
        Exec("INSERT INTO PCFJ (MC, ZP, BH) VALUES (@p0, @p1, @p2)", cap, png, activity)
        Exec("INSERT INTO PCFJ (MC, ZP, BH) VALUES (@p0, @p1, @p2)", cap & "b", png, activity + 1)
        Dim ta As New drabeDexDataSetTableAdapters.PCFJTableAdapter()
        Dim ds As New drabeDexDataSet()
        ta.FillBy(ds.PCFJ, activity)
        Assert.Equal(cap, ds.PCFJ.Single().MC)
        ' The bytes must come back from ZP unchanged.
        Assert.Equal(png, ds.PCFJ.Single().ZP)
        ' Exactly one row is removed. The row captioned cap & "b" stays, so the caption match is
        ' not a prefix match.
        Assert.Equal(1, ta.DeleteQuery(cap))
        ta.FillBy(ds.PCFJ, activity)
        Assert.Empty(ds.PCFJ)
    End Sub

    <Fact>
    Public Sub InsuranceClaims_UpdateAllWritesNewChangedAndDeletedRows()
        ' FrmBXLP saves drabeDexDataSet1.BXLP through TableAdapterManager.UpdateAll.
        TestServer.Use()
        Dim bh = NewTag()
        Dim ta As New drabeDexDataSet1TableAdapters.BXLPTableAdapter()
        ' Each insert takes 23 values, and the eighth is BH, which FillByBH filters on.
        ' CustomerNumber (K1, K2) is used to pick rows apart.
        ta.InsertQuery("K1", "", "门店", "SN1", "张三", "李四", "138", bh, "平安", "BA1", "王", "赵", "孙", "钱", 100D, 20D, 120D, Today, Today, Today, Today, Today, "旧")
        ta.InsertQuery("K2", "", "门店", "SN2", "张四", "李四", "139", bh, "平安", "BA2", "王", "赵", "孙", "钱", 10D, 2D, 12D, Today, Today, Today, Today, Today, "删")
        Dim ds As New drabeDexDataSet1()
        ta.FillByBH(ds.BXLP, bh)
        Assert.Equal(2, ds.BXLP.Count)
        Dim kept = ds.BXLP.Single(Function(r) r.CustomerNumber = "K1")
        kept.Descri = "新"
        ds.BXLP.Single(Function(r) r.CustomerNumber = "K2").Delete()
        Dim added = ds.BXLP.NewBXLPRow()
        ' Only four columns are set and the rest stay null. The save succeeds only if BXLP's
        ' insert accepts those nulls.
        added.CustomerNumber = "K3" : added.BH = bh : added.SumFee = 7.5D : added.JASJ = #2026-02-01#
        ds.BXLP.AddBXLPRow(added)
        Dim tam As New drabeDexDataSet1TableAdapters.TableAdapterManager() With {.BXLPTableAdapter = ta}

        ' The three affected rows are 1 update (K1), 1 delete (K2) and 1 insert (K3).
        Assert.Equal(3, tam.UpdateAll(ds))
        Assert.True(added.BXLPID > 0)

        Dim check As New drabeDexDataSet1()
        ta.FillByBH(check.BXLP, bh)
        Assert.Equal({"K1", "K3"}, check.BXLP.Select(Function(r) r.CustomerNumber).OrderBy(Function(k) k, StringComparer.Ordinal).ToArray())
        Assert.Equal("新", check.BXLP.FindByBXLPID(kept.BXLPID).Descri)
        Assert.Equal(7.5D, check.BXLP.FindByBXLPID(added.BXLPID).SumFee)
    End Sub

    <Fact>
    Public Sub Reminders_BirthdaysAndContactsWithinTheDayCount()
        ' frmXTTX: birthdays (CusTableAdapter.FillBySR) and contact records (DataTable1, LXJL)
        ' from today up to the day count, within this month.
        TestServer.Use()
        Dim tag = NewTag()
        Dim ds As New drabeDexDataSet7()
        ' Birthdays fall today (a), yesterday (b) and one month ahead (c), each 30 years back.
        For Each item In {New With {.No = tag & "a", .Day = Today}, New With {.No = tag & "b", .Day = Today.AddDays(-1)},
                          New With {.No = tag & "c", .Day = Today.AddMonths(1)}}
            Dim r = ds.Cus.NewCusRow()
            r.CustomerNumber = item.No : r.CustomerName = item.No : r.Address = "路" : r.Phone = "1"
            r.Birthdate = item.Day.AddYears(-30)
            ds.Cus.AddCusRow(r)
        Next
        Dim cus As New drabeDexDataSet7TableAdapters.CusTableAdapter()
        ' Update inserts the three added rows and refreshes each CusID from the database.
        Assert.Equal(3, cus.Update(ds.Cus))
        Assert.True(ds.Cus.All(Function(r) r.CusID > 0))
        ' The contact days are swapped: a yesterday, b today and c next month.
        For Each contact In {New With {.No = tag & "a", .Day = Today.AddDays(-1)}, New With {.No = tag & "b", .Day = Today},
                             New With {.No = tag & "c", .Day = Today.AddMonths(1)}}
            Exec("INSERT INTO LXJL (KH, LXFS, DateOn) VALUES (@p0, @p1, @p2)", contact.No, "电话", contact.Day)
        Next

        Dim birthdays As New drabeDexDataSet7()
        ' With a day count of 7, only a's birthday, today, falls between today and seven days
        ' ahead in this month. b's was yesterday and c's is next month.
        cus.FillBySR(birthdays.Cus, 7)
        Assert.Equal({tag & "a"}, birthdays.Cus.Select(Function(r) r.CustomerNumber).Where(Function(n) n.StartsWith(tag)).ToArray())

        Dim contacts As New drabeDexDataSet7TableAdapters.DataTable1TableAdapter()
        ' The same day rule applied to LXJL dates keeps only b's contact. KH carries the customer
        ' number, which comes back as CustomerNumber.
        contacts.Fill(birthdays.DataTable1, 7)
        Assert.Equal({tag & "b"}, birthdays.DataTable1.Select(Function(r) r.CustomerNumber).Where(Function(n) n.StartsWith(tag)).ToArray())
    End Sub

    <Fact>
    Public Sub StockAlert_PartsBelowLowOrAboveHighStock()
        ' frmXTTX DataTable2: parts whose stock is under DKC or over GKC; no stock rows count as 0.
        TestServer.Use()
        Dim tag = NewTag()
        ' The parts cover each case. Low has DKC 5 and stock 3, so it is under. Ok has stock 50
        ' inside 5..100. None has no stock rows, so 0 < 1. High has GKC 10.
        AddPart(tag & "low", "低", "油品", 5, 100)
        AddPart(tag & "ok", "中", "油品", 5, 100)
        AddPart(tag & "none", "无", "油品", 1, 100)
        AddPart(tag & "high", "高", "油品", 0, 10)
        Dim dq As New drabeDexDataSetTableAdapters.DQKCTableAdapter()
        dq.InsertQuery(tag, tag & "low", 1D, 3, 3D, Today, "W1")
        dq.InsertQuery(tag, tag & "ok", 1D, 50, 50D, Today, "W1")
        dq.InsertQuery(tag, tag & "high", 1D, 6, 6D, Today, "W1")
        ' High's stock is totalled across warehouses: 6 + 6 = 12 > 10, although each warehouse
        ' alone is under.
        dq.InsertQuery(tag, tag & "high", 1D, 6, 6D, Today, "W2")
        Dim ds As New drabeDexDataSet7()
        Dim ta As New drabeDexDataSet7TableAdapters.DataTable2TableAdapter()
        ta.Fill(ds.DataTable2)
        Dim mine = ds.DataTable2.Where(Function(r) r.BH.StartsWith(tag)).OrderBy(Function(r) r.BH, StringComparer.Ordinal).ToArray()
        ' In ordinal order high < low < none; ok is absent because it is inside its bounds.
        Assert.Equal({tag & "high", tag & "low", tag & "none"}, mine.Select(Function(r) r.BH).ToArray())
        ' Expr1 is the total stock, and 0 for the part without stock rows.
        Assert.Equal({12, 3, 0}, mine.Select(Function(r) r.Expr1).ToArray())
    End Sub

    <Fact>
    Public Sub CustomerLookup_FillByNameAndByPhone()
        ' frmCusCX1 lists customers and narrows them by name or phone.
        TestServer.Use()
        Dim tag = NewTag()
        Exec("INSERT INTO Cus (CustomerNumber, CustomerName, Address, Phone) VALUES (@p0, @p1, @p2, @p3)", tag, "名" & tag, "路", "P" & tag)
        ' The second customer differs in number, name and phone, so each filter must select
        ' exactly one of the two.
        Exec("INSERT INTO Cus (CustomerNumber, CustomerName, Address, Phone) VALUES (@p0, @p1, @p2, @p3)", tag & "x", "另" & tag, "路", "Q" & tag)
        Dim ds As New drabeDexDataSet9()
        Dim ta As New drabeDexDataSet9TableAdapters.CusTableAdapter()
        ta.Fill(ds.Cus)
        Assert.Equal(2, ds.Cus.Where(Function(r) r.CustomerNumber.StartsWith(tag)).Count())
        ta.FillByNM(ds.Cus, "名" & tag)
        Assert.Equal(tag, ds.Cus.Single().CustomerNumber)
        ta.FillByPhone(ds.Cus, "Q" & tag)
        Assert.Equal(tag & "x", ds.Cus.Single().CustomerNumber)
    End Sub

    <Fact>
    Public Sub CurrentStock_PerPartAndWarehouseWithFilters()
        ' frmDQKC: quantity, average price and amount per part and warehouse, narrowed by code,
        ' warehouse, type, name or brand.
        TestServer.Use()
        Dim tag = NewTag()
        AddPart(tag & "1", "名" & tag, "类" & tag, 0, 100)
        AddPart(tag & "2", "另" & tag, "类" & tag, 0, 100)
        Dim dq As New drabeDexDataSetTableAdapters.DQKCTableAdapter()
        ' Part 1 has two moves in one warehouse: 4 at 10 (amount 40) and 1 at 20 (amount 20).
        dq.InsertQuery(tag, tag & "1", 10D, 4, 40D, Today, "库" & tag)
        dq.InsertQuery(tag, tag & "1", 20D, 1, 20D, Today, "库" & tag)
        ' Part 2 sits in another warehouse but shares the type, so the type filter returns both
        ' parts and the warehouse filter only part 2.
        dq.InsertQuery(tag, tag & "2", 5D, 2, 10D, Today, "别" & tag)
        Dim ds As New drabeDexDataSet12()
        Dim ta As New drabeDexDataSet12TableAdapters.DQKCTableAdapter()
        ta.FillByBM(ds.DQKC, tag & "1")
        Dim r = ds.DQKC.Single()
        ' Expr1 is the quantity sum, 4 + 1 = 5.
        Assert.Equal(5, r.Expr1)
        ' Expr2 is the plain average of the move prices, (10 + 20) / 2 = 15, not amount over
        ' quantity (60 / 5 = 12).
        Assert.Equal(15D, r.Expr2)
        ' Expr3 is the amount sum, 40 + 20 = 60.
        Assert.Equal(60D, r.Expr3)
        ta.FillByCK(ds.DQKC, "别" & tag)
        Assert.Equal("另" & tag, ds.DQKC.Single().CPMC)
        ta.FillByLX(ds.DQKC, "类" & tag)
        Assert.Equal(2, ds.DQKC.Count)
        ta.FillByMC(ds.DQKC, "另" & tag)
        Assert.Equal(2, ds.DQKC.Single().Expr1)
        ' AddPart sets PP to "P" & lx, so "P类" & tag matches both parts.
        ta.FillByPP(ds.DQKC, "P类" & tag)
        Assert.Equal(2, ds.DQKC.Count)
        ta.Fill(ds.DQKC)
        Assert.Equal(2, ds.DQKC.Where(Function(x) x.CPLX = "类" & tag).Count())
    End Sub

    <Fact>
    Public Sub StockLevels_CurrentStockPerPartWithFilters()
        ' frmKCJG: each part with its low/high stock and current stock (0 without stock rows).
        TestServer.Use()
        Dim tag = NewTag()
        AddPart(tag & "1", "名" & tag, "类" & tag, 2, 9)
        AddPart(tag & "2", "另" & tag, "类" & tag, 2, 9)
        Dim dq As New drabeDexDataSetTableAdapters.DQKCTableAdapter()
        ' Part 1's stock is split across W1 and W2. HWXX returns one row per part with Expr1 = 4 +
        ' 3 = 7.
        dq.InsertQuery(tag, tag & "1", 1D, 4, 4D, Today, "W1")
        dq.InsertQuery(tag, tag & "1", 1D, 3, 3D, Today, "W2")
        Dim ds As New drabeDexDataSet12()
        Dim ta As New drabeDexDataSet12TableAdapters.HWXXTableAdapter()
        ta.Fill(ds.HWXX)
        ' Part 2 has no stock rows and still appears, with Expr1 = 0.
        Assert.Equal({7, 0}, ds.HWXX.Where(Function(x) x.BH.StartsWith(tag)).OrderBy(Function(x) x.BH, StringComparer.Ordinal).Select(Function(x) x.Expr1).ToArray())
        ta.FillByBH(ds.HWXX, tag & "1")
        Assert.Equal(7, ds.HWXX.Single().Expr1)
        ta.FillByMC(ds.HWXX, "另" & tag)
        Assert.Equal(tag & "2", ds.HWXX.Single().BH)
        ta.FillByLX(ds.HWXX, "类" & tag)
        Assert.Equal(2, ds.HWXX.Count)
        ' GuiG and TXM were derived by AddPart as "G" & code and "X" & code.
        ta.FillByGG(ds.HWXX, "G" & tag & "2")
        Assert.Equal(tag & "2", ds.HWXX.Single().BH)
        ta.FillByTXM(ds.HWXX, "X" & tag & "1")
        Assert.Equal(tag & "1", ds.HWXX.Single().BH)
        ta.FillByPP(ds.HWXX, "P类" & tag)
        Assert.Equal(2, ds.HWXX.Count)
    End Sub

End Class
