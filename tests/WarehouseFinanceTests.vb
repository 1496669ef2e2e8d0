Imports drabeDex
Imports DS3 = drabeDex.drabeDexDataSet3TableAdapters
Imports DS4 = drabeDex.drabeDexDataSet4TableAdapters
Imports DS5 = drabeDex.drabeDexDataSet5TableAdapters

''' <summary>
''' Warehouse and finance: accounts found by the name the forms pass, the transfer
''' between two accounts (frmZJZZ) and the receipt, payment and expense summaries, against the SQL
''' Server stand-in. Every test writes under a fresh tag and a day of its own.
''' </summary>
Public Class WarehouseFinanceTests
    ''' <summary>
    ''' xUnit creates a new instance per test, so the settings are redirected before each test body
    ''' runs.
    ''' </summary>
    Public Sub New()
        TestServer.Use()
    End Sub

    Private Shared Function NewTag() As String
        ' The tag is "WF" plus 12 hex digits of a new GUID.
        Return "WF" & Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    Private Shared Function SomeDay() As Date
        ' Picks a random day within 15000 days after a fixed start, which keeps each test's date
        ' range clear of other rows. The seed comes from a new GUID's hash, so two instances
        ' created at once still differ.
        Return New Date(2030, 1, 1).AddDays(New Random(Guid.NewGuid().GetHashCode()).Next(0, 15000))
    End Function

    Private Shared Function RowOf(ByVal dt As DataTable, ByVal col As String, ByVal value As String) As DataRow
        ' Single throws if no row, or more than one row, has that column value.
        Return dt.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r(col)) = value)
    End Function

    <Fact>
    Public Sub AccountBalanceIsMovedAndReadByTheAccountName()
        Dim name As String = NewTag(), number As String = NewTag()
        Call New eCommDBCall().AddZHXX("B1", name, number, "")
        Dim ta As New DS4.ZHXXTableAdapter()
        ' ZJRZ adds a signed amount to the balance of the account found by name: 250 − 40 = 210.
        ta.ZJRZ(250D, name)
        ta.ZJRZ(-40D, name)

        Dim ds As New drabeDexDataSet4()
        ta.FillBy(ds.ZHXX, name)
        Assert.Equal(1, ds.ZHXX.Count)
        Assert.Equal(210D, ds.ZHXX(0).YE)
    End Sub

    <Fact>
    Public Sub TransferTakesFromOneAccountGivesToTheOtherAndPostsBothSides()
        Dim bh As String = NewTag(), a As String = NewTag(), b As String = NewTag()
        Call New eCommDBCall().AddZHXX("A", a, NewTag(), "")
        Call New eCommDBCall().AddZHXX("B", b, NewTag(), "")
        ' Account a holds 1000 before the transfer, and b holds nothing.
        Call New DS4.ZHXXTableAdapter().ZJRZ(1000D, a)

        ' ZZ moves 300 under document bh, so a goes from 1000 to 700 and b from 0 to 300. It posts
        ' one ZHMX row per side: Dai on the paying account and Jie on the receiving one, each with
        ' its balance afterwards.
        frmZJZZ.ZZ(bh, SomeDay(), a, b, 300D, "张三", "财务部", "")

        Assert.Equal(700D, frmZJZZ.YEByMC(a))
        Assert.Equal(300D, frmZJZZ.YEByMC(b))
        Dim ds As New drabeDexDataSet4()
        Call New DS4.ZHMXTableAdapter().FillByBH(ds.ZHMX, bh)
        Dim out = ds.ZHMX.Single(Function(r) r.ZH = a)
        Dim into = ds.ZHMX.Single(Function(r) r.ZH = b)
        Assert.Equal(300D, out.Dai)
        Assert.Equal(700D, out.YuE)
        Assert.Equal(300D, into.Jie)
        Assert.Equal(300D, into.YuE)
        Assert.Equal("户间转账", into.ZhaiYao)
    End Sub

    <Fact>
    Public Sub ReceiptSummaryCountsTheReceiptsOfEachTypeWithinTheDates()
        Dim lx As String = NewTag(), day As Date = SomeDay()
        Dim ta As New DS3.RKDTableAdapter()
        ' There are two receipts of type lx on day and one on the next day.
        ta.InsertQuery(NewTag(), day, lx, "WH1", "SupA", "张三", "仓储部", "", "")
        ta.InsertQuery(NewTag(), day, lx, "WH2", "SupA", "张三", "仓储部", "", "")
        ta.InsertQuery(NewTag(), day.AddDays(1), lx, "WH1", "SupA", "张三", "仓储部", "", "")

        ' "显示全部" lists every type grouped by LX, and RKDID carries the count: 2 for the single
        ' day.
        Assert.Equal(2, CInt(RowOf(frmRKHZB.HZ("LX", "显示全部", day, day), "LX", lx)("RKDID")))
        ' Filtering by lx over two days yields one group counting 3.
        Assert.Equal(3, CInt(frmRKHZB.HZ("LX", lx, day, day.AddDays(1)).Rows.Cast(Of DataRow)().Single()("RKDID")))
    End Sub

    <Fact>
    Public Sub PaymentSummaryAddsUpWhatWasPaidToEachSupplier()
        Dim gys As String = NewTag(), day As Date = SomeDay()
        Dim ta As New DS4.FKDTableAdapter()
        ' Two payments go to the same supplier, with paid amounts of 100 and 50.
        ta.InsertQuery(NewTag(), "", day, gys, "", "", "现金", 120D, 100D, 20D, "CashA", "", "张三", "财务部", "")
        ta.InsertQuery(NewTag(), "", day, gys, "", "", "现金", 50D, 50D, 0D, "BankB", "", "张三", "财务部", "")

        Dim row As DataRow = frmFKHZB.HZ("GYS", gys, day, day).Rows.Cast(Of DataRow)().Single()
        Assert.Equal(2, CInt(row("FKDID")))
        ' JE sums the second amount of each payment: 100 + 50 = 150.
        Assert.Equal(150D, CDec(row("JE")))
        ' A range with no payments returns no rows at all, rather than a zero row.
        Assert.Equal(0, frmFKHZB.HZ("GYS", gys, day.AddDays(1), day.AddDays(2)).Rows.Count)
    End Sub

    <Fact>
    Public Sub ExpenseSummaryAddsUpTheExpensesOfEachType()
        Dim lx As String = NewTag(), day As Date = SomeDay()
        Dim ta As New DS5.FYDTableAdapter()
        ' Two expenses of type lx give a count of 2 and a total of 30 + 20.5 = 50.5.
        ta.InsertQuery(NewTag(), day, "", "", lx, "现金", 30D, "CashA", "张三", "财务部", "")
        ta.InsertQuery(NewTag(), day, "", "", lx, "现金", 20.5D, "CashA", "张三", "财务部", "")

        Dim row As DataRow = RowOf(frmFYHZB.HZ("LX", "显示全部", day, day), "LX", lx)
        Assert.Equal(2, CInt(row("FYDID")))
        Assert.Equal(50.5D, CDec(row("JE")))
    End Sub
End Class
