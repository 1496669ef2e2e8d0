' Part of the SQL Server stand-in (see Program.vb): one client connection, speaking TDS 7.4 as
' SqlClient expects it (PRELOGIN, LOGIN7, SQL batch, RPC sp_executesql, transaction manager).
Imports System.Net.Sockets

Class TdsSession
    Private Const ServerVersion As Integer = &HB000834 ' 11.0.2100 (SQL Server 2012)
    ' Chinese_PRC_CI_AS: LCID 0x0804, ignore case/kana/width, code page 936 for varchar data.
    Friend Shared ReadOnly Collation As Byte() = {&H4, &H8, &H90, &H1, &H0}
    Friend Shared ReadOnly AnsiEncoding As Encoding = Encoding.GetEncoding(936)

    ' DRABEDEX_SQL_TRACE=1 writes each statement as SQLite gets it, and each error, to stderr.
    Private Shared ReadOnly Trace As Boolean = Environment.GetEnvironmentVariable("DRABEDEX_SQL_TRACE") = "1"

    Private ReadOnly client As TcpClient
    Private stream As NetworkStream
    Private packetSize As Integer = 4096
    Private packetId As Byte
    Private db As SqliteConnection
    Private transactionId As Long

    Sub New(client As TcpClient)
        Me.client = client
    End Sub

    ''' <summary>
    ''' Runs a login, a batch and an sp_executesql call once before the port opens, so that the first
    ''' clients find the code compiled: Mono's SqlClient fails a login whose answer is slow to come
    ''' ("non-blocking socket would block") when several connections open at once.
    ''' </summary>
    Shared Sub WarmUp()
        Dim session As New TdsSession(Nothing)
        Try
            Dim w As New TdsWriter()
            session.Prelogin(w)
            session.Login(New Byte(93) {}, w)
            Dim batch As New TdsWriter()
            batch.U32(4) : batch.Bytes(Encoding.Unicode.GetBytes("SELECT 1 AS a, N'x' + 'y' AS b, 1.5 AS c, GETDATE() AS d, YEAR(GETDATE()) AS e; SELECT * FROM sqlite_master WHERE 1 = 0"))
            session.SqlBatch(batch.ToArray(), w)
            Dim rpc As New TdsWriter()
            rpc.U32(4) : rpc.U16(&HFFFF) : rpc.U16(10) : rpc.U16(0)
            For Each text As String In {"SELECT @p AS p, @q AS q", "@p int, @q nvarchar(10)"}
                rpc.U8(0) : rpc.U8(0) : rpc.U8(&HE7) : rpc.U16(8000) : rpc.Bytes(Collation) : rpc.U16(text.Length * 2) : rpc.Bytes(Encoding.Unicode.GetBytes(text))
            Next
            rpc.BVarChar("@p") : rpc.U8(0) : rpc.U8(&H26) : rpc.U8(4) : rpc.U8(4) : rpc.U32(1)
            rpc.BVarChar("@q") : rpc.U8(0) : rpc.U8(&HE7) : rpc.U16(20) : rpc.Bytes(Collation) : rpc.U16(2) : rpc.Bytes(Encoding.Unicode.GetBytes("q"))
            session.Rpc(rpc.ToArray(), w)
        Finally
            If session.db IsNot Nothing Then session.db.Dispose()
        End Try
    End Sub

    Sub Run()
        Try
            stream = client.GetStream()
            Do
                Dim type As Byte, status As Byte
                Dim msg As Byte() = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                Dim w As New TdsWriter()
                ' RESETCONNECTION: a pooled connection is handed out again; like sp_reset_connection
                ' this ends its transaction and drops its temporary tables (a new SQLite connection).
                If (status And &H8) <> 0 AndAlso db IsNot Nothing Then
                    EndTransaction(False)
                    db.Dispose()
                    db = Database.Open()
                    w.U8(&HE3) : w.U16(3) : w.U8(18) : w.U8(0) : w.U8(0) ' ENVCHANGE: reset acknowledged
                End If
                Try
                    Select Case type
                        Case 18 : Prelogin(w)
                        Case 16 : Login(msg, w)
                        Case 1 : SqlBatch(msg, w)
                        Case 3 : Rpc(msg, w)
                        Case 14 : TransactionManager(msg, w)
                        Case 6 : w.Done(&HFD, &H20, 0, 0)
                        Case Else
                            w.ErrorToken(50000, "Unsupported TDS packet type " & type & ".")
                            w.Done(&HFD, 2, 0, 0)
                    End Select
                Catch ex As Exception When Not TypeOf ex Is IOException
                    w = New TdsWriter()
                    w.ErrorToken(If(TypeOf ex Is TdsException, CType(ex, TdsException).Number, 50000), ex.Message)
                    w.Done(&HFD, 2, 0, 0)
                End Try
                Send(w)
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.Error.WriteLine("SQL Server stand-in: " & ex.ToString())
        Finally
            Try
                EndTransaction(False)
                If db IsNot Nothing Then db.Dispose()
            Catch
            End Try
            client.Close()
        End Try
    End Sub

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream()
        Dim header(7) As Byte
        status = 0
        Do
            If Not ReadFully(header, 8) Then Return Nothing
            type = header(0)
            status = status Or header(1)
            Dim length As Integer = (CInt(header(2)) << 8) Or header(3)
            Dim data(length - 9) As Byte
            If length > 8 AndAlso Not ReadFully(data, length - 8) Then Return Nothing
            body.Write(data, 0, length - 8)
            If (header(1) And 1) <> 0 Then Exit Do
        Loop
        Return body.ToArray()
    End Function

    Private Function ReadFully(buffer As Byte(), count As Integer) As Boolean
        Dim got As Integer = 0
        While got < count
            Dim n As Integer = stream.Read(buffer, got, count - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    Private Sub Send(w As TdsWriter)
        Dim data As Byte() = w.ToArray()
        Dim pos As Integer = 0
        Dim room As Integer = packetSize - 8
        Do
            Dim n As Integer = Math.Min(room, data.Length - pos)
            Dim last As Boolean = pos + n >= data.Length
            Dim packet(n + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And &HFF)
            ' Bytes 4 and 5 of the packet header carry the session id, and every connection
            ' reports 51 here, whereas SQL Server gives each session its own.
            packet(5) = 51
            packetId = CByte((packetId + 1) And &HFF)
            packet(6) = packetId
            Array.Copy(data, pos, packet, 8, n)
            stream.Write(packet, 0, packet.Length)
            pos += n
            If last Then Exit Do
        Loop
    End Sub

    Private Sub Prelogin(w As TdsWriter)
        ' Options VERSION, ENCRYPTION (2 = not supported), INSTOPT, MARS; then their data.
        Dim options As Byte() = {0, 1, 2, 4}
        Dim lengths As Integer() = {6, 1, 1, 1}
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            w.U8(options(i)) : w.U16BE(offset) : w.U16BE(lengths(i))
            offset += lengths(i)
        Next
        w.U8(&HFF)
        w.U32BE(ServerVersion) : w.U16(0)
        ' MARS is always answered as off, whatever the client asks, while SQL Server can turn it
        ' on when requested.
        w.U8(2) : w.U8(0) : w.U8(0)
    End Sub

    Private Sub Login(msg As Byte(), w As TdsWriter)
        ' The user name and password in LOGIN7 are never read, so every login succeeds, unlike SQL
        ' Server, which checks them and fails a bad login with error 18456.
        Dim requested As Integer = BitConverter.ToInt32(msg, 8)
        If requested >= 512 AndAlso requested <= 32767 Then packetSize = requested
        Dim dbOffset As Integer = BitConverter.ToUInt16(msg, 68)
        Dim dbLength As Integer = BitConverter.ToUInt16(msg, 70)
        Dim catalog As String = Encoding.Unicode.GetString(msg, dbOffset, dbLength * 2)
        If catalog = "" Then catalog = "master"
        db = Database.Open()
        ' The requested database name is reported as current without any check, whereas SQL Server
        ' refuses a login to a database that does not exist.
        w.EnvChange(1, catalog, "master")
        w.U8(&HE3) : w.U16(3 + Collation.Length) : w.U8(7) : w.U8(CByte(Collation.Length)) : w.Bytes(Collation) : w.U8(0)
        Dim prog As String = "Microsoft SQL Server"
        w.U8(&HAD) : w.U16(1 + 4 + 1 + prog.Length * 2 + 4)
        w.U8(1) : w.U32BE(&H74000004) : w.BVarChar(prog) : w.U32BE(ServerVersion)
        w.EnvChange(4, packetSize.ToString(), "4096")
        w.Done(&HFD, 0, 0, 0)
    End Sub

    Private Shared Function SkipAllHeaders(msg As Byte()) As Integer
        If msg.Length < 4 Then Return 0
        Dim total As Integer = BitConverter.ToInt32(msg, 0)
        Return If(total >= 4 AndAlso total <= msg.Length, total, 0)
    End Function

    Private Sub SqlBatch(msg As Byte(), w As TdsWriter)
        Dim start As Integer = SkipAllHeaders(msg)
        Dim sql As String = Encoding.Unicode.GetString(msg, start, msg.Length - start)
        Execute(sql, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), w, False)
    End Sub

    Private Sub Rpc(msg As Byte(), w As TdsWriter)
        Dim r As New TdsReader(msg, SkipAllHeaders(msg))
        While Not r.AtEnd
            Dim name As String
            Dim nameLength As Integer = r.U16()
            If nameLength = &HFFFF Then
                Dim procId As Integer = r.U16()
                name = If(procId = 10, "sp_executesql", "procedure #" & procId)
            Else
                name = r.Unicode(nameLength)
            End If
            r.U16() ' option flags
            Dim values As New List(Of Object)
            Dim names As New List(Of String)
            While Not r.AtEnd AndAlso r.Peek() <> &H80 AndAlso r.Peek() <> &HFF
                names.Add(r.Unicode(r.U8()))
                ' These flags are discarded and no RETURNVALUE token is ever written, so output
                ' parameters get nothing back, unlike SQL Server.
                r.U8() ' status flags (by reference / default)
                values.Add(r.TypedValue())
            End While
            If Not r.AtEnd Then r.U8() ' batch separator
            Dim procName As String = name.Split("."c).Last().Trim("["c, "]"c)
            ' Only sp_executesql runs here; any other procedure, such as sp_prepare or sp_execute,
            ' gets error 2812, where SQL Server would run it.
            If Not String.Equals(procName, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                w.ErrorToken(2812, "Could not find stored procedure '" & name & "'.")
                w.Done(&HFE, If(r.AtEnd, 2, 3), 0, 0)
                Continue While
            End If
            Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For i As Integer = 2 To values.Count - 1
                Dim pname As String = names(i)
                If Not pname.StartsWith("@") Then pname = "@" & pname
                parameters(pname) = values(i)
            Next
            Dim ok As Boolean = Execute(CStr(values(0)), parameters, w, True)
            w.U8(&H79) : w.U32(If(ok, 0, 1))
            w.Done(&HFE, If(ok, 0, 2) Or If(r.AtEnd, 0, 1), 0, 0)
        End While
    End Sub

    ''' <summary>Runs the statements of one batch, writing their results; False after an error.</summary>
    Private Function Execute(sql As String, parameters As Dictionary(Of String, Object), w As TdsWriter, inProc As Boolean) As Boolean
        Dim doneToken As Byte = If(inProc, CByte(&HFF), CByte(&HFD))
        Dim statements As List(Of Statement)
        Try
            statements = Translator.Translate(sql, parameters)
        Catch ex As Exception
            w.ErrorToken(102, ex.Message)
            w.Done(doneToken, 2, 0, 0)
            Return False
        End Try
        If statements.Count = 0 Then
            If Not inProc Then w.Done(doneToken, 0, 0, 0)
            Return True
        End If
        For i As Integer = 0 To statements.Count - 1
            Dim more As Integer = If(i < statements.Count - 1 OrElse inProc, 1, 0)
            Dim st As Statement = statements(i)
            If Trace Then Console.Error.WriteLine("[sql] " & st.Sql)
            Try
                Dim result As StatementResult = Database.Run(db, st, parameters)
                If result.Columns IsNot Nothing Then
                    Dim part As New TdsWriter()
                    part.ColumnMetadata(result.Columns)
                    For Each row As Object() In result.Rows
                        part.Row(result.Columns, row)
                    Next
                    w.Bytes(part.ToArray())
                    w.Done(doneToken, &H10 Or more, &HC1, result.Rows.Count)
                ElseIf result.RowsAffected >= 0 Then
                    w.Done(doneToken, &H10 Or more, st.CommandCode, result.RowsAffected)
                Else
                    w.Done(doneToken, more, st.CommandCode, 0)
                End If
            Catch ex As Exception
                If Trace Then Console.Error.WriteLine("[error] " & ex.Message)
                w.ErrorToken(Database.ErrorNumber(ex), Database.ErrorMessage(ex))
                w.Done(doneToken, 2 Or If(inProc, 1, 0), st.CommandCode, 0)
                ' The rest of the batch is skipped after the first failing statement, while SQL
                ' Server goes on after most statement-level errors, such as a constraint
                ' violation, when XACT_ABORT is off.
                Return False
            End Try
        Next
        Return True
    End Function

    Private Sub TransactionManager(msg As Byte(), w As TdsWriter)
        Dim r As New TdsReader(msg, SkipAllHeaders(msg))
        Dim request As Integer = r.U16()
        Select Case request
            Case 5 ' begin
                EndTransaction(False)
                ' BEGIN IMMEDIATE takes SQLite's write lock for the whole database at once, so no
                ' other connection can write until this transaction ends, where SQL Server would
                ' lock only what is touched.
                Database.Transaction(db, "BEGIN IMMEDIATE")
                transactionId += 1
                w.U8(&HE3) : w.U16(1 + 1 + 8 + 1) : w.U8(8) : w.U8(8) : w.I64(transactionId) : w.U8(0)
            Case 7, 8 ' commit, rollback
                Dim id As Long = transactionId
                EndTransaction(request = 7)
                w.U8(&HE3) : w.U16(1 + 1 + 1 + 8) : w.U8(CByte(If(request = 7, 9, 10))) : w.U8(0) : w.U8(8) : w.I64(id)
            Case 9 ' save point: nothing to keep
            Case Else
                Throw New TdsException(50000, "Unsupported transaction manager request " & request & ".")
        End Select
        w.Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub EndTransaction(commit As Boolean)
        If db IsNot Nothing AndAlso Database.InTransaction(db) Then
            Database.Transaction(db, If(commit, "COMMIT", "ROLLBACK"))
        End If
    End Sub
End Class

Class TdsException
    Inherits Exception
    ReadOnly Property Number As Integer
    Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class
