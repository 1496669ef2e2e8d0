' Part of the SQL Server stand-in (see Program.vb): turns a T-SQL batch into SQLite statements.
' Rules: [names] and "names" stay quoted, dbo. goes, N'..' is a plain literal, TOP n becomes LIMIT n,
' "> =" and the like close up, + between strings becomes ||, and the T-SQL functions become SQLite
' expressions or the TSQL_* functions of Functions.vb. CREATE TABLE keeps each column's SQL Server
' type as its declared type (IDENTITY becomes INTEGER PRIMARY KEY AUTOINCREMENT).

Enum TokKind
    Word
    Quoted
    Str
    Param
    Num
    Op
    LParen
    RParen
    Comma
    Semi
    Dot
End Enum

Class Tok
    Public Kind As TokKind
    Public Text As String
    Sub New(kind As TokKind, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub
    Function Is_(ParamArray words As String()) As Boolean
        Return Kind = TokKind.Word AndAlso words.Any(Function(w) String.Equals(w, Text, StringComparison.OrdinalIgnoreCase))
    End Function
End Class

Enum StatementKind
    Normal
    NoOp
    CreateTable
    Ddl
End Enum

''' <summary>One statement ready for SQLite.</summary>
Class Statement
    Public Sql As String
    Public Kind As StatementKind
    Public CommandCode As Integer   ' TDS CurCmd: 0xC1 select, 0xC3 insert, 0xC4 delete, 0xC5 update
    Public Table As String          ' the table a CREATE TABLE makes
    Public Temporary As Boolean
    Public ReadOnly Params As New List(Of String)
End Class

Class Translator
    ''' <summary>
    ''' This gives local time as text with milliseconds, not a datetime value as SQL Server's
    ''' GETDATE does.
    ''' </summary>
    Private Const NowSql As String = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')"

    Private ReadOnly toks As List(Of Tok)
    Private ReadOnly parameters As Dictionary(Of String, Object)
    Private current As Statement
    Private tables As New List(Of String)
    Private triggerTable As String   ' while the body of a CREATE TRIGGER is translated
    Private triggerEvent As String

    Private Sub New(sql As String, parameters As Dictionary(Of String, Object))
        toks = Tokenize(sql)
        Me.parameters = parameters
    End Sub

    Shared Function Translate(sql As String, parameters As Dictionary(Of String, Object)) As List(Of Statement)
        Dim t As New Translator(sql, parameters)
        Dim result As New List(Of Statement)
        For Each range As Tuple(Of Integer, Integer) In t.Split(0, t.toks.Count)
            result.Add(t.Build(range.Item1, range.Item2))
        Next
        Return result
    End Function

    ' ---- tokens ----

    Private Shared Function Tokenize(s As String) As List(Of Tok)
        Dim list As New List(Of Tok)
        Dim i As Integer = 0
        While i < s.Length
            Dim c As Char = s(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "-"c Then
                While i < s.Length AndAlso s(i) <> vbLf
                    i += 1
                End While
            ElseIf c = "/"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "*"c Then
                Dim e As Integer = s.IndexOf("*/", i + 2)
                i = If(e < 0, s.Length, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < s.Length AndAlso s(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim sb As New StringBuilder()
                i += 1
                Do
                    If i >= s.Length Then Throw New TdsException(105, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.")
                    If s(i) = "'"c Then
                        If i + 1 < s.Length AndAlso s(i + 1) = "'"c Then
                            sb.Append("'"c) : i += 2
                        Else
                            i += 1 : Exit Do
                        End If
                    Else
                        sb.Append(s(i)) : i += 1
                    End If
                Loop
                list.Add(New Tok(TokKind.Str, sb.ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close As Char = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder()
                i += 1
                While i < s.Length
                    If s(i) = close Then
                        If i + 1 < s.Length AndAlso s(i + 1) = close Then
                            sb.Append(close) : i += 2 : Continue While
                        End If
                        Exit While
                    End If
                    sb.Append(s(i)) : i += 1
                End While
                i += 1
                list.Add(New Tok(TokKind.Quoted, sb.ToString()))
            ElseIf c = "@"c Then
                Dim st As Integer = i
                i += 1
                If i < s.Length AndAlso s(i) = "@"c Then i += 1
                While i < s.Length AndAlso (Char.IsLetterOrDigit(s(i)) OrElse "_#$".IndexOf(s(i)) >= 0)
                    i += 1
                End While
                list.Add(New Tok(TokKind.Param, s.Substring(st, i - st)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < s.Length AndAlso Char.IsDigit(s(i + 1))) Then
                Dim st As Integer = i
                While i < s.Length AndAlso (Char.IsDigit(s(i)) OrElse s(i) = "."c)
                    i += 1
                End While
                If i < s.Length AndAlso (s(i) = "e"c OrElse s(i) = "E"c) Then
                    i += 1
                    If i < s.Length AndAlso (s(i) = "+"c OrElse s(i) = "-"c) Then i += 1
                    While i < s.Length AndAlso Char.IsDigit(s(i))
                        i += 1
                    End While
                End If
                list.Add(New Tok(TokKind.Num, s.Substring(st, i - st)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim st As Integer = i
                While i < s.Length AndAlso (Char.IsLetterOrDigit(s(i)) OrElse "_#$@".IndexOf(s(i)) >= 0)
                    i += 1
                End While
                list.Add(New Tok(TokKind.Word, s.Substring(st, i - st)))
            ElseIf c = "("c Then
                list.Add(New Tok(TokKind.LParen, "(")) : i += 1
            ElseIf c = ")"c Then
                list.Add(New Tok(TokKind.RParen, ")")) : i += 1
            ElseIf c = ","c Then
                list.Add(New Tok(TokKind.Comma, ",")) : i += 1
            ElseIf c = ";"c Then
                list.Add(New Tok(TokKind.Semi, ";")) : i += 1
            ElseIf c = "."c Then
                list.Add(New Tok(TokKind.Dot, ".")) : i += 1
            Else
                ' Operators; T-SQL lets a comparison be written with a space inside ("> =").
                Dim op As String = c.ToString()
                i += 1
                If "<>!=|".IndexOf(c) >= 0 Then
                    Dim k As Integer = i
                    While k < s.Length AndAlso (s(k) = " "c OrElse s(k) = vbTab)
                        k += 1
                    End While
                    If k < s.Length Then
                        Dim pair As String = op & s(k)
                        If pair = ">=" OrElse pair = "<=" OrElse pair = "<>" OrElse pair = "!=" OrElse pair = "!<" OrElse pair = "!>" OrElse pair = "||" OrElse (pair = "==" AndAlso k = i) Then
                            op = pair : i = k + 1
                        End If
                    End If
                End If
                list.Add(New Tok(TokKind.Op, op))
            End If
        End While
        Return list
    End Function

    Private Function Match(open As Integer) As Integer
        Dim depth As Integer = 0
        For k As Integer = open To toks.Count - 1
            If toks(k).Kind = TokKind.LParen Then depth += 1
            If toks(k).Kind = TokKind.RParen Then
                depth -= 1
                If depth = 0 Then Return k
            End If
        Next
        Throw New TdsException(102, "Incorrect syntax: missing ')'.")
    End Function

    Private Function MatchBack(close As Integer, lowest As Integer) As Integer
        Dim depth As Integer = 0
        For k As Integer = close To lowest Step -1
            If toks(k).Kind = TokKind.RParen Then depth += 1
            If toks(k).Kind = TokKind.LParen Then
                depth -= 1
                If depth = 0 Then Return k
            End If
        Next
        Return lowest
    End Function

    ''' <summary>Top-level comma-separated parts of toks(a..b-1).</summary>
    Private Function SplitArgs(a As Integer, b As Integer) As List(Of Tuple(Of Integer, Integer))
        Dim parts As New List(Of Tuple(Of Integer, Integer))
        Dim st As Integer = a
        Dim k As Integer = a
        While k < b
            If toks(k).Kind = TokKind.LParen Then
                k = Match(k)
            ElseIf toks(k).Kind = TokKind.Comma Then
                parts.Add(Tuple.Create(st, k)) : st = k + 1
            End If
            k += 1
        End While
        If b > a Then parts.Add(Tuple.Create(st, b))
        Return parts
    End Function

    ' ---- statements ----

    ''' <summary>Statement ranges: split at ';' and where a new statement starts without one.</summary>
    Private Function Split(lo As Integer, hi As Integer) As List(Of Tuple(Of Integer, Integer))
        Dim ranges As New List(Of Tuple(Of Integer, Integer))
        Dim st As Integer = lo
        Dim depth As Integer = 0
        Dim valuesSeen As Boolean = False
        For k As Integer = lo To hi - 1
            Dim t As Tok = toks(k)
            If t.Is_("CREATE") AndAlso k + 1 < hi AndAlso toks(k + 1).Is_("TRIGGER") Then
                If k > st Then ranges.Add(Tuple.Create(st, k))
                st = k
                Exit For ' the rest of the batch is the trigger's body
            End If
            If t.Kind = TokKind.LParen Then depth += 1
            If t.Kind = TokKind.RParen Then depth -= 1
            If depth <> 0 Then Continue For
            If t.Kind = TokKind.Semi Then
                If k > st Then ranges.Add(Tuple.Create(st, k))
                st = k + 1 : valuesSeen = False
                Continue For
            End If
            If t.Kind <> TokKind.Word OrElse k = st Then Continue For
            Dim first As Tok = toks(st)
            Dim prev As Tok = toks(k - 1)
            Dim starts As Boolean = False
            If t.Is_("VALUES") Then valuesSeen = True
            If first.Is_("CREATE", "ALTER") Then
                starts = t.Is_("INSERT", "SELECT", "UPDATE", "DELETE", "CREATE", "DROP", "ALTER") AndAlso Not prev.Is_("ON", "FOR", "AS", "UNION", "ALL")
            ElseIf t.Is_("INSERT", "DECLARE", "PRINT", "USE", "CREATE", "DROP", "ALTER", "COMMIT", "BEGIN") Then
                starts = Not first.Is_("BEGIN", "COMMIT", "ROLLBACK") OrElse Not t.Is_("TRAN", "TRANSACTION")
            ElseIf t.Is_("UPDATE", "DELETE") Then
                starts = Not prev.Is_("ON", "FOR")
            ElseIf t.Is_("SET") Then
                starts = Not first.Is_("UPDATE")
            ElseIf t.Is_("SELECT") Then
                If prev.Is_("UNION", "ALL", "EXCEPT", "INTERSECT", "AS") Then
                    starts = False
                ElseIf first.Is_("INSERT") Then
                    starts = valuesSeen
                Else
                    starts = Not first.Is_("WITH")
                End If
            End If
            If starts Then
                ranges.Add(Tuple.Create(st, k))
                st = k : valuesSeen = False
            End If
        Next
        If hi > st Then ranges.Add(Tuple.Create(st, hi))
        Return ranges
    End Function

    Private Function Build(a As Integer, b As Integer) As Statement
        current = New Statement()
        tables = New List(Of String)
        For k As Integer = a To b - 1
            If (toks(k).Kind = TokKind.Word OrElse toks(k).Kind = TokKind.Quoted) AndAlso Database.IsTable(toks(k).Text) Then tables.Add(toks(k).Text)
        Next
        Dim first As Tok = toks(a)
        Dim word As String = If(first.Kind = TokKind.Word, first.Text.ToUpperInvariant(), "")
        Select Case word
            Case "SELECT", "WITH" : current.CommandCode = &HC1
            Case "INSERT" : current.CommandCode = &HC3
            Case "DELETE" : current.CommandCode = &HC4
            Case "UPDATE" : current.CommandCode = &HC5
        End Select
        Select Case word
            Case "SET", "USE", "PRINT"
                ' These do nothing: SET options such as NOCOUNT or IDENTITY_INSERT have no effect,
                ' USE changes no database, and PRINT sends no message, unlike SQL Server.
                current.Kind = StatementKind.NoOp
            Case "BEGIN", "COMMIT", "ROLLBACK"
                ' SQLite keeps no nesting count, so a BEGIN inside an open transaction fails,
                ' whereas SQL Server only raises @@TRANCOUNT; any transaction name after COMMIT or
                ' ROLLBACK is dropped.
                current.Sql = If(word = "BEGIN", "BEGIN IMMEDIATE", word)
            Case "CREATE"
                If b > a + 1 AndAlso toks(a + 1).Is_("TABLE") Then
                    current.Sql = CreateTable(a + 2, b)
                    current.Kind = StatementKind.CreateTable
                ElseIf b > a + 1 AndAlso toks(a + 1).Is_("TRIGGER") Then
                    current.Sql = CreateTrigger(a + 2, b)
                    current.Kind = StatementKind.Ddl
                Else
                    current.Sql = Emit(a, b)
                    current.Kind = StatementKind.Ddl
                End If
            Case "DROP", "ALTER"
                current.Sql = Emit(a, b)
                current.Kind = StatementKind.Ddl
            Case Else
                current.Sql = Emit(a, b)
        End Select
        Return current
    End Function

    ''' <summary>
    ''' CREATE TRIGGER name ON table AFTER|FOR INSERT|UPDATE|DELETE AS statements: a row trigger whose
    ''' statements read the pseudo-tables inserted and deleted as the row's NEW and OLD values.
    ''' </summary>
    Private Function CreateTrigger(a As Integer, b As Integer) As String
        Dim onAt As Integer = a
        While onAt < b AndAlso Not toks(onAt).Is_("ON")
            onAt += 1
        End While
        Dim asAt As Integer = onAt
        While asAt < b AndAlso Not toks(asAt).Is_("AS")
            asAt += 1
        End While
        If asAt + 1 >= b OrElse asAt - onAt < 4 OrElse Not toks(asAt - 2).Is_("AFTER", "FOR") OrElse Not toks(asAt - 1).Is_("INSERT", "UPDATE", "DELETE") Then Throw New TdsException(102, "Incorrect syntax near 'TRIGGER'.")
        triggerTable = toks(asAt - 3).Text
        triggerEvent = toks(asAt - 1).Text.ToUpperInvariant()
        Dim body As New List(Of String)
        For Each range In Split(asAt + 1, b)
            body.Add(Emit(range.Item1, range.Item2))
        Next
        ' The trigger fires once per row, while a SQL Server trigger fires once per statement with
        ' every affected row in inserted and deleted.
        Dim sql As String = "CREATE TRIGGER " & Emit(a, onAt) & " AFTER " & triggerEvent & " ON " & Quote(triggerTable) &
            " FOR EACH ROW BEGIN " & String.Join("; ", body) & "; END"
        triggerTable = Nothing
        Return sql
    End Function

    ''' <summary>The row of pseudo-table inserted (NEW) or deleted (OLD) as a one-row subquery; empty where the event has none.</summary>
    Private Function PseudoTable(name As String) As String
        Dim isNew As Boolean = name.Equals("inserted", StringComparison.OrdinalIgnoreCase)
        Dim none As Boolean = triggerEvent = If(isNew, "DELETE", "INSERT")
        Dim cols = Database.Columns(triggerTable).Select(Function(c) If(none, "NULL", If(isNew, "NEW.", "OLD.") & Quote(c)) & " AS " & Quote(c))
        Return "(SELECT " & String.Join(", ", cols) & If(none, " WHERE 0", "") & ")"
    End Function

    Private Function CreateTable(a As Integer, b As Integer) As String
        Dim open As Integer = a
        While open < b AndAlso toks(open).Kind <> TokKind.LParen
            open += 1
        End While
        If open >= b Then Throw New TdsException(102, "Incorrect syntax near 'TABLE'.")
        Dim name As String = toks(open - 1).Text
        current.Table = name
        ' Both #name and ##name become a TEMP table that only this connection sees, whereas SQL
        ' Server shows a ##name table to every session.
        current.Temporary = name.StartsWith("#")
        Dim elements As List(Of Tuple(Of Integer, Integer)) = SplitArgs(open + 1, Match(open))
        Dim hasIdentity As Boolean = False
        For Each el In elements
            For k As Integer = el.Item1 To el.Item2 - 1
                If toks(k).Is_("IDENTITY") Then hasIdentity = True
            Next
        Next
        Dim parts As New List(Of String)
        For Each el In elements
            Dim k As Integer = el.Item1
            Dim e As Integer = el.Item2
            If toks(k).Is_("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK") Then
                Dim isPrimary As Boolean = False
                For m As Integer = k To e - 1
                    If toks(m).Is_("PRIMARY") Then isPrimary = True
                Next
                If isPrimary AndAlso hasIdentity Then Continue For
                parts.Add(EmitColumnRest(k, e, False))
                Continue For
            End If
            Dim column As String = Quote(toks(k).Text)
            k += 1
            Dim type As String = ""
            If k < e AndAlso toks(k).Kind = TokKind.Word Then
                type = toks(k).Text.ToLowerInvariant()
                k += 1
                If k < e AndAlso toks(k).Kind = TokKind.LParen Then
                    Dim close As Integer = Match(k)
                    Dim args As String = String.Concat(toks.Skip(k).Take(close - k + 1).Select(Function(x) x.Text))
                    type = If(args.ToLowerInvariant() = "(max)", If(type = "varbinary", "varbinary", "ntext"), type & args)
                    k = close + 1
                End If
            End If
            Dim identity As Boolean = False
            For m As Integer = k To e - 1
                If toks(m).Is_("IDENTITY") Then identity = True
            Next
            ' The identity column's type becomes integer, and its seed and increment are dropped
            ' in EmitColumnRest, so numbering starts at 1 and steps by 1 whatever IDENTITY(seed,
            ' step) said.
            If identity Then type = "integer"
            Dim rest As String = EmitColumnRest(k, e, identity)
            If identity AndAlso Not rest.Contains("PRIMARY KEY") Then rest &= " PRIMARY KEY AUTOINCREMENT"
            ' SQLite's NOCASE folds only ASCII letters, so these columns compare
            ' case-insensitively for fewer characters than a case-insensitive SQL Server collation
            ' does.
            If {"char", "varchar", "nchar", "nvarchar", "text", "ntext"}.Contains(type.Split("("c)(0)) Then rest &= " COLLATE NOCASE"
            parts.Add(column & " " & type & " " & rest)
        Next
        Return "CREATE " & If(current.Temporary, "TEMP ", "") & "TABLE " & Quote(name) & " (" & String.Join(", ", parts) & ")"
    End Function

    ''' <summary>A column's constraints (or a table constraint) without what SQLite does not know.</summary>
    Private Function EmitColumnRest(k As Integer, e As Integer, identity As Boolean) As String
        Dim sb As New StringBuilder()
        While k < e
            Dim t As Tok = toks(k)
            If t.Is_("IDENTITY") Then
                k += 1
                If k < e AndAlso toks(k).Kind = TokKind.LParen Then k = Match(k) + 1
                Continue While
            End If
            If t.Is_("CLUSTERED", "NONCLUSTERED", "ROWGUIDCOL") Then k += 1 : Continue While
            If t.Is_("COLLATE") Then k += 2 : Continue While
            If t.Is_("WITH") AndAlso k + 1 < e AndAlso toks(k + 1).Kind = TokKind.LParen Then k = Match(k + 1) + 1 : Continue While
            ' ON followed by a filegroup name is dropped, since SQLite keeps every table in one
            ' file.
            If t.Is_("ON") AndAlso k + 1 < e AndAlso Not toks(k + 1).Is_("DELETE", "UPDATE", "CONFLICT") Then k += 2 : Continue While
            If t.Is_("PRIMARY") AndAlso k + 1 < e AndAlso toks(k + 1).Is_("KEY") Then
                sb.Append(" PRIMARY KEY" & If(identity, " AUTOINCREMENT", ""))
                k += 2
                Continue While
            End If
            If t.Is_("DEFAULT") AndAlso k + 1 < e Then
                ' SQLite takes an expression default only in parentheses: DEFAULT (getdate()).
                Dim st As Integer = k + 1
                If toks(st).Kind = TokKind.Op AndAlso k + 2 < e Then st += 1
                Dim en As Integer = st + 1
                If toks(st).Kind = TokKind.LParen Then
                    en = Match(st) + 1
                ElseIf toks(st).Kind = TokKind.Word AndAlso st + 1 < e AndAlso toks(st + 1).Kind = TokKind.LParen Then
                    en = Match(st + 1) + 1
                End If
                sb.Append(" DEFAULT (").Append(Emit(k + 1, en)).Append(")")
                k = en
                Continue While
            End If
            Dim stop_ As Integer = k + 1
            If t.Kind = TokKind.LParen Then
                stop_ = Match(k) + 1
            ElseIf t.Kind = TokKind.Word AndAlso k + 1 < e AndAlso toks(k + 1).Kind = TokKind.LParen Then
                stop_ = Match(k + 1) + 1
            End If
            sb.Append(" ").Append(Emit(k, stop_))
            k = stop_
        End While
        Return sb.ToString().Trim()
    End Function

    ' ---- expressions ----

    Private Shared Function Quote(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    Private Shared Function Literal(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    Private Function Emit(a As Integer, b As Integer) As String
        Dim sb As New StringBuilder()
        Dim limit As String = Nothing
        Dim glue As Boolean = True
        Dim i As Integer = a
        While i < b
            Dim t As Tok = toks(i)
            Dim piece As String = Nothing
            Dim nextIndex As Integer = i + 1
            Select Case t.Kind
                Case TokKind.Word, TokKind.Quoted
                    Dim u As String = t.Text.ToUpperInvariant()
                    If u = "DBO" AndAlso i + 1 < b AndAlso toks(i + 1).Kind = TokKind.Dot Then
                        i += 2 : Continue While
                    End If
                    If t.Kind = TokKind.Word AndAlso u = "WITH" AndAlso i + 2 < b AndAlso toks(i + 1).Kind = TokKind.LParen AndAlso
                            toks(i + 2).Is_("NOLOCK", "READUNCOMMITTED", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "TABLOCK", "TABLOCKX", "PAGLOCK", "XLOCK", "READPAST", "INDEX") Then
                        i = Match(i + 1) + 1 ' table hints: SQLite has one lock for the whole file
                        Continue While
                    End If
                    If t.Kind = TokKind.Word AndAlso u = "TOP" AndAlso i > a AndAlso toks(i - 1).Is_("SELECT", "DISTINCT", "ALL") AndAlso i + 1 < b Then
                        If toks(i + 1).Kind = TokKind.LParen Then
                            Dim close As Integer = Match(i + 1)
                            limit = Emit(i + 2, close)
                            nextIndex = close + 1
                        Else
                            limit = Emit(i + 1, i + 2)
                            nextIndex = i + 2
                        End If
                        ' TOP n PERCENT is read as TOP n rows, whereas SQL Server returns n
                        ' percent of the rows.
                        If nextIndex < b AndAlso toks(nextIndex).Is_("PERCENT") Then nextIndex += 1
                        i = nextIndex
                        Continue While
                    End If
                    If t.Kind = TokKind.Word AndAlso i + 1 < b AndAlso toks(i + 1).Kind = TokKind.LParen Then
                        Dim close As Integer = Match(i + 1)
                        piece = CallFunction(u, i + 2, close)
                        If piece IsNot Nothing Then nextIndex = close + 1
                    End If
                    If piece Is Nothing Then
                        If t.Kind = TokKind.Word AndAlso u = "CURRENT_TIMESTAMP" Then
                            piece = NowSql
                        ElseIf t.Kind = TokKind.Word AndAlso (u = "TRAN") Then
                            piece = "TRANSACTION"
                        ElseIf t.Kind = TokKind.Word AndAlso u = "DELETE" AndAlso i = a AndAlso i + 1 < b AndAlso Not toks(i + 1).Is_("FROM") Then
                            piece = "DELETE FROM" ' T-SQL's FROM after DELETE is optional (delete HWXX where …)
                        ElseIf triggerTable IsNot Nothing AndAlso (u = "INSERTED" OrElse u = "DELETED") AndAlso i > a AndAlso toks(i - 1).Is_("FROM", "JOIN") Then
                            piece = PseudoTable(t.Text) & " AS " & Quote(t.Text)
                            If i + 1 < b AndAlso (toks(i + 1).Kind = TokKind.Quoted OrElse toks(i + 1).Is_("AS") OrElse (toks(i + 1).Kind = TokKind.Word AndAlso
                                Not toks(i + 1).Is_("WHERE", "JOIN", "INNER", "LEFT", "RIGHT", "FULL", "CROSS", "ON", "GROUP", "ORDER", "HAVING", "UNION", "EXCEPT", "INTERSECT"))) Then piece = PseudoTable(t.Text)
                        ElseIf t.Kind = TokKind.Quoted OrElse t.Text.StartsWith("#") Then
                            piece = Quote(t.Text)
                        Else
                            piece = t.Text
                        End If
                    End If
                Case TokKind.Str
                    piece = Literal(t.Text)
                Case TokKind.Param
                    If t.Text.ToUpperInvariant() = "@@IDENTITY" Then
                        piece = "last_insert_rowid()"
                    ElseIf t.Text.ToUpperInvariant() = "@@ROWCOUNT" Then
                        ' changes() counts only rows written by the last INSERT, UPDATE or DELETE,
                        ' whereas @@ROWCOUNT after a SELECT gives the number of rows it returned.
                        piece = "changes()"
                    Else
                        piece = t.Text.ToLowerInvariant()
                        If Not current.Params.Contains(piece) Then current.Params.Add(piece)
                    End If
                Case TokKind.LParen
                    Dim close As Integer = Match(i)
                    piece = "(" & Emit(i + 1, close) & ")"
                    nextIndex = close + 1
                Case TokKind.Op
                    piece = t.Text
                    If t.Text = "+" Then
                        ' + joins strings when one side is text and neither is a number
                        Dim l As String = Kind(LeftOperand(i, a)), r As String = Kind(RightOperand(i, b))
                        If (l = "s" OrElse r = "s") AndAlso l <> "n" AndAlso r <> "n" Then piece = "||"
                    End If
                Case Else
                    piece = t.Text
            End Select
            If t.Kind = TokKind.Dot Then
                sb.Append(".")
                glue = True
            Else
                If Not glue Then sb.Append(" ")
                sb.Append(piece)
                glue = False
            End If
            i = nextIndex
        End While
        If limit IsNot Nothing Then sb.Append(" LIMIT ").Append(limit)
        Return sb.ToString()
    End Function

    Private Function CallFunction(name As String, a As Integer, b As Integer) As String
        Dim args As List(Of Tuple(Of Integer, Integer)) = SplitArgs(a, b)
        Dim E As Func(Of Integer, String) = Function(n) Emit(args(n).Item1, args(n).Item2)
        Dim Raw As Func(Of Integer, String) = Function(n) String.Concat(toks.Skip(args(n).Item1).Take(args(n).Item2 - args(n).Item1).Select(Function(x) x.Text))
        Select Case name
            Case "GETDATE", "SYSDATETIME" : Return NowSql
            Case "GETUTCDATE" : Return "strftime('%Y-%m-%d %H:%M:%f','now')"
            ' Both become the connection's last inserted rowid in any table, while SQL Server's
            ' IDENT_CURRENT takes a table name and gives that table's last identity from any
            ' session.
            Case "SCOPE_IDENTITY", "IDENT_CURRENT" : Return "last_insert_rowid()"
            Case "ISNULL" : Return "IFNULL(" & E(0) & ", " & E(1) & ")"
            Case "LEN" : Return "LENGTH(RTRIM(" & E(0) & "))"
            ' SQLite's LENGTH counts the characters of text, while DATALENGTH in SQL Server counts
            ' bytes, two per character of nvarchar.
            Case "DATALENGTH" : Return "LENGTH(" & E(0) & ")"
            Case "LEFT" : Return "SUBSTR(" & E(0) & ", 1, " & E(1) & ")"
            Case "RIGHT" : Return "SUBSTR(" & E(0) & ", MAX(LENGTH(" & E(0) & ") - (" & E(1) & ") + 1, 1))"
            Case "SUBSTRING" : Return "SUBSTR(" & E(0) & ", " & E(1) & ", " & E(2) & ")"
            Case "CHARINDEX"
                If args.Count = 2 Then Return "INSTR(" & E(1) & ", " & E(0) & ")"
                Return "TSQL_CHARINDEX(" & E(0) & ", " & E(1) & ", " & E(2) & ")"
            Case "STR"
                ' printf widens a value that does not fit, where SQL Server's STR returns a field
                ' of asterisks.
                Return "PRINTF('%*.*f', " & If(args.Count > 1, E(1), "10") & ", " & If(args.Count > 2, E(2), "0") & ", " & E(0) & ")"
            Case "YEAR", "MONTH", "DAY"
                Return "TSQL_DATEPART('" & name.ToLowerInvariant() & "', " & E(0) & ")"
            ' DATENAME goes to the same function as DATEPART, whereas SQL Server's DATENAME
            ' returns text, such as a month's name.
            Case "DATEPART", "DATENAME"
                Return "TSQL_DATEPART(" & Literal(Raw(0).ToLowerInvariant()) & ", " & E(1) & ")"
            Case "DATEADD"
                Return "TSQL_DATEADD(" & Literal(Raw(0).ToLowerInvariant()) & ", " & E(1) & ", " & E(2) & ")"
            Case "DATEDIFF"
                Return "TSQL_DATEDIFF(" & Literal(Raw(0).ToLowerInvariant()) & ", " & E(1) & ", " & E(2) & ")"
            Case "CONVERT"
                Return "TSQL_CONVERT(" & Literal(Raw(0).ToLowerInvariant()) & ", " & E(1) & If(args.Count > 2, ", " & E(2), "") & ")"
            Case "CAST"
                For k As Integer = a To b - 1
                    If toks(k).Is_("AS") Then
                        Dim type As String = String.Concat(toks.Skip(k + 1).Take(b - k - 1).Select(Function(x) x.Text))
                        Return "TSQL_CONVERT(" & Literal(type.ToLowerInvariant()) & ", " & Emit(a, k) & ")"
                    End If
                Next
                Return Nothing
            Case "COUNT_BIG" : Return "COUNT(" & Emit(a, b) & ")"
            ' This gives 32 hex digits without hyphens, not the five dash-separated groups of SQL
            ' Server's uniqueidentifier.
            Case "NEWID" : Return "LOWER(HEX(RANDOMBLOB(16)))"
        End Select
        Return Nothing
    End Function

    ' ---- is + a string concatenation? ----

    Private Function LeftOperand(op As Integer, lowest As Integer) As Tuple(Of Integer, Integer)
        Dim k As Integer = op - 1
        If k < lowest Then Return Nothing
        Dim t As Tok = toks(k)
        If t.Kind = TokKind.RParen Then
            Dim open As Integer = MatchBack(k, lowest)
            If open > lowest AndAlso toks(open - 1).Kind = TokKind.Word Then open -= 1
            Return Tuple.Create(open, k + 1)
        End If
        If t.Kind = TokKind.Word OrElse t.Kind = TokKind.Quoted Then
            Dim st As Integer = k
            While st - 2 >= lowest AndAlso toks(st - 1).Kind = TokKind.Dot
                st -= 2
            End While
            Return Tuple.Create(st, k + 1)
        End If
        If t.Kind = TokKind.Str OrElse t.Kind = TokKind.Param OrElse t.Kind = TokKind.Num Then Return Tuple.Create(k, k + 1)
        Return Nothing
    End Function

    Private Function RightOperand(op As Integer, highest As Integer) As Tuple(Of Integer, Integer)
        Dim k As Integer = op + 1
        If k >= highest Then Return Nothing
        Dim t As Tok = toks(k)
        If t.Kind = TokKind.LParen Then Return Tuple.Create(k, Match(k) + 1)
        If t.Kind = TokKind.Word OrElse t.Kind = TokKind.Quoted Then
            If k + 1 < highest AndAlso toks(k + 1).Kind = TokKind.LParen Then Return Tuple.Create(k, Match(k + 1) + 1)
            Dim e As Integer = k + 1
            While e + 1 < highest AndAlso toks(e).Kind = TokKind.Dot
                e += 2
            End While
            Return Tuple.Create(k, e)
        End If
        If t.Kind = TokKind.Str OrElse t.Kind = TokKind.Param OrElse t.Kind = TokKind.Num Then Return Tuple.Create(k, k + 1)
        Return Nothing
    End Function

    ''' <summary>What an operand of + yields: "s" text, "n" a number, "d" a date, "" unknown.</summary>
    Private Function Kind(range As Tuple(Of Integer, Integer)) As String
        If range Is Nothing Then Return ""
        Dim a As Integer = range.Item1, b As Integer = range.Item2
        Dim t As Tok = toks(a)
        Select Case t.Kind
            Case TokKind.Str
                Return If(b = a + 1, "s", "")
            Case TokKind.Num
                Return "n"
            Case TokKind.Param
                Dim v As Object = Nothing
                If Not parameters.TryGetValue(t.Text, v) OrElse v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
                If TypeOf v Is String Then Return "s"
                If TypeOf v Is DateTime Then Return "d"
                Return If(TypeOf v Is Byte(), "", "n")
            Case TokKind.LParen
                ' (x + y ...): a number when a part is one, else text when a part is text
                Dim kinds As New List(Of String)
                Dim st As Integer = a + 1
                Dim k As Integer = a + 1
                While k < b - 1
                    If toks(k).Kind = TokKind.LParen Then
                        k = Match(k)
                    ElseIf toks(k).Kind = TokKind.Op AndAlso toks(k).Text = "+" Then
                        kinds.Add(If(st < k, Kind(Tuple.Create(st, k)), ""))
                        st = k + 1
                    End If
                    k += 1
                End While
                kinds.Add(If(st < b - 1, Kind(Tuple.Create(st, b - 1)), ""))
                If kinds.Count = 1 Then Return kinds(0)
                If kinds.Contains("n") Then Return "n"
                Return If(kinds.Contains("s"), "s", "")
            Case TokKind.Word, TokKind.Quoted
                If b > a + 1 AndAlso toks(a + 1).Kind = TokKind.LParen Then
                    Select Case t.Text.ToUpperInvariant()
                        Case "LEFT", "RIGHT", "SUBSTRING", "LTRIM", "RTRIM", "UPPER", "LOWER", "REPLACE", "STR", "CHAR", "NCHAR", "SPACE", "REPLICATE"
                            Return "s"
                        Case "ISNULL", "COALESCE", "MAX", "MIN"
                            Return Kind(Tuple.Create(a + 2, SplitArgs(a + 2, b - 1)(0).Item2))
                        Case "CONVERT"
                            Return TypeKind(toks(a + 2).Text)
                        Case "CAST"
                            For k As Integer = b - 2 To a + 2 Step -1
                                If toks(k).Is_("AS") Then Return TypeKind(toks(k + 1).Text)
                            Next
                            Return ""
                        Case "GETDATE", "DATEADD", "SYSDATETIME"
                            Return "d"
                        Case "LEN", "DATALENGTH", "CHARINDEX", "COUNT", "SUM", "AVG", "YEAR", "MONTH", "DAY", "DATEPART", "DATEDIFF", "ROUND", "ABS", "SCOPE_IDENTITY"
                            Return "n"
                    End Select
                    Return ""
                End If
                Dim type As String = Database.ColumnType(tables, toks(b - 1).Text)
                Return If(type Is Nothing, "", TypeKind(type))
        End Select
        Return ""
    End Function

    Private Shared Function TypeKind(type As String) As String
        type = type.ToLowerInvariant()
        If type.Contains("char") OrElse type.Contains("text") Then Return "s"
        If type.Contains("date") Then Return "d"
        Return "n"
    End Function
End Class
