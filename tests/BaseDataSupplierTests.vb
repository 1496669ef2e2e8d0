Imports drabeDex

''' <summary>
''' The jobs of frmGYSLX, frmGYSDJ, frmGYSLY, frmGYS, frmZHXX, frmWPWH and frmFWLX through their
''' eCommDBCall calls, against the SQL Server stand-in; each call gets its own eCommDBCall, as the forms do.
''' </summary>
Public Class BaseDataSupplierTests
    ''' <summary>
    ''' The constructor runs once per test instance, so TestServer.Use precedes every call the test
    ''' makes.
    ''' </summary>
    Public Sub New()
        TestServer.Use()
    End Sub

    Private Shared Function Unique(ByVal prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Private Shared Function Names(ByVal items As Collection) As List(Of String)
        ' Cast(Of Object) is needed because Collection is not generic. MC is then read late-bound,
        ' as in the other test classes.
        Return items.Cast(Of Object)().Select(Function(item) CStr(item.MC)).ToList()
    End Function

    Private Shared Sub AddedListedAndDeletedByName(ByVal add As Action(Of String), ByVal show As Func(Of Collection), ByVal delete As Action(Of String))
        ' The unique suffix keeps Contains and DoesNotContain tied to this test's row even when
        ' other runs left similar names.
        Dim name As String = Unique("名")
        add(name)
        Assert.Contains(name, Names(show()))
        delete(name)
        Assert.DoesNotContain(name, Names(show()))
    End Sub

    <Fact>
    Public Sub SupplierTypeIsAddedListedAndDeleted()
        AddedListedAndDeletedByName(Sub(n) Call New eCommDBCall().AddGYSLX(n), Function() New eCommDBCall().ShowGYSLX(), Sub(n) Call New eCommDBCall().DeleteGYSLX(n))
    End Sub

    <Fact>
    Public Sub SupplierLevelIsAddedListedAndDeleted()
        AddedListedAndDeletedByName(Sub(n) Call New eCommDBCall().AddGYSDJ(n), Function() New eCommDBCall().ShowGYSDJ(), Sub(n) Call New eCommDBCall().DeleteGYSDJ(n))
    End Sub

    <Fact>
    Public Sub SupplierSourceIsAddedListedAndDeleted()
        AddedListedAndDeletedByName(Sub(n) Call New eCommDBCall().AddGYSLY(n), Function() New eCommDBCall().ShowGYSLY(), Sub(n) Call New eCommDBCall().DeleteGYSLY(n))
    End Sub

    <Fact>
    Public Sub SupplierIsAddedReadByIdChangedAndDeleted()
        Dim name As String = Unique("供应商")
        ' AddGYS takes a long run of positional strings. The assertions below read back only LX,
        ' DJ, LY and Employee, so most positions are left empty.
        Call New eCommDBCall().AddGYS(name, "本地", "010-1", "", "", "", "北京", "", "A", "网络", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "李四", "备注")
        Dim added As GYS = New eCommDBCall().ShowGYS().Cast(Of GYS)().Single(Function(g) CStr(g.MC) = name)

        ' ShowGYSByID takes an Integer ID, while the ZHXX and staff lookups take a Short.
        Dim byId As GYS = New eCommDBCall().ShowGYSByID(CInt(added.ID))(1)
        Assert.Equal({"本地", "A", "网络", "李四"}, {CStr(byId.LX), CStr(byId.DJ), CStr(byId.LY), CStr(byId.Employee)})

        ' The row is renamed to name & "2" and the last argument is cleared. The ID is unchanged,
        ' so the same ShowGYSByID call still finds it.
        Call New eCommDBCall().ModifyGYS(CStr(added.ID), name & "2", "本地", "020-2", "", "", "", "北京", "", "B", "网络", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "李四", "")
        Dim changed As GYS = New eCommDBCall().ShowGYSByID(CInt(added.ID))(1)
        Assert.Equal({name & "2", "020-2", "B"}, {CStr(changed.MC), CStr(changed.Phone), CStr(changed.DJ)})

        ' DeleteGYS takes the ID as an Integer, unlike DeleteZHXX, which takes it as text.
        Call New eCommDBCall().DeleteGYS(CInt(added.ID))
        Assert.Equal(0, New eCommDBCall().ShowGYSByID(CInt(added.ID)).Count)
    End Sub

    <Fact>
    Public Sub AccountIsAddedReadByIdChangedAndDeleted()
        Dim name As String = Unique("账户")
        Call New eCommDBCall().AddZHXX("Z1", name, "6222", "现金")
        ' Single on the unique name gives the ID that the modify, read and delete steps all go by.
        Dim added As ZHXX = New eCommDBCall().ShowZHXX().Cast(Of ZHXX)().Single(Function(z) CStr(z.MC) = name)

        Call New eCommDBCall().ModifyZHXX(CStr(added.ID), "Z2", name, "6228", "银行")
        Dim changed As ZHXX = New eCommDBCall().ShowZHXXByID(CShort(added.ID))(1)
        Assert.Equal({"Z2", "6228", "银行"}, {CStr(changed.BH), CStr(changed.ZH), CStr(changed.Descri)})

        Call New eCommDBCall().DeleteZHXX(CStr(added.ID))
        Assert.Equal(0, New eCommDBCall().ShowZHXXByID(CShort(added.ID)).Count)
    End Sub

    <Fact>
    Public Sub ProductTypeKeepsItsNamesWhichAreChangedAndDeleted()
        Dim lx As String = Unique("类")
        ' AddCPLX returns nothing, so the new type's ID is read back by looking the type up by
        ' name.
        Call New eCommDBCall().AddCPLX(lx)
        Dim lxId As String = CStr(New eCommDBCall().ShowCPLXByMC(lx)(1).ID)
        ' Both names end in the unique type name, so the list for this type can be compared as an
        ' exact array below.
        Call New eCommDBCall().AddCPMC(lxId, "A4" & lx)
        Call New eCommDBCall().AddCPMC(lxId, "A3" & lx)
        Dim a4 As CPMC = New eCommDBCall().ShowCPMCByLX(CInt(lxId)).Cast(Of CPMC)().Single(Function(m) CStr(m.MC) = "A4" & lx)

        Call New eCommDBCall().ModifyCPMC(CStr(a4.ID), "B5" & lx)
        ' ModifyCPMC works by ID but DeleteCPMC works by name. After both calls, A4 has become B5
        ' and A3 is gone.
        Call New eCommDBCall().DeleteCPMC("A3" & lx)
        Assert.Equal({"B5" & lx}, Names(New eCommDBCall().ShowCPMCByLX(CInt(lxId))).ToArray())

        Call New eCommDBCall().ModifyCPLX(lxId, lx & "改")
        ' Renaming keeps the ID: looking up the new name returns the lxId read before the rename.
        Assert.Equal(lxId, CStr(New eCommDBCall().ShowCPLXByMC(lx & "改")(1).ID))
        Call New eCommDBCall().DeleteCPLX(lx & "改")
        Assert.DoesNotContain(lx & "改", Names(New eCommDBCall().ShowCPLX()))
    End Sub

    <Fact>
    Public Sub ServiceTypeKeepsItsNamesWhichAreChangedAndDeleted()
        ' LX.LX and MC.MC are what frmFWNR and frmFWLX list.
        Dim lx As String = Unique("服")
        Call New eCommDBCall().AddLX(lx)
        ' The type object exposes its name as LX rather than MC, which is why Names is not used on
        ' ShowFWLX's result.
        Dim type As LX = New eCommDBCall().ShowFWLXByMC(lx)(1)
        Assert.Contains(lx, New eCommDBCall().ShowFWLX().Cast(Of LX)().Select(Function(t) CStr(t.LX)))
        ' The type ID goes to AddFWMC as text but to ShowFWMCByLX as an Integer.
        Call New eCommDBCall().AddFWMC(CStr(type.ID), "洗车" & lx)
        Call New eCommDBCall().AddFWMC(CStr(type.ID), "打蜡" & lx)
        Dim wash As MC = New eCommDBCall().ShowFWMCByLX(CInt(type.ID)).Cast(Of MC)().Single(Function(m) CStr(m.MC) = "洗车" & lx)

        Call New eCommDBCall().ModifyFWMC(CStr(wash.ID), "精洗" & lx)
        Call New eCommDBCall().DeleteFWMC("打蜡" & lx)
        Assert.Equal({"精洗" & lx}, Names(New eCommDBCall().ShowFWMCByLX(CInt(type.ID))).ToArray())

        Call New eCommDBCall().ModifyFWLX(CStr(type.ID), lx & "改")
        Assert.Equal(lx & "改", CStr(New eCommDBCall().ShowFWLXByMC(lx & "改")(1).LX))
        ' DeleteLX removes the type by its new name, so the lookup by that name must come back
        ' empty.
        Call New eCommDBCall().DeleteLX(lx & "改")
        Assert.Equal(0, New eCommDBCall().ShowFWLXByMC(lx & "改").Count)
    End Sub
End Class
