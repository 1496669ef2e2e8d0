' Stands in for Microsoft SQL Server, which drabeDex reaches through System.Data.SqlClient (and the
' OleDb stand-in built on it). It listens on 127.0.0.1, speaks the part of TDS 7.4 that Mono's
' SqlClient uses and runs the statements on SQLite (Mono.Data.Sqlite) in one database file.
'
' Usage: mono SqlServer.exe <database file> [port (default 1433)] [schema script]
' A database file that does not exist yet is created from the schema script (by default
' src/drabeDex.sql, looked for in the folders above the program).
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        Dim dbPath As String = If(args.Length > 0, args(0), "drabeDex.db")
        Dim port As Integer = If(args.Length > 1, CInt(args(1)), 1433)
        Dim script As String = If(args.Length > 2, args(2), FindScript())
        Try
            Database.Init(dbPath, script)
        Catch ex As Exception
            Console.Error.WriteLine("SQL Server stand-in: cannot prepare " & dbPath & ": " & ex.Message)
            Return 1
        End Try
        TdsSession.WarmUp()
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        Try
            listener.Start()
        Catch ex As SocketException
            Console.Error.WriteLine("SQL Server stand-in: cannot listen on 127.0.0.1:" & port & ": " & ex.Message)
            Return 1
        End Try
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", database " & Path.GetFullPath(dbPath))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub()
                                         Dim session As New TdsSession(client)
                                         session.Run()
                                     End Sub)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Function

    ''' <summary>src/drabeDex.sql in the nearest folder above the program that has one.</summary>
    Private Function FindScript() As String
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        While dir IsNot Nothing
            Dim candidate As String = Path.Combine(dir, "src", "drabeDex.sql")
            If File.Exists(candidate) Then Return candidate
            dir = Path.GetDirectoryName(dir.TrimEnd(Path.DirectorySeparatorChar))
        End While
        Return Nothing
    End Function
End Module
