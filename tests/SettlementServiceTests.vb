Imports drabeDex

''' <summary>
''' The data paths of member settlement (frmHYJS), maintenance orders
''' (frmWXBY), complaints (frmTS), loss compensation (frmDSPC), and contacts (frmHYLianX),
''' through the program's TableAdapters.
''' </summary>
Public Class SettlementServiceTests
    ''' <summary>
    ''' xUnit builds a new instance for every test, so the settings are pointed at the test database
    ''' before each one.
    ''' </summary>
    Public Sub New()
        TestServer.Use()
    End Sub

    ''' <summary>
    ''' The tag is "T" plus 8 hex digits of a new GUID.
    ''' </summary>
    Private Shared Function NewTag() As String
        Return "T" & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    <Fact>
    Public Sub Settlement_PendingChargesArePaidUnderTheReceiptNumber()
        ' card groups the member's pending charges, and skd is the receipt number they are paid
        ' under.
        Dim card = NewTag(), skd = NewTag()
        Dim ys As New drabeDexDataSet6TableAdapters.YSTableAdapter()
        ' Two pending charges are created, with SumFee 60 and 80. Together they give the 140
        ' checked after payment.
        ys.InsertQuery("", "HT1", card, 30D, 60D, "Li", Today, "Clean", 0, "", Today, "待付", "", 1, "2", 0)
        ys.InsertQuery("", "CKD1", card, 80D, 80D, "Li", Today, "Toner", 0, "", Today, "待付", "", 1, "1", 0)
        Dim ds As New drabeDexDataSet6()
        ys.FillBy(ds.YS, card)
        Assert.Equal(2, ds.YS.Rows.Count)

        For Each row As DataRow In ds.YS.Rows
            ' JS pays one charge by its YSBH and YSID under receipt skd. The refill by card is
            ' then empty, so FillBy lists only unpaid charges.
            ys.JS(row("YSBH").ToString, "Li", "Cash", Today, "已付", skd, row("YSID"))
        Next
        Dim sk As New drabeDexDataSet6TableAdapters.SKJLTableAdapter()
        ' The receipt record holding the 140 is written separately; JS does not create it.
        sk.InsertQuery("Li", Today, 140D, 0D, "Cash", card, "", skd, 0, "")

        ys.FillBy(ds.YS, card)
        Assert.Equal(0, ds.YS.Rows.Count)
        ys.FillBySKDH(ds.YS, skd)
        Assert.Equal(140D, ds.YS.AsEnumerable().Sum(Function(r) CDec(r("SumFee"))))
        sk.FillByBH(ds.SKJL, skd)
        Assert.Equal(140D, CDec(ds.SKJL.Rows(0)("SK")))
    End Sub

    <Fact>
    Public Sub MaintenanceOrder_WithPartsAndItemsIsPrintedForItsMember()
        Dim bh = NewTag(), card = NewTag()
        Dim cus As New drabeDexDataSet7()
        Dim c = cus.Cus.NewCusRow()
        c.CustomerNumber = card : c.CustomerName = card : c.Address = "路" : c.Phone = "1"
        cus.Cus.AddCusRow(c)
        ' The member row must exist first, because the order read back reports CustomerName as
        ' this row's name, card.
        Call New drabeDexDataSet7TableAdapters.CusTableAdapter().Update(cus.Cus)

        Dim ds As New drabeDexDataSet()
        ' The part line's SumFee1 of 80 plus the item's price of 30 equals the order total of 110
        ' passed to the WXBY insert.
        Call New drabeDexDataSetTableAdapters.BYNRTableAdapter().InsertQuery("Parts", "Toner", "HP", "T1", "", 1, 80D, 80D, 0D, 80D, "", bh, "P02", "Main")
        Call New drabeDexDataSetTableAdapters.BXMTableAdapter().InsertQuery("Repair", "Clean", 30D, bh)
        Dim wx As New drabeDexDataSetTableAdapters.WXBYTableAdapter()
        wx.InsertQuery(bh, 110D, Today, "Car", "", 0, "Li", "", card, "", "", Today, "", 110D, "未审核")

        wx.FillByBH(ds.WXBY, bh)
        Call New drabeDexDataSetTableAdapters.BYNRTableAdapter().Fill(ds.BYNR, bh)
        Call New drabeDexDataSetTableAdapters.BXMTableAdapter().Fill(ds.BXM, bh)
        Assert.Equal(card, ds.WXBY.Rows(0)("CustomerName"))
        Assert.Equal(110D, CDec(ds.BYNR.Rows(0)("SumFee1")) + CDec(ds.BXM.Rows(0)("Price")))
    End Sub

    <Fact>
    Public Sub Complaint_IsRecordedAndFoundByMemberCard()
        Dim card = NewTag()
        Dim ts As New drabeDexDataSetTableAdapters.TSTableAdapter()
        ts.InsertQuery(card, "Late delivery", "", "Li", Today, "", "", "", Today, "")
        Dim ds As New drabeDexDataSet()
        ts.FillByKH(ds.TS, card)
        Assert.Equal("Late delivery", ds.TS.Rows(0)("TSNR"))
    End Sub

    <Fact>
    Public Sub LossCompensation_IsKeptWithItsContract()
        Dim ht = NewTag()
        Dim dspc As New drabeDexDataSet2TableAdapters.DSPCNRTableAdapter()
        dspc.InsertQuery(ht, "P01", "Copier", "Copier A", "A3", "tai", 3, 1, 50D, 50D, Today)
        Dim ds As New drabeDexDataSet2()
        dspc.FillByBH(ds.DSPCNR, ht)
        Assert.Equal(1, CInt(ds.DSPCNR.Rows(0)("DSSL")))
    End Sub

    <Fact>
    Public Sub Contact_AddedRowIsSavedThroughTheAdapter()
        Dim card = NewTag()
        Dim ds As New drabeDexDataSet6()
        Dim lx As New drabeDexDataSet6TableAdapters.LXJLTableAdapter()
        ' Nothing for the first column leaves the ID to the database. Update then inserts the
        ' added row and returns 1.
        ds.LXJL.Rows.Add(Nothing, card, "QQ", Today)
        Assert.Equal(1, lx.Update(ds.LXJL))
        ' Fill loads all contacts, so the check looks for this card with this contact type.
        lx.Fill(ds.LXJL)
        Assert.Contains(ds.LXJL.AsEnumerable(), Function(r) r("KH").ToString = card AndAlso r("LXFS").ToString = "QQ")
    End Sub
End Class
