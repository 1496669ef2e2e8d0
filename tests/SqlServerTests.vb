Imports System.Data.SqlClient

''' <summary>
''' The program's SqlClient connection string (My.Settings.drabeDexConnectionString) reaches the
''' database: typed insert-and-refresh batches, SqlTransaction and error reporting.
''' Each test works in a temporary table of its own connection.
''' </summary>
Public Class SqlServerTests
    ''' <summary>
    ''' The caller owns and must dispose the open connection. #Rent is a temporary table visible
    ''' only to this session, so each test starts empty with RentID seeded at 1, and the table
    ''' disappears when the connection closes.
    ''' </summary>
    Private Shared Function OpenWithTable() As SqlConnection
        TestServer.Use()
        Dim cn As New SqlConnection(drabeDex.My.MySettings.Default.drabeDexConnectionString)
        cn.Open()
        Using cmd As New SqlCommand("CREATE TABLE #Rent ([RentID] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [MC] nvarchar(50) NULL, [Price] money NULL, [DateOn] datetime NULL)", cn)
            cmd.ExecuteNonQuery()
        End Using
        Return cn
    End Function

    <Fact>
    Public Sub InsertThenSelectByScopeIdentityReturnsTheTypedRow()
        Using cn As SqlConnection = OpenWithTable()
            ' SCOPE_IDENTITY returns the identity created by the insert in this same batch, so the
            ' SELECT reads back exactly the new row.
            Dim cmd As New SqlCommand("INSERT INTO [#Rent] ([MC], [Price], [DateOn]) VALUES (@MC, @Price, @DateOn);" & vbCrLf &
                                      "SELECT RentID, MC, Price, DateOn FROM [#Rent] WHERE (RentID = SCOPE_IDENTITY())", cn)
            cmd.Parameters.Add("@MC", SqlDbType.NVarChar, 50).Value = "复印机"
            ' Money maps to Decimal, so 12.5 round-trips without floating-point error.
            cmd.Parameters.Add("@Price", SqlDbType.Money).Value = 12.5D
            cmd.Parameters.Add("@DateOn", SqlDbType.DateTime).Value = New DateTime(2024, 5, 6, 7, 8, 9)
            Dim table As New DataTable()
            ' Fill returns the number of rows loaded from the SELECT, here 1, not the insert's
            ' affected count.
            Dim affected As Integer = New SqlDataAdapter(cmd).Fill(table)

            Assert.Equal(1, affected)
            Dim row As DataRow = table.Rows(0)
            ' The value is 1 because the temporary table is new for this connection.
            Assert.Equal(1, DirectCast(row("RentID"), Integer))
            Assert.Equal("复印机", DirectCast(row("MC"), String))
            Assert.Equal(12.5D, DirectCast(row("Price"), Decimal))
            Assert.Equal(New DateTime(2024, 5, 6, 7, 8, 9), DirectCast(row("DateOn"), DateTime))
        End Using
    End Sub

    <Fact>
    Public Sub RolledBackTransactionLeavesNoRow()
        Using cn As SqlConnection = OpenWithTable()
            Using tx As SqlTransaction = cn.BeginTransaction()
                ' While a transaction is open on the connection, each command on it must be given
                ' that transaction.
                Dim insert As New SqlCommand("INSERT INTO [#Rent] ([MC]) VALUES (N'临时')", cn, tx)
                Assert.Equal(1, insert.ExecuteNonQuery())
                tx.Rollback()
            End Using
            ' After the rollback, the row counted as inserted is gone.
            Assert.Equal(0, New SqlCommand("SELECT COUNT(*) FROM [#Rent]", cn).ExecuteScalar())
        End Using
    End Sub

    <Fact>
    Public Sub FailingStatementRaisesSqlExceptionWithTheMessage()
        Using cn As SqlConnection = OpenWithTable()
            Dim bad As New SqlCommand("SELECT MC FROM NoSuchTable", cn)
            ' The server error surfaces from ExecuteReader, and its message names the missing
            ' object.
            Dim ex = Assert.Throws(Of SqlException)(Sub() bad.ExecuteReader())
            Assert.Contains("NoSuchTable", ex.Message)
        End Using
    End Sub
End Class
