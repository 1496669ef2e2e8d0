' Part of the SQL Server stand-in (see Program.vb): the SQLite database file, running translated
' statements and reading their results with the SQL Server types the tables declare.
Imports System.Text.RegularExpressions

Class StatementResult
    Public Columns As List(Of ColumnInfo)   ' Nothing when the statement returns no rows
    Public Rows As New List(Of Object())
    Public RowsAffected As Integer = -1
End Class

Module Database
    Private dbPath As String
    ' table (lower case) -> column (lower case) -> declared SQL Server type
    Private catalog As New Dictionary(Of String, Dictionary(Of String, String))

    Sub Init(path As String, script As String)
        SqliteFunction.RegisterFunction(GetType(DatePartFunction))
        SqliteFunction.RegisterFunction(GetType(DateAddFunction))
        SqliteFunction.RegisterFunction(GetType(DateDiffFunction))
        SqliteFunction.RegisterFunction(GetType(ConvertFunction))
        SqliteFunction.RegisterFunction(GetType(CharIndexFunction))
        SqliteFunction.RegisterFunction(GetType(NormalizeFunction))
        dbPath = System.IO.Path.GetFullPath(path)
        Dim isNew As Boolean = Not File.Exists(dbPath)
        If isNew AndAlso (script Is Nothing OrElse Not File.Exists(script)) Then
            Throw New FileNotFoundException("schema script not found: " & script)
        End If
        Dim dir As String = System.IO.Path.GetDirectoryName(dbPath)
        If dir <> "" Then Directory.CreateDirectory(dir)
        Using db As SqliteConnection = Open()
            If isNew Then
                Try
                    RefreshCatalog(db)
                    RunScript(db, File.ReadAllText(script))
                Catch
                    db.Close()
                    File.Delete(dbPath)
                    Throw
                End Try
            End If
            RefreshCatalog(db)
        End Using
    End Sub

    Function Open() As SqliteConnection
        ' Mono.Data.Sqlite sets the journal mode on every open (DELETE unless told), and switching it
        ' needs the file to itself: name WAL so that connections never wait on each other for it.
        Dim db As New SqliteConnection("Data Source=" & dbPath & ";Version=3;Default Timeout=30;Journal Mode=WAL;Synchronous=Normal")
        db.Open()
        Exec(db, "PRAGMA busy_timeout=30000")
        Return db
    End Function

    Sub Exec(db As SqliteConnection, sql As String)
        Using cmd As New SqliteCommand(sql, db)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private ReadOnly transactions As New HashSet(Of SqliteConnection)

    Function InTransaction(db As SqliteConnection) As Boolean
        SyncLock transactions
            Return transactions.Contains(db)
        End SyncLock
    End Function

    ''' <summary>BEGIN IMMEDIATE, COMMIT or ROLLBACK for SqlTransaction's requests.</summary>
    Sub Transaction(db As SqliteConnection, command As String)
        Exec(db, command)
        SetTransaction(db, command.StartsWith("BEGIN"))
    End Sub

    Private Sub SetTransaction(db As SqliteConnection, active As Boolean)
        SyncLock transactions
            If active Then transactions.Add(db) Else transactions.Remove(db)
        End SyncLock
    End Sub

    ''' <summary>The batches of a script separated by GO lines.</summary>
    Private Sub RunScript(db As SqliteConnection, text As String)
        For Each batch As String In Regex.Split(text, "^\s*GO\s*;?\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            For Each st As Statement In Translator.Translate(batch, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase))
                Run(db, st, Nothing)
            Next
        Next
    End Sub

    Function Run(db As SqliteConnection, st As Statement, parameters As Dictionary(Of String, Object)) As StatementResult
        Dim result As New StatementResult()
        If st.Kind = StatementKind.NoOp Then Return result
        Using cmd As New SqliteCommand(st.Sql, db)
            For Each name As String In st.Params
                Dim value As Object = Nothing
                If parameters Is Nothing OrElse Not parameters.TryGetValue(name, value) Then
                    Throw New TdsException(137, "Must declare the scalar variable """ & name & """.")
                End If
                cmd.Parameters.Add(New SqliteParameter(name, ToSqlite(value)))
            Next
            Using reader As SqliteDataReader = cmd.ExecuteReader()
                If reader.FieldCount > 0 Then
                    ReadRows(reader, result)
                ElseIf st.CommandCode >= &HC3 Then
                    result.RowsAffected = reader.RecordsAffected
                End If
            End Using
        End Using
        Dim upper As String = st.Sql.ToUpperInvariant()
        If upper.StartsWith("BEGIN") Then SetTransaction(db, True)
        If upper = "COMMIT" OrElse upper = "ROLLBACK" Then SetTransaction(db, False)
        If st.Kind = StatementKind.CreateTable Then AddNormalizingTriggers(db, st.Table, st.Temporary)
        If st.Kind <> StatementKind.Normal Then RefreshCatalog(db)
        Return result
    End Function

    ''' <summary>Values a parameter binds as in SQLite: dates as text that sorts, decimals as reals.</summary>
    Private Function ToSqlite(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is DateTime Then Return Functions.FormatDate(CDate(v))
        If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
        If TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer Then Return Convert.ToInt64(v)
        If TypeOf v Is Guid Then Return v.ToString()
        Return v
    End Function

    Private Sub ReadRows(reader As SqliteDataReader, result As StatementResult)
        Dim n As Integer = reader.FieldCount
        result.Columns = New List(Of ColumnInfo)
        Dim declared(n - 1) As Boolean
        For i As Integer = 0 To n - 1
            Dim c As ColumnInfo = ParseType(reader.GetDataTypeName(i))
            declared(i) = c IsNot Nothing
            If c Is Nothing Then c = New ColumnInfo()
            c.Name = reader.GetName(i)
            result.Columns.Add(c)
        Next
        While reader.Read()
            Dim row(n - 1) As Object
            For i As Integer = 0 To n - 1
                row(i) = If(declared(i), ReadDeclared(reader, i, result.Columns(i).SqlType), If(reader.IsDBNull(i), DBNull.Value, reader.GetValue(i)))
            Next
            result.Rows.Add(row)
        End While
        For i As Integer = 0 To n - 1
            If Not declared(i) Then InferType(result, i)
        Next
    End Sub

    ''' <summary>SQL Server type from a declared column type such as "nvarchar(50)" or "decimal(18, 2)".</summary>
    Function ParseType(declared As String) As ColumnInfo
        If String.IsNullOrEmpty(declared) Then Return Nothing
        Dim m As Match = Regex.Match(declared.ToLowerInvariant(), "^\s*(\w+)\s*(?:\(\s*(\d+)\s*(?:,\s*(\d+)\s*)?\))?")
        If Not m.Success Then Return Nothing
        Dim c As New ColumnInfo()
        Dim size As Integer = If(m.Groups(2).Success, CInt(m.Groups(2).Value), 0)
        Select Case m.Groups(1).Value
            Case "int", "integer" : c.SqlType = "int"
            Case "bigint", "smallint", "tinyint", "bit", "money", "smallmoney", "smalldatetime", "ntext", "text", "real", "image"
                c.SqlType = m.Groups(1).Value
            Case "float", "double" : c.SqlType = "float"
            Case "decimal", "numeric"
                c.SqlType = "decimal"
                c.Precision = If(size > 0, size, 18)
                c.Scale = If(m.Groups(3).Success, CInt(m.Groups(3).Value), 0)
            ' date and datetime2 are both treated as datetime here, while SQL Server keeps them as
            ' separate types.
            Case "datetime", "datetime2", "date" : c.SqlType = "datetime"
            ' A declared nvarchar or nchar with no length gets 4000 here, and varchar or char on
            ' the next line gets 8000. SQL Server gives such a column a length of 1.
            Case "nvarchar", "nchar" : c.SqlType = "nvarchar" : c.Length = If(size > 0, size, 4000)
            Case "varchar", "char" : c.SqlType = "varchar" : c.Length = If(size > 0, size, 8000)
            ' uniqueidentifier columns read back as 36-character text, not as the Guid that SQL
            ' Server returns.
            Case "uniqueidentifier" : c.SqlType = "nvarchar" : c.Length = 36
            Case "varbinary", "binary" : c.SqlType = "varbinary"
            Case Else : Return Nothing
        End Select
        Return c
    End Function

    Private Function ReadDeclared(reader As SqliteDataReader, i As Integer, type As String) As Object
        If reader.IsDBNull(i) Then Return DBNull.Value
        Dim raw As Object
        Try
            raw = If(type.Contains("date"), reader.GetString(i), reader.GetValue(i))
        Catch
            Try
                raw = reader.GetValue(i)
            Catch
                raw = reader.GetString(i)
            End Try
        End Try
        Try
            Select Case type
                Case "int" : Return Convert.ToInt32(raw, CultureInfo.InvariantCulture)
                Case "bigint" : Return Convert.ToInt64(raw, CultureInfo.InvariantCulture)
                Case "smallint" : Return Convert.ToInt16(raw, CultureInfo.InvariantCulture)
                Case "tinyint" : Return Convert.ToByte(raw, CultureInfo.InvariantCulture)
                Case "bit" : Return Functions.ToBit(raw)
                Case "float", "real" : Return Convert.ToDouble(raw, CultureInfo.InvariantCulture)
                Case "money", "smallmoney", "decimal" : Return Convert.ToDecimal(raw, CultureInfo.InvariantCulture)
                Case "datetime", "smalldatetime"
                    Dim d As DateTime? = Functions.ParseDate(raw)
                    Return If(d.HasValue, CObj(d.Value), DBNull.Value)
                Case "varbinary", "image" : Return If(TypeOf raw Is Byte(), raw, Encoding.UTF8.GetBytes(Convert.ToString(raw)))
                Case Else : Return Convert.ToString(raw, CultureInfo.InvariantCulture)
            End Select
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            ' A stored value that does not convert to its declared type reads as NULL here, while
            ' SQL Server would have refused to store it.
            Return DBNull.Value
        End Try
    End Function

    Private ReadOnly CanonicalDate As New Regex("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$")

    ''' <summary>A computed column's type, from the values it holds.</summary>
    Private Sub InferType(result As StatementResult, i As Integer)
        ' SQL Server takes a computed column's type from its expression, but here it comes from
        ' the values in this one result. The same expression can come back as int in one result
        ' and as bigint or float in another. A column whose values are all NULL falls through to
        ' int.
        Dim values = result.Rows.Select(Function(r) r(i)).Where(Function(v) Not TypeOf v Is DBNull).ToList()
        Dim c As ColumnInfo = result.Columns(i)
        If values.Count > 0 AndAlso values.All(Function(v) TypeOf v Is String AndAlso CanonicalDate.IsMatch(CStr(v))) Then
            ' Dates the stand-in computed (GETDATE(), DATEADD, CONVERT(datetime, ...)) are text in SQLite.
            c.SqlType = "datetime"
            For Each r In result.Rows
                If Not TypeOf r(i) Is DBNull Then r(i) = Functions.ParseDate(r(i)).Value
            Next
        ElseIf values.Any(Function(v) TypeOf v Is String) Then
            Dim longest As Integer = values.Select(Function(v) Convert.ToString(v, CultureInfo.InvariantCulture).Length).DefaultIfEmpty(0).Max()
            c.SqlType = If(longest > 4000, "ntext", "nvarchar")
            c.Length = 4000
            For Each r In result.Rows
                If Not TypeOf r(i) Is DBNull Then r(i) = Convert.ToString(r(i), CultureInfo.InvariantCulture)
            Next
        ElseIf values.Any(Function(v) TypeOf v Is Double) Then
            c.SqlType = "float"
        ElseIf values.Any(Function(v) TypeOf v Is Byte()) Then
            c.SqlType = "varbinary"
        ElseIf values.All(Function(v) Convert.ToInt64(v) >= Integer.MinValue AndAlso Convert.ToInt64(v) <= Integer.MaxValue) Then
            c.SqlType = "int"
        Else
            c.SqlType = "bigint"
        End If
    End Sub

    ''' <summary>
    ''' SQL Server converts what is written into a date, bit or number column; SQLite keeps the text.
    ''' Triggers bring such values into the one form that sorts and compares (yyyy-MM-dd HH:mm:ss.fff, 0/1, '' as 0).
    ''' </summary>
    Private Sub AddNormalizingTriggers(db As SqliteConnection, table As String, temporary As Boolean)
        Dim sets As New List(Of String)
        Using cmd As New SqliteCommand("PRAGMA table_info(" & Quote(table) & ")", db)
            Using r As SqliteDataReader = cmd.ExecuteReader()
                While r.Read()
                    Dim c As ColumnInfo = ParseType(Convert.ToString(r("type")))
                    If c IsNot Nothing AndAlso Not {"nvarchar", "varchar", "ntext", "text", "varbinary", "image"}.Contains(c.SqlType) Then
                        Dim col As String = Quote(CStr(r("name")))
                        sets.Add(col & " = TSQL_NORMALIZE('" & c.SqlType & "', " & col & ")")
                    End If
                End While
            End Using
        End Using
        If sets.Count = 0 Then Return
        Dim body As String = " ON " & Quote(table) & " BEGIN UPDATE " & Quote(table) & " SET " & String.Join(", ", sets) & " WHERE rowid = NEW.rowid; END"
        Dim kind As String = If(temporary, "CREATE TEMP TRIGGER ", "CREATE TRIGGER ")
        Exec(db, kind & Quote(table & "_normalize_insert") & " AFTER INSERT" & body)
        Exec(db, kind & Quote(table & "_normalize_update") & " AFTER UPDATE" & body)
    End Sub

    Private Function Quote(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    Private Sub RefreshCatalog(db As SqliteConnection)
        Dim fresh As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
        Dim names As New List(Of String)
        Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' UNION SELECT name FROM sqlite_temp_master WHERE type = 'table'", db)
            Using r As SqliteDataReader = cmd.ExecuteReader()
                While r.Read()
                    names.Add(r.GetString(0))
                End While
            End Using
        End Using
        For Each name As String In names
            Dim cols As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using cmd As New SqliteCommand("PRAGMA table_info(" & Quote(name) & ")", db)
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    While r.Read()
                        cols(CStr(r("name"))) = Convert.ToString(r("type")).ToLowerInvariant()
                    End While
                End Using
            End Using
            fresh(name) = cols
        Next
        catalog = fresh
    End Sub

    Function IsTable(name As String) As Boolean
        Return catalog.ContainsKey(name)
    End Function

    Function Columns(table As String) As IEnumerable(Of String)
        Return catalog(table).Keys
    End Function

    ''' <summary>The declared type of a column of one of the tables a statement names.</summary>
    Function ColumnType(tables As List(Of String), column As String) As String
        Dim snapshot = catalog
        For Each t As String In tables
            Dim cols As Dictionary(Of String, String) = Nothing
            Dim type As String = Nothing
            If snapshot.TryGetValue(t, cols) AndAlso cols.TryGetValue(column, type) Then Return type
        Next
        Return Nothing
    End Function

    ' ---- errors as SQL Server words them ----

    Function ErrorNumber(ex As Exception) As Integer
        If TypeOf ex Is TdsException Then Return CType(ex, TdsException).Number
        Dim m As String = SqliteMessage(ex)
        If m.StartsWith("no such table") Then Return 208
        If m.StartsWith("no such column") Then Return 207
        ' A duplicate in a unique index also gets 2627 here, while SQL Server gives 2601 for that
        ' case.
        If m.Contains("UNIQUE constraint") OrElse m.Contains("PRIMARY KEY") Then Return 2627
        If m.Contains("NOT NULL constraint") Then Return 515
        If m.Contains("syntax error") Then Return 102
        ' Every other SQLite error gets 50000, the number SQL Server uses for messages raised
        ' without one, not the number SQL Server has for that error.
        Return 50000
    End Function

    Function ErrorMessage(ex As Exception) As String
        If TypeOf ex Is TdsException Then Return ex.Message
        Dim m As String = SqliteMessage(ex)
        Dim g As Match = Regex.Match(m, "^no such table: (?:\w+\.)?(.+)$")
        If g.Success Then Return "Invalid object name '" & g.Groups(1).Value & "'."
        g = Regex.Match(m, "^no such column: (.+)$")
        If g.Success Then Return "Invalid column name '" & g.Groups(1).Value & "'."
        g = Regex.Match(m, "NOT NULL constraint failed: (\w+)\.(\w+)")
        ' Unlike SQL Server's message, the table here has no database or schema prefix, and the
        ' text ends in INSERT fails even when an UPDATE wrote the NULL.
        If g.Success Then Return "Cannot insert the value NULL into column '" & g.Groups(2).Value & "', table '" & g.Groups(1).Value & "'; column does not allow nulls. INSERT fails."
        g = Regex.Match(m, "near ""(.*)"": syntax error")
        If g.Success Then Return "Incorrect syntax near '" & g.Groups(1).Value & "'."
        ' Other SQLite messages come through in SQLite's wording, not SQL Server's.
        Return m
    End Function

    Private Function SqliteMessage(ex As Exception) As String
        Dim lines As String() = ex.Message.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Return lines.Last().Trim()
    End Function
End Module
