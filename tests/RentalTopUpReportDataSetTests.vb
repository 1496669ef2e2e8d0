Imports drabeDex
Imports drabeDex.drabeDexDataSet2TableAdapters
Imports CZJL6 = drabeDex.drabeDexDataSet6TableAdapters.CZJLTableAdapter
Imports Manager6 = drabeDex.drabeDexDataSet6TableAdapters.TableAdapterManager
Imports CZJL11 = drabeDex.drabeDexDataSet11TableAdapters.CZJLTableAdapter

''' <summary>
''' The typed DataSets drabeDexDataSet2 (rental contracts), drabeDexDataSet6 (member top-ups) and
''' drabeDexDataSet11 (day, month and year reports) against the SQL Server stand-in.
''' </summary>
Public Class RentalTopUpReportDataSetTests

    ''' <summary>
    ''' Prefix plus the first 12 hex digits of a new GUID.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    ''' <summary>
    ''' Inserts an on-hire contract starting today with the given return day. Every other field is
    ''' fixed, including YaJin 500 and, as the last amount, the Price of 30 that the rent updates
    ''' start from.
    ''' </summary>
    Private Shared Sub NewContract(ta As HireTableAdapter, bh As String, khbh As String, khmc As String, dateOff As Date)
        ta.InsertQuery(bh, khbh, khmc, "联系人", "110101", "13800000000", "使用地址", Today, dateOff, CDate("2069-1-1"),
                       "按月", "备注", "在租", 500D, "月付", 30D)
    End Sub

    <Fact>
    Public Sub HireAdapterWritesNewChangedAndDeletedContractsAndTheManagerSavesAll()
        TestServer.Use()
        Dim ta As New HireTableAdapter()
        Dim ds As New drabeDexDataSet2()
        Dim bh As String = Unique("HT")
        NewContract(ta, bh, Unique("K"), "客户甲", Today.AddDays(30))
        Assert.Equal(1, ta.FillByBH(ds.Hire, bh))
        Dim row As DataRow = ds.Hire.Rows(0)
        Assert.Equal("客户甲", row("KHMC"))
        Assert.Equal(500D, CDec(row("YaJin")))

        ' a new row gets the key the server gave it (SCOPE_IDENTITY refresh)
        Dim added As DataRow = ds.Hire.NewRow()
        added("BH") = Unique("HT")
        added("KHMC") = "客户乙"
        added("Status") = "在租"
        ds.Hire.Rows.Add(added)
        ' Before saving, the row's key is negative. After Update it is positive and equals the key
        ' read back by BH.
        Assert.True(added("HireID") < 0)
        Assert.Equal(1, ta.Update(ds.Hire))
        Dim newId As Decimal = added("HireID")
        Assert.True(newId > 0)
        ta.FillByBH(ds.Hire, added("BH"))
        Assert.Equal(newId, CDec(ds.Hire.Rows(0)("HireID")))

        ' a change and a delete pass the optimistic-concurrency check on the original values
        ds.Hire.Rows(0)("KHMC") = "客户丙"
        ' This overload takes a row array; the one modified row gives one update.
        Assert.Equal(1, ta.Update(ds.Hire.Select()))
        Assert.Equal(1, ta.FillByMC(ds.Hire, "客户丙"))
        ds.Hire.Rows(0).Delete()
        Assert.Equal(1, ta.Update(ds.Hire))
        Assert.Equal(0, ta.FillByMC(ds.Hire, "客户丙"))

        ' a row changed behind the adapter's back is a concurrency violation
        ta.FillByBH(ds.Hire, bh)
        ' SHENHE changes the stored Status after the fill, so the row's original values no longer
        ' match and the update finds no row.
        ta.SHENHE("审核", ds.Hire.Rows(0)("HireID"))
        ds.Hire.Rows(0)("KHMC") = "改名"
        Assert.Throws(Of DBConcurrencyException)(Sub() ta.Update(ds.Hire))

        ' the manager inserts, updates and deletes in one transaction
        ta.FillByBH(ds.Hire, bh)
        ' With InsertUpdateDelete order, the manager saves the added row and the Descri edit (1 +
        ' 1 = 2), then accepts them, so the new row becomes Unchanged.
        Dim manager As New TableAdapterManager() With {.HireTableAdapter = ta, .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        Dim third As DataRow = ds.Hire.NewRow()
        third("BH") = Unique("HT")
        third("KHMC") = "客户丁"
        ds.Hire.Rows.Add(third)
        ds.Hire.Rows(0)("Descri") = "已改"
        Assert.Equal(2, manager.UpdateAll(ds))
        Assert.True(third("HireID") > 0)
        Assert.Equal(DataRowState.Unchanged, third.RowState)
        ta.FillByBH(ds.Hire, bh)
        Assert.Equal("已改", ds.Hire.Rows(0)("Descri"))
        ' Rows.Find locates the contract by its HireID key; deleting it makes the next UpdateAll
        ' count one change.
        ds.Hire.Rows.Find(ds.Hire.Rows(0)("HireID")).Delete()
        Assert.Equal(1, manager.UpdateAll(ds))
        Assert.Equal(0, ta.FillByBH(ds.Hire, bh))
    End Sub

    <Fact>
    Public Sub HireQueriesSelectByCustomerStatusAndReturnDate()
        TestServer.Use()
        Dim ta As New HireTableAdapter()
        Dim ds As New drabeDexDataSet2()
        Dim kh As String = Unique("K")
        ' Three contracts go to one customer. Two are approved, one of those already past its
        ' return day; the third is past its return day but never approved.
        Dim onHire As String = Unique("HT"), overdue As String = Unique("HT"), waiting As String = Unique("HT")
        NewContract(ta, onHire, kh, kh, Today.AddDays(10))
        NewContract(ta, overdue, kh, kh, Today.AddDays(-1))
        NewContract(ta, waiting, kh, kh, Today.AddDays(-1))
        For Each b As String In New String() {onHire, overdue}
            ta.FillByBH(ds.Hire, b)
            ta.SHENHE("审核", ds.Hire.Rows(0)("HireID"))
        Next

        ' FillByZaiZu and FillBySHENHEMC return only the two approved contracts, and FillByKHBH
        ' returns all three. The BH lists are sorted before comparing, so row order does not
        ' matter.
        ta.FillByZaiZu(ds.Hire, kh)
        Assert.Equal({onHire, overdue}.OrderBy(Function(x) x), ds.Hire.Select(Function(r) CStr(r("BH"))).OrderBy(Function(x) x))
        ta.FillBySHENHEMC(ds.Hire, kh)
        Assert.Equal(2, ds.Hire.Rows.Count)
        ta.FillByKHBH(ds.Hire, kh)
        Assert.Equal(3, ds.Hire.Rows.Count)
        ' For this customer, FillByYUQI with today keeps only the approved contract whose return
        ' day has passed; the unapproved overdue one is left out.
        ta.FillByYUQI(ds.Hire, Today)
        Assert.Equal(overdue, Assert.Single(ds.Hire.Select("KHBH = '" & kh & "'"))("BH"))

        ' the day rent follows the goods: a new line adds its amount, a return takes it off
        ta.UpdateQueryZuJin(-12.5D, onHire)
        ta.FillByBH(ds.Hire, onHire)
        Assert.Equal(42.5D, CDec(ds.Hire.Rows(0)("Price")))
        ta.UpdateQueryZuJin(20D, onHire)
        ta.FillByBH(ds.Hire, onHire)
        Assert.Equal(22.5D, CDec(ds.Hire.Rows(0)("Price")))

        Dim id As Decimal = ds.Hire.Rows(0)("HireID")
        ' UpdateQuery rewrites the contract by HireID. FillByPHONE then finds it by the new phone,
        ' and Rows.Find by key shows the new name.
        ta.UpdateQuery(onHire, kh, "新名", "联系人", "110101", "13900000000", "新地址", Today, Today.AddDays(5), "2069-1-1",
                       "按月", "", "在租", 600D, "季付", 40D, id)
        ta.FillByPHONE(ds.Hire, "13900000000")
        Assert.Equal("新名", ds.Hire.Rows.Find(id)("KHMC"))
        Assert.Equal(1, ta.DeleteQuery(id))
        Assert.Equal(0, ta.FillByBH(ds.Hire, onHire))
    End Sub

    <Fact>
    Public Sub ReplacementLinesAndGoodsListsSelectByTheirKeys()
        TestServer.Use()
        Dim ds As New drabeDexDataSet2()
        Dim gh As New GHNRTableAdapter()
        Dim bh As String = Unique("HT")
        ' A second line under another contract number shows that FillBy filters by BH. DSSL holds
        ' the 1 given as the eighth argument.
        gh.InsertQuery(bh, "B01", "投影仪", "投影仪A", "X1", "台", 3, 1, 12.5D, 12.5D, Today, "")
        gh.InsertQuery(Unique("HT"), "B01", "投影仪", "投影仪A", "X1", "台", 3, 1, 12.5D, 12.5D, Today, "")
        Assert.Equal(1, gh.FillBy(ds.GHNR, bh))
        Assert.Equal(1, CInt(ds.GHNR.Rows(0)("DSSL")))
        Assert.Equal(1, gh.DeleteQuery(ds.GHNR.Rows(0)("GHNRID")))
        Assert.Equal(0, gh.FillBy(ds.GHNR, bh))

        Dim hw As New HWXX1TableAdapter()
        Dim kind As String = Unique("LX"), brand As String = Unique("PP")
        For Each name As String In New String() {"纸", "笔"}
            ' Nothing in the first column leaves the key to the table. Only the 纸 item carries the
            ' unique brand, so FillByPP returns that one row.
            ds.HWXX1.Rows.Add(Nothing, Unique("H"), kind, name, "A4", "", If(name = "纸", brand, "其他"), "包", 5D)
        Next
        hw.Update(ds.HWXX1)
        Assert.Equal(2, hw.FillByLX(ds.HWXX1, kind))
        Assert.Equal(1, hw.FillByPP(ds.HWXX1, brand))
        Assert.Equal("纸", ds.HWXX1.Rows(0)("CPMC"))
    End Sub

    <Fact>
    Public Sub TopUpsAreSavedThroughTheManagerAndListedApartFromPayments()
        TestServer.Use()
        Dim ta As New CZJL6()
        Dim ds As New drabeDexDataSet6()
        Dim card As String = Unique("C"), name As String = Unique("会员")
        ' A top-up of 200 with a blank description and a payment of −50 marked 支付 share one card.
        ' FillByBH counts both, FillByFKBH only the payment, and FillByCZ and FillByZF each show
        ' one of them for this card.
        ta.InsertQuery(200D, Today, "店员", "", card, name)
        ta.InsertQuery(-50D, Today, "店员", "支付", card, name)
        Assert.Equal(2, ta.FillByBH(ds.CZJL, card))
        Assert.Equal(1, ta.FillByFKBH(ds.CZJL, card))
        Assert.Equal(-50D, CDec(ds.CZJL.Rows(0)("JE")))
        Dim mine As String = "CusBH = '" & card & "'"
        ta.FillByCZ(ds.CZJL)
        Assert.Equal(200D, CDec(Assert.Single(ds.CZJL.Select(mine))("JE")))
        ta.FillByZF(ds.CZJL)
        Assert.Equal(-50D, CDec(Assert.Single(ds.CZJL.Select(mine))("JE")))

        ' frmCZ saves its grid through the manager: a new, a changed and a deleted row
        ta.FillByBH(ds.CZJL, card)
        ' The manager saves one insert, one update and one delete, 3 in all, leaving amounts 80
        ' and 200 under the name.
        Dim manager As New Manager6() With {.CZJLTableAdapter = ta, .UpdateOrder = Manager6.UpdateOrderOption.InsertUpdateDelete}
        ds.CZJL.Select("JE = 200")(0)("Descri") = "改过"
        ds.CZJL.Select("JE = -50")(0).Delete()
        Dim added As DataRow = ds.CZJL.Rows.Add(Nothing, 80D, Today, "店员", "", card, name)
        Assert.Equal(3, manager.UpdateAll(ds))
        Assert.True(added("CZJLID") > 0)
        Assert.Equal(2, ta.FillByName(ds.CZJL, name))
        Assert.Equal({80D, 200D}, ds.CZJL.Select("", "JE").Select(Function(r) CDec(r("JE"))))
        Assert.Equal("改过", ds.CZJL.Select("JE = 200")(0)("Descri"))
    End Sub

    <Fact>
    Public Sub ReportsSelectTodayThisMonthAndThisYear()
        TestServer.Use()
        Dim writer As New CZJL6()
        Dim card As String = Unique("C")
        writer.InsertQuery(1D, Today, "店员", "", card, "今天")
        writer.InsertQuery(2D, Today.AddMonths(-1), "店员", "", card, "上月")
        writer.InsertQuery(3D, Today.AddYears(-1), "店员", "", card, "去年")
        Dim ta As New CZJL11()
        Dim ds As New drabeDexDataSet11()
        ' Re-evaluated after each fill, it returns this card's CusName values, sorted, from the
        ' rows the last fill returned.
        Dim mine = Function() ds.CZJL.Select("CusBH = '" & card & "'", "CusName").Select(Function(r) CStr(r("CusName"))).OrderBy(Function(x) x).ToArray()
        ' Fill keeps only today's record, and FillByM only this month's.
        ta.Fill(ds.CZJL)
        Assert.Equal({"今天"}, mine())
        ta.FillByM(ds.CZJL)
        Assert.Equal({"今天"}, mine())
        ' FillByY adds last month's record unless the current month is January, when last month
        ' lies in the previous year. Last year's record never appears.
        ta.FillByY(ds.CZJL)
        Assert.Equal(If(Today.Month > 1, {"上月", "今天"}, {"今天"}).OrderBy(Function(x) x).ToArray(), mine())
    End Sub
End Class
