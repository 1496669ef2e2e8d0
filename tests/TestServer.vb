''' <summary>
''' Points the program's settings at the SQL Server stand-in that build-and-test.sh started
''' (its port in DRABEDEX_SQL_PORT), before a test reaches the database.
''' </summary>
Public Module TestServer
    Public Sub Use()
        Dim port As String = If(Environment.GetEnvironmentVariable("DRABEDEX_SQL_PORT"), "1433")
        Dim server As String = "127.0.0.1," & port
        Dim settings = drabeDex.My.MySettings.Default
        settings("SqlServer") = server
        settings("drabeDexConnectionString") = "Data Source=" & server & ";Initial Catalog=OfficeEquipmentRental;User ID=sa;Password=YOUR_PASSWORD"
        drabeDex.Module2.myConnection = "Provider=SQLOLEDB;Data Source=" & server & ";Initial Catalog=OfficeEquipmentRental;User ID=sa;Password=YOUR_PASSWORD"
        drabeDex.Module2.myConnection1 = "server=" & server & ";Initial Catalog=OfficeEquipmentRental;User ID=sa;Password=YOUR_PASSWORD"
    End Sub
End Module
