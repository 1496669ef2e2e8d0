''' <summary>
''' Checks SqlServerToIp: a comma port comes back unchanged, surrounding spaces are trimmed, and a
''' named instance keeps its suffix while its host no longer reads localhost.
''' </summary>
Public Class Module2Tests
    <Fact>
    Public Sub SqlServerToIpKeepsThePortOrInstanceAfterTheAddress()
        Assert.Equal("127.0.0.1,1433", drabeDex.Module2.SqlServerToIp("127.0.0.1,1433"))
        Assert.Equal("127.0.0.1", drabeDex.Module2.SqlServerToIp(" 127.0.0.1 "))
        Dim named As String = drabeDex.Module2.SqlServerToIp("localhost\SQLEXPRESS")
        Assert.EndsWith("\SQLEXPRESS", named)
        Assert.DoesNotContain("localhost", named)
    End Sub
End Class
