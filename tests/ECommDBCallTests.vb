Imports drabeDex

''' <summary>
''' eCommDBCall's lookups, staff and purchase requests, through the OleDb stand-in against the SQL
''' Server stand-in. Each call gets its own eCommDBCall, as the forms do (some Show functions drop
''' the connection when done).
''' </summary>
Public Class ECommDBCallTests
    ''' <summary>
    ''' The constructor runs for each test instance, so every test starts after TestServer.Use.
    ''' </summary>
    Public Sub New()
        TestServer.Use()
    End Sub

    ''' <summary>
    ''' Eight hex digits from a new GUID keep names from different runs apart.
    ''' </summary>
    Private Shared Function Unique(ByVal prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Private Shared Function Names(ByVal items As Collection) As List(Of String)
        Dim result As New List(Of String)
        For Each item As Object In items
            ' The MC member is read late-bound, so this works for any listed type with an MC
            ' member.
            result.Add(CStr(item.MC))
        Next
        Return result
    End Function

    <Fact>
    Public Sub LookupEntryIsAddedListedAndDeletedByName()
        Dim name As String = Unique("币种")
        Call New eCommDBCall().AddBZ(name)

        Dim listed As Collection = New eCommDBCall().ShowBZ()
        Dim added As BZ = listed.Cast(Of BZ)().Single(Function(b) CStr(b.MC) = name)
        ' Only a positive ID is checked; the exact value depends on how many rows the table has
        ' seen before.
        Assert.True(CInt(added.ID) > 0)

        Call New eCommDBCall().DeleteBZ(name)
        Assert.DoesNotContain(name, Names(New eCommDBCall().ShowBZ()))
    End Sub

    <Fact>
    Public Sub StaffMemberGetsALoginRightsAndANewPassword()
        ' The quote and the question mark sit inside the SQL's own literals and must stay text.
        Dim name As String = Unique("O'Neil?")
        Dim user As String = Unique("u")
        ' The date is passed as a Date here, while ModifyEmployee takes it as text.
        Call New eCommDBCall().AddEmployee(name, "地址", "L1", "C1", "1390000", "男", "30", New Date(2026, 1, 5), "本科", "", "正式", "采购员")

        ' Exactly one match shows that the quote and the question mark reached the stored row and
        ' the lookup as plain text.
        Dim found As Collection = New eCommDBCall().ShowEmployeeByNM(name)
        Assert.Equal(1, found.Count)
        Dim staff As Employee = found(1)
        Assert.Equal(name, staff.EmployeeName)
        Assert.True(CInt(staff.ID) > 0)

        ' The rights string is stored as given, commas included, and GetPowerS must return it
        ' unchanged.
        Call New eCommDBCall().ModifyQX1(name, user, ",3,,12,", "pw1")
        Assert.Equal(1, New eCommDBCall().TestPwd(user, "pw1").Count)
        ' A wrong password gives an empty Collection, not an exception.
        Assert.Equal(0, New eCommDBCall().TestPwd(user, "wrong").Count)
        Assert.Equal(",3,,12,", CStr(CType(New eCommDBCall().GetPowerS(user)(1), Employee).Powers))

        ' ModifyMM finds the account by login. Afterwards only the new password matches.
        Call New eCommDBCall().ModifyMM(user, "pw2")
        Assert.Equal(0, New eCommDBCall().TestPwd(user, "pw1").Count)
        Assert.Equal(1, New eCommDBCall().TestPwd(user, "pw2").Count)
    End Sub

    <Fact>
    Public Sub SeededAdministratorLogsInWithEveryRight()
        Dim login As Collection = New eCommDBCall().TestPwd("admin", "123")
        Assert.Equal(1, login.Count)

        ' GetPo loads the admin's rights into Module1, where TestPower reads them, so it must run
        ' before the loop.
        Module1.GetPo("admin")
        ' Every right ID from 1 to 301 is checked, and the message names the first one that fails.
        For id As Integer = 1 To 301
            Assert.True(Module1.TestPower(id), "right " & id)
        Next
    End Sub

    <Fact>
    Public Sub PurchaseRequestKeepsItsLinesAndIsApproved()
        Dim bh As String = Unique("SQ")
        Call New eCommDBCall().AddCGSQ(bh, CStr(New Date(2026, 12, 1)), "办公用品", "一号库", "张三", "采购部", "")
        Call New eCommDBCall().AddCGSQNR(bh, "打印纸", "A4", "箱", "5", "采购部", "")
        Call New eCommDBCall().AddCGSQNR(bh, "墨盒", "黑", "个", "2", "采购部", "")

        Dim lines As Collection = New eCommDBCall().ShowCGSQNRByBH(bh)
        ' The lines are sorted ordinally before comparing because the query's row order is not
        ' what is tested.
        Assert.Equal({"墨盒", "打印纸"}, Names(lines).OrderBy(Function(n) n, StringComparer.Ordinal).ToArray())
        Assert.Equal(5D, CDec(lines.Cast(Of CGSQNR)().First(Function(l) CStr(l.MC) = "打印纸").SL))

        Dim head As CGSQ = New eCommDBCall().ShowCGSQByBH(bh)(1)
        ' CGSQSH takes the header ID as text, while ShowCGSQByID is given head.ID directly.
        Call New eCommDBCall().CGSQSH(CStr(head.ID), "审核")
        Dim approved As CGSQ = New eCommDBCall().ShowCGSQByID(head.ID)(1)
        Assert.Equal("审核", CStr(approved.Status))
        Assert.Equal(bh, CStr(approved.BH))
    End Sub

    <Fact>
    Public Sub EnquiryLinesComeBackWithTheirIds()
        Dim gldd As String = Unique("XJ")
        Dim ds As New drabeDexDataSet3()
        Dim line As DataRow = ds.CGXJNR.NewRow()
        line("GLDD") = gldd
        line("MC") = "打印纸"
        ds.CGXJNR.Rows.Add(line)
        ' The line is saved through the typed DataSet's TableAdapter. The test then relies on
        ' CGXJNRID being filled back into the row, so it can compare that ID with what eCommDBCall
        ' returns.
        Call New drabeDexDataSet3TableAdapters.CGXJNRTableAdapter().Update(New DataRow() {line})

        Dim listed As Collection = New eCommDBCall().ShowCGXJNRByBH(gldd)
        Assert.Equal(1, listed.Count)
        Assert.Equal(CStr(line("CGXJNRID")), CStr(CType(listed(1), CGXJNR).ID))
    End Sub

    <Fact>
    Public Sub GoodsAreFoundByANumberWithLettersOrLeadingZeros()
        Dim letters As String = Unique("HW")
        ' "00" followed by a number from 1000 to 29999 gives a BH such as "0012345". A lookup that
        ' treated BH as a number would lose the leading zeros and find nothing.
        Dim zeros As String = "00" & New Random().Next(1000, 30000)
        For Each bh As String In {letters, zeros}
            Call New eCommDBCall().AddHWXX(bh, "打印机", "激光", "A4", "690", "HP", "台", 1200.5, "1500", "0", "0", "0", "0", "", "2", "20")
        Next

        For Each bh As String In {letters, zeros}
            Dim found As Collection = New eCommDBCall().ShowHWXXByBM(bh)
            Assert.Equal(1, found.Count)
            Assert.Equal(bh, CStr(CType(found(1), HWXX).BH))
            ' Each found row is deleted by its ID, which also cleans up both inserts.
            Call New eCommDBCall().DeleteHWXX(CStr(CType(found(1), HWXX).ID))
        Next
    End Sub
End Class
