Imports drabeDex

''' <summary>
''' Members, rental contracts and card top-ups: the capital-amount converter of the
''' receipts, and the data paths of frmCus, frmHireNR/frmHireGHNR/frmHireEnd and frmCZhi that the
''' other tests do not take.
''' </summary>
Public Class MemberRentalTests

    Private Shared Function Unique(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function

    <Theory>
    <InlineData("1234.5", "壹仟贰佰叁拾肆元伍角")>
    <InlineData("100", "壹佰元整")>
    <InlineData("0", "零元整")>
    <InlineData("1005", "壹仟零伍元整")>
    <InlineData("1050", "壹仟零伍拾元整")>
    <InlineData("100500", "壹拾万零伍佰元整")>
    <InlineData("100010000", "壹亿零壹万元整")>
    <InlineData("210000000", "贰亿壹仟万元整")>
    <InlineData("1234.05", "壹仟贰佰叁拾肆元零伍分")>
    <InlineData("0.56", "伍角陆分")>
    <InlineData("0.05", "伍分")>
    <InlineData("3.456", "叁元肆角陆分")>
    <InlineData("-12", "负壹拾贰元整")>
    <InlineData("", "")>
    <InlineData(".", "")>
    Public Sub AmountsReadAsCapitalMoneyNumerals(amount As String, caps As String)
        Assert.Equal(caps, Currency.Converter.ConvertToCapsString(amount))
    End Sub

    <Fact>
    Public Sub NewMemberIsFoundByItsCardNumber()
        ' frmCus saves through CusTableAdapter.InsertQuery; its card-number check (NShowByMC) then
        ' finds the member through eCommDBCall.ShowHYLXByKH.
        TestServer.Use()
        Dim card As String = Unique("M")
        Assert.Empty(New eCommDBCall().ShowHYLXByKH(card))
        Call New drabeDexDataSetTableAdapters.CusTableAdapter().InsertQuery(card, "张三", "", "", "一路1号", "13800000000", "",
            Today, "普通会员", "正常", "租赁部", "管理员", "", "", "", "", "电话", "")
        Dim found As Cus = Assert.Single(New eCommDBCall().ShowHYLXByKH(card).Cast(Of Cus)())
        Assert.Equal("张三", found.CustomerName)
    End Sub

    <Fact>
    Public Sub ContractLinesAreReturnedInPartAndTheContractEnds()
        ' frmHireNR adds the lines, frmHireGHNR/frmHireEnd book a return (what is left on the line
        ' and a return record) and frmHireEnd's 完成 ends the contract.
        TestServer.Use()
        Dim bh As String = Unique("HT")
        Dim hire As New drabeDexDataSet2TableAdapters.HireTableAdapter()
        Dim lines As New drabeDexDataSet2TableAdapters.HireNRTableAdapter()
        Dim returns As New drabeDexDataSet6TableAdapters.HireghNRTableAdapter()
        Dim ds2 As New drabeDexDataSet2(), ds6 As New drabeDexDataSet6()
        hire.InsertQuery(bh, "M1", "张三", "李四", "", "13900000000", "一号工地", Today, Today.AddMonths(12), CDate("2069-1-1"),
                         "月租", "", "在租", 0D, "月付", 80D)
        lines.InsertQuery("W001", "打印机", "激光打印机", "A4", "台", 2, 10D, 20D, bh)
        lines.InsertQuery("W002", "复印机", "数码复印机", "A3", "台", 3, 20D, 60D, bh)
        Assert.Equal(2, lines.FillBYBH(ds2.HireNR, bh))

        Dim line As DataRow = ds2.HireNR.Select("BM = 'W002'")(0)
        lines.UpdateQuerySL(2, 2 * 20D, line("HireNRID"))
        returns.InsertQuery("W002", "复印机", "数码复印机", "A3", "台", 1, bh, Today)
        hire.UpdateQueryZuJin(1 * 20D, bh)
        lines.FillBYBH(ds2.HireNR, bh)
        Assert.Equal(2, CInt(ds2.HireNR.Select("BM = 'W002'")(0)("SL")))
        Assert.Equal(1, returns.FillByBH(ds6.HireghNR, bh))
        Assert.Equal(1, CInt(ds6.HireghNR.Rows(0)("SL")))

        hire.FillByBH(ds2.Hire, bh)
        Assert.Equal(60D, CDec(ds2.Hire.Rows(0)("Price")))
        hire.SHENHE("完成", ds2.Hire.Rows(0)("HireID"))
        hire.FillByZT(ds2.Hire, "完成")
        Assert.Single(ds2.Hire.Select("BH = '" & bh & "'"))
    End Sub

    <Fact>
    Public Sub ContractIsFoundByItsContactNameAndPhone()
        ' frmHire's search 联系人 fills the grid through FillByLXR, 联系电话 through FillByPHONE.
        TestServer.Use()
        Dim bh As String = Unique("HT"), contact As String = Unique("C"), phone As String = Unique("1")
        Dim hire As New drabeDexDataSet2TableAdapters.HireTableAdapter()
        Dim ds As New drabeDexDataSet2()
        hire.InsertQuery(bh, "M1", "张三", contact, "", phone, "一号工地", Today, Today.AddMonths(12), CDate("2069-1-1"),
                         "月租", "", "在租", 0D, "季付", 80D)
        hire.FillByLXR(ds.Hire, contact)
        Assert.Equal(bh, Assert.Single(ds.Hire.Select()).Item("BH"))
        hire.FillByPHONE(ds.Hire, phone)
        Assert.Equal(bh, Assert.Single(ds.Hire.Select()).Item("BH"))
    End Sub

    <Fact>
    Public Sub TopUpsAddToTheCardBalance()
        ' The program never inserts a card row: the database makes it when frmCus adds the member
        ' (trigger Cus_JF). frmCZhi adds each top-up to it (JFTableAdapter.CZ) and shows the balance
        ' read by FillByKH.
        TestServer.Use()
        Dim card As String = Unique("M")
        Dim jf As New drabeDexDataSet6TableAdapters.JFTableAdapter()
        Dim ds As New drabeDexDataSet6()
        Call New drabeDexDataSetTableAdapters.CusTableAdapter().InsertQuery(card, "李四", "", "", "二路2号", "13900000000", "",
            Today, "普通会员", "正常", "租赁部", "管理员", "", "", "", "", "电话", "")
        jf.CZ(1234.5D, card)
        jf.CZ(200.05D, card)
        Assert.Equal(1, jf.FillByKH(ds.JF, card))
        Assert.Equal(1434.55D, CDec(ds.JF.Rows(0)("ZHYE")))
    End Sub

End Class
