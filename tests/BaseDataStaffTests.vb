Imports drabeDex

''' <summary>
''' The base-data forms' jobs (frmCK, frmCGLX, frmZFFS, frmJLDW, frmBM, frmEmployee, frmHW)
''' through the eCommDBCall calls they make, against the SQL Server stand-in. Each call gets its
''' own eCommDBCall, as the forms do.
''' </summary>
Public Class BaseDataStaffTests
    ''' <summary>
    ''' The constructor runs before every test because xUnit builds a new instance of the class for
    ''' each Fact, so TestServer.Use always precedes the test's first eCommDBCall.
    ''' </summary>
    Public Sub New()
        TestServer.Use()
    End Sub

    ''' <summary>
    ''' The helper appends the first 8 hex digits of a new GUID, so "HW" gives something like
    ''' "HW3f2a9c1b". Names from other runs on the same database are then unlikely to match, which
    ''' keeps the Single and Contains checks on this test's own rows.
    ''' </summary>
    Private Shared Function Unique(ByVal prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>
    ''' The MC member is read late-bound from each Object, so one helper serves every entity whose
    ''' listed name is MC. This needs Option Strict Off.
    ''' </summary>
    Private Shared Function Names(ByVal items As Collection) As List(Of String)
        Dim result As New List(Of String)
        For Each item As Object In items
            result.Add(CStr(item.MC))
        Next
        Return result
    End Function

    ''' <summary>A name-only list: what is added is listed, and deleting by name removes it.</summary>
    Private Shared Sub AddedListedDeleted(ByVal add As Action(Of String), ByVal show As Func(Of Collection), ByVal delete As Action(Of String))
        ' The apostrophe and the CJK character check that a name holding a quote and non-ASCII
        ' text goes through add, show and delete unchanged.
        Dim name As String = Unique("O'名")
        add(name)
        Assert.Contains(name, Names(show()))
        ' Deletion here is by name rather than by ID, so the second show proves that the name
        ' alone was enough to remove the row.
        delete(name)
        Assert.DoesNotContain(name, Names(show()))
    End Sub

    <Fact>
    Public Sub WarehouseIsAddedListedAndDeleted()
        ' Each lambda builds a fresh eCommDBCall, so add, show and delete never share one object.
        AddedListedDeleted(Sub(n) Call New eCommDBCall().AddCK(n), Function() New eCommDBCall().ShowCK(), Sub(n) Call New eCommDBCall().DeleteCK(n))
    End Sub

    <Fact>
    Public Sub PurchaseTypeIsAddedListedAndDeleted()
        AddedListedDeleted(Sub(n) Call New eCommDBCall().AddCGLX(n), Function() New eCommDBCall().ShowCGLX(), Sub(n) Call New eCommDBCall().DeleteCGLX(n))
    End Sub

    <Fact>
    Public Sub PaymentMethodIsAddedListedAndDeleted()
        AddedListedDeleted(Sub(n) Call New eCommDBCall().AddZFFS(n), Function() New eCommDBCall().ShowZFFS(), Sub(n) Call New eCommDBCall().DeleteZFFS(n))
    End Sub

    <Fact>
    Public Sub UnitIsAddedListedAndDeleted()
        AddedListedDeleted(Sub(n) Call New eCommDBCall().AddJLDW(n), Function() New eCommDBCall().ShowJLDW(), Sub(n) Call New eCommDBCall().DeleteJLDW(n))
    End Sub

    <Fact>
    Public Sub DepartmentIsAddedChangedAndDeleted()
        Dim name As String = Unique("部门")
        Call New eCommDBCall().AddBM("D1", name, "555", "张三")
        ' Single throws if the name is missing or appears twice, so the ID read here is that of
        ' the row just added.
        Dim added As BM = New eCommDBCall().ShowBM().Cast(Of BM)().Single(Function(b) CStr(b.MC) = name)

        ' ModifyBM takes the ID as text while ShowBMByID takes a Short. The returned Collection is
        ' 1-based, so (1) is the first row.
        Call New eCommDBCall().ModifyBM(CStr(added.ID), "D2", name, "666", "李四")
        Dim changed As BM = New eCommDBCall().ShowBMByID(CShort(added.ID))(1)
        Assert.Equal({"D2", "666", "李四"}, {CStr(changed.BH), CStr(changed.Phone), CStr(changed.FZR)})

        Call New eCommDBCall().DeleteBM(CStr(added.ID))
        ' After the delete, the lookup by the same ID gives an empty Collection rather than an
        ' error.
        Assert.Equal(0, New eCommDBCall().ShowBMByID(CShort(added.ID)).Count)
    End Sub

    ''' <summary>
    ''' What frmEmployee saves leaves the login, password and rights that frmPower gave alone, and
    ''' the new staff member is in the list frmPower picks from (ShowEmployee).
    ''' </summary>
    <Fact>
    Public Sub StaffMemberIsListedChangedKeepsTheLoginAndIsDeleted()
        Dim name As String = Unique("员工")
        Dim user As String = Unique("u")
        Call New eCommDBCall().AddEmployee(name, "地址", "L1", "C1", "1390000", "男", "30", New Date(2026, 1, 5), "本科", "", "销售部", "店员")
        Dim added As Employee = New eCommDBCall().ShowEmployee().Cast(Of Employee)().Single(Function(m) CStr(m.EmployeeName) = name)
        ' ModifyQX1 finds the staff member by name and sets the login, rights and password. It
        ' runs before ModifyEmployee so the later TestPwd check shows that the edit left them as
        ' they were.
        Call New eCommDBCall().ModifyQX1(name, user, ",3,", "pw")

        ' The argument order differs from AddEmployee: here age comes before gender, and the date
        ' is passed as culture-formatted text through CStr rather than as a Date.
        Call New eCommDBCall().ModifyEmployee(CStr(added.ID), name, "新地址", "L1", "C1", "1390000", "31", "男", CStr(New Date(2026, 2, 1)), "本科", "", "财务部", "在职", "会计")
        Dim changed As Employee = New eCommDBCall().ShowEmployeeByID(CShort(added.ID))(1)
        Assert.Equal({"财务部", "会计", "在职", "新地址"}, {CStr(changed.EType), CStr(changed.Posi), CStr(changed.Status), CStr(changed.Address)})
        ' The date went in as a string, so this checks that it reads back as the same Date value.
        Assert.Equal(New Date(2026, 2, 1), CDate(changed.PyTime))
        Assert.Equal(1, New eCommDBCall().TestPwd(user, "pw").Count)
        ' ShowEmployeeByWN runs the whole SELECT text it is given. The name is spliced into a
        ' literal here, and this name has no quote in it.
        Dim found As Collection = New eCommDBCall().ShowEmployeeByWN("select * from employee where EmployeeID>=1 and EType like '%财务%' and EmployeeName = '" & name & "'")
        Assert.Equal(1, found.Count)

        Call New eCommDBCall().DeleteEmployee(CStr(added.ID))
        Assert.Equal(0, New eCommDBCall().ShowEmployeeByID(CShort(added.ID)).Count)
    End Sub

    <Fact>
    Public Sub GoodsItemIsAddedChangedFoundAndDeleted()
        Dim bh As String = Unique("HW")
        ' The purchase price is passed as a Double (1200.5), while the sale price and the other
        ' amounts are strings.
        Call New eCommDBCall().AddHWXX(bh, "打印机", "激光", "A4", "690", "HP", "台", 1200.5, "1500", "0", "0", "0", "0", "", "2", "20")
        Dim added As HWXX = New eCommDBCall().ShowHWXX().Cast(Of HWXX)().Single(Function(h) CStr(h.BH) = bh)
        ' 1200.5 is exact as a Double, so comparing it after CDec with 1200.5D holds.
        Assert.Equal(1200.5D, CDec(added.JHJ))

        Call New eCommDBCall().ModifyHWXX(CStr(added.ID), bh, "打印机", "激光", "A4", "690", "Canon", "台", "1100", "1450", "0", "0", "0", "0", "", "3", "30")
        Dim changed As HWXX = New eCommDBCall().ShowHWXXByID(CShort(added.ID))(1)
        Assert.Equal({"Canon", "3", "30"}, {CStr(changed.PP), CStr(changed.DKC), CStr(changed.GKC)})
        Assert.Equal(1450D, CDec(changed.Price))
        ' The LIKE pattern matches any BH containing the tag. The GUID suffix is what makes
        ' exactly one match the expected count.
        Assert.Equal(1, New eCommDBCall().ShowHWXXByWN("select * from hwxx where hwxxID>=1 and BH like '%" & bh & "%'").Count)

        Call New eCommDBCall().DeleteHWXX(CStr(added.ID))
        Assert.Equal(0, New eCommDBCall().ShowHWXXByID(CShort(added.ID)).Count)
    End Sub

    ''' <summary>AddHWXX writes the purchase price with a point whatever the culture's decimal separator.</summary>
    <Fact>
    Public Sub GoodsPurchasePriceIsStoredUnderACommaDecimalCulture()
        Dim bh As String = Unique("HW")
        ' The thread's culture is saved so that the Finally block can restore it even if AddHWXX
        ' throws. Without that, later tests on this thread would run under de-DE.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' de-DE writes 12.5 as "12,5", so the check below passes only if the value reaching the
        ' database still reads as 12.5.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Call New eCommDBCall().AddHWXX(bh, "打印机", "激光", "A4", "690", "HP", "台", 12.5, "15", "0", "0", "0", "0", "", "2", "20")
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        ' This read-back runs after the culture is restored, so only the write happened under
        ' de-DE.
        Dim added As HWXX = New eCommDBCall().ShowHWXX().Cast(Of HWXX)().Single(Function(h) CStr(h.BH) = bh)
        Assert.Equal(12.5D, CDec(added.JHJ))
        Call New eCommDBCall().DeleteHWXX(CStr(added.ID))
    End Sub
End Class
