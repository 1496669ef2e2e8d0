' Part of the SQL Server stand-in (see Program.vb): T-SQL functions SQLite lacks, registered as
' SQLite functions (TSQL_*), and the date and bit conversions SQL Server applies.

Module Functions
    Friend ReadOnly BaseDate As New DateTime(1900, 1, 1)
    Private ReadOnly Formats As String() = {"yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd",
        "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss", "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyy/M/d H:mm:ss", "yyyy/M/d"}

    Function FormatDate(d As DateTime) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

    Function ParseDate(v As Object) As DateTime?
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        If TypeOf v Is DateTime Then Return CDate(v)
        If TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Integer Then Return BaseDate.AddDays(Convert.ToDouble(v))
        Dim s As String = Convert.ToString(v, CultureInfo.InvariantCulture).Trim()
        Dim d As DateTime
        If DateTime.TryParseExact(s, Formats, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
        If DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
        If DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
        If DateTime.TryParse(s, New CultureInfo("zh-CN"), DateTimeStyles.None, d) Then Return d
        Return Nothing
    End Function

    Function ToBit(v As Object) As Boolean
        If TypeOf v Is String Then
            Dim s As String = CStr(v).Trim()
            If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return True
            If s.Equals("false", StringComparison.OrdinalIgnoreCase) OrElse s = "" Then Return False
            Return Double.Parse(s, CultureInfo.InvariantCulture) <> 0
        End If
        Return Convert.ToDouble(v) <> 0
    End Function

    Function DatePart(part As String, d As DateTime) As Long
        Select Case part
            Case "year", "yy", "yyyy" : Return d.Year
            Case "quarter", "qq", "q" : Return (d.Month + 2) \ 3
            Case "month", "mm", "m" : Return d.Month
            Case "dayofyear", "dy", "y" : Return d.DayOfYear
            Case "day", "dd", "d" : Return d.Day
            ' Week and weekday ("dw" below) always take Sunday as the first day, which matches SQL
            ' Server only under its default DATEFIRST 7, since SET DATEFIRST is never read here.
            Case "week", "wk", "ww"
                Dim jan1 As New DateTime(d.Year, 1, 1)
                Return (d.DayOfYear + CInt(jan1.DayOfWeek) - 1) \ 7 + 1
            Case "weekday", "dw" : Return CInt(d.DayOfWeek) + 1
            Case "hour", "hh" : Return d.Hour
            Case "minute", "mi", "n" : Return d.Minute
            Case "second", "ss", "s" : Return d.Second
            Case "millisecond", "ms" : Return d.Millisecond
        End Select
        Throw New ArgumentException(part)
    End Function

    Function DateAdd(part As String, n As Double, d As DateTime) As DateTime
        Dim k As Integer = CInt(Math.Truncate(n))
        Select Case part
            Case "year", "yy", "yyyy" : Return d.AddYears(k)
            Case "quarter", "qq", "q" : Return d.AddMonths(3 * k)
            Case "month", "mm", "m" : Return d.AddMonths(k)
            Case "day", "dd", "d", "dayofyear", "dy", "y", "weekday", "dw" : Return d.AddDays(k)
            Case "week", "wk", "ww" : Return d.AddDays(7 * k)
            Case "hour", "hh" : Return d.AddHours(k)
            Case "minute", "mi", "n" : Return d.AddMinutes(k)
            Case "second", "ss", "s" : Return d.AddSeconds(k)
            Case "millisecond", "ms" : Return d.AddMilliseconds(k)
        End Select
        Throw New ArgumentException(part)
    End Function

    ''' <summary>DATEDIFF counts the boundaries of the part crossed between a and b.</summary>
    Function DateDiff(part As String, a As DateTime, b As DateTime) As Long
        Select Case part
            Case "year", "yy", "yyyy" : Return b.Year - a.Year
            Case "quarter", "qq", "q" : Return (b.Year * 4 + (b.Month - 1) \ 3) - (a.Year * 4 + (a.Month - 1) \ 3)
            Case "month", "mm", "m" : Return (b.Year * 12 + b.Month) - (a.Year * 12 + a.Month)
            Case "day", "dd", "d", "dayofyear", "dy", "y", "weekday", "dw" : Return CLng((b.Date - a.Date).TotalDays)
            Case "week", "wk", "ww" : Return CLng((b.Date.AddDays(-CInt(b.DayOfWeek)) - a.Date.AddDays(-CInt(a.DayOfWeek))).TotalDays) \ 7
            Case "hour", "hh" : Return CLng(Math.Floor((Trunc(b, TimeSpan.TicksPerHour) - Trunc(a, TimeSpan.TicksPerHour)).TotalHours + 0.5))
            Case "minute", "mi", "n" : Return CLng(Math.Floor((Trunc(b, TimeSpan.TicksPerMinute) - Trunc(a, TimeSpan.TicksPerMinute)).TotalMinutes + 0.5))
            Case "second", "ss", "s" : Return CLng(Math.Floor((Trunc(b, TimeSpan.TicksPerSecond) - Trunc(a, TimeSpan.TicksPerSecond)).TotalSeconds + 0.5))
            Case "millisecond", "ms" : Return CLng((b - a).TotalMilliseconds)
        End Select
        Throw New ArgumentException(part)
    End Function

    Private Function Trunc(d As DateTime, unit As Long) As DateTime
        Return New DateTime(d.Ticks - d.Ticks Mod unit)
    End Function

    ''' <summary>CONVERT(type, value[, style]) and CAST(value AS type), as SQLite values.</summary>
    Function ConvertTo(type As String, v As Object, style As Integer?) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Dim c As ColumnInfo = Database.ParseType(type)
        Dim base As String = type.Split("("c)(0).Trim()
        If c Is Nothing Then Throw New ArgumentException(type)
        Select Case c.SqlType
            Case "int", "bigint", "smallint", "tinyint"
                ' Int, smallint and tinyint get no range check, so an out-of-range value comes
                ' back whole, where SQL Server raises an arithmetic overflow error.
                If TypeOf v Is String Then Return Long.Parse(CStr(v).Trim(), NumberStyles.Integer, CultureInfo.InvariantCulture)
                Return CLng(Math.Truncate(Convert.ToDouble(v)))
            Case "bit" : Return If(ToBit(v), 1L, 0L)
            Case "float", "real" : Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
            Case "money", "smallmoney" : Return CDbl(Math.Round(Convert.ToDecimal(v, CultureInfo.InvariantCulture), 4, MidpointRounding.AwayFromZero))
            Case "decimal" : Return CDbl(Math.Round(Convert.ToDecimal(v, CultureInfo.InvariantCulture), c.Scale, MidpointRounding.AwayFromZero))
            Case "datetime", "smalldatetime"
                Dim d As DateTime? = ParseDate(v)
                If Not d.HasValue Then Throw New FormatException()
                Dim t As DateTime = d.Value
                If base = "date" Then t = t.Date
                If c.SqlType = "smalldatetime" Then t = Trunc(t.AddSeconds(30), TimeSpan.TicksPerMinute)
                ' The result keeps whole milliseconds and any year down to 1, where SQL Server
                ' datetime rounds to steps of 1/300 second and rejects years before 1753.
                Return FormatDate(t)
            Case "varbinary"
                Return If(TypeOf v Is Byte(), v, Encoding.Unicode.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture)))
            Case Else
                Dim s As String
                ' A style reformats any string that parses as a date; SQL Server applies a style
                ' only when converting from a date or time type and leaves string input as it is.
                Dim d As DateTime? = If(style.HasValue AndAlso TypeOf v Is String, ParseDate(v), Nothing)
                If d.HasValue Then
                    s = d.Value.ToString(StyleFormat(style.Value), CultureInfo.InvariantCulture)
                Else
                    s = Convert.ToString(v, CultureInfo.InvariantCulture)
                End If
                Dim max As Integer = If(type.Contains("("), c.Length, 30)
                Return If(s.Length > max, s.Substring(0, max), s)
        End Select
    End Function

    Private Function StyleFormat(style As Integer) As String
        Select Case style
            Case 1 : Return "MM/dd/yy"
            Case 101 : Return "MM/dd/yyyy"
            Case 2 : Return "yy.MM.dd"
            Case 102 : Return "yyyy.MM.dd"
            Case 3 : Return "dd/MM/yy"
            Case 103 : Return "dd/MM/yyyy"
            Case 4 : Return "dd.MM.yy"
            Case 104 : Return "dd.MM.yyyy"
            Case 5 : Return "dd-MM-yy"
            Case 105 : Return "dd-MM-yyyy"
            Case 8, 108 : Return "HH:mm:ss"
            Case 10 : Return "MM-dd-yy"
            Case 110 : Return "MM-dd-yyyy"
            Case 11 : Return "yy/MM/dd"
            Case 111 : Return "yyyy/MM/dd"
            Case 12 : Return "yyMMdd"
            Case 112 : Return "yyyyMMdd"
            Case 14, 114 : Return "HH:mm:ss:fff"
            Case 20, 120 : Return "yyyy-MM-dd HH:mm:ss"
            Case 21, 121 : Return "yyyy-MM-dd HH:mm:ss.fff"
            Case 23 : Return "yyyy-MM-dd"
            Case 126 : Return "yyyy-MM-ddTHH:mm:ss.fff"
            ' Unlisted styles fall back to this pattern, where SQL Server has other formats for
            ' many of them and rejects undefined ones.
            Case Else : Return "MMM d yyyy h:mmtt"
        End Select
    End Function

    ''' <summary>Runs f; a failure gives NULL (an exception must not cross SQLite's native frames).</summary>
    Function Safe(f As Func(Of Object)) As Object
        Try
            Dim v As Object = f()
            If TypeOf v Is DateTime Then Return FormatDate(CDate(v))
            Return v
        Catch
            Return DBNull.Value
        End Try
    End Function

    Function Part(v As Object) As String
        Return Convert.ToString(v).Trim().ToLowerInvariant()
    End Function
End Module

<SqliteFunction(Name:="TSQL_DATEPART", Arguments:=2, FuncType:=FunctionType.Scalar)>
Class DatePartFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Return Safe(Function() DatePart(Part(args(0)), ParseDate(args(1)).Value))
    End Function
End Class

<SqliteFunction(Name:="TSQL_DATEADD", Arguments:=3, FuncType:=FunctionType.Scalar)>
Class DateAddFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Return Safe(Function() DateAdd(Part(args(0)), Convert.ToDouble(args(1), CultureInfo.InvariantCulture), ParseDate(args(2)).Value))
    End Function
End Class

<SqliteFunction(Name:="TSQL_DATEDIFF", Arguments:=3, FuncType:=FunctionType.Scalar)>
Class DateDiffFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Return Safe(Function() DateDiff(Part(args(0)), ParseDate(args(1)).Value, ParseDate(args(2)).Value))
    End Function
End Class

<SqliteFunction(Name:="TSQL_CONVERT", Arguments:=-1, FuncType:=FunctionType.Scalar)>
Class ConvertFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Return Safe(Function() ConvertTo(Part(args(0)), args(1), If(args.Length > 2 AndAlso Not TypeOf args(2) Is DBNull, CType(Convert.ToInt32(args(2)), Integer?), Nothing)))
    End Function
End Class

<SqliteFunction(Name:="TSQL_CHARINDEX", Arguments:=3, FuncType:=FunctionType.Scalar)>
Class CharIndexFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Return Safe(Function()
                        Dim start As Integer = Math.Max(1, Convert.ToInt32(args(2)))
                        Dim s As String = Convert.ToString(args(1))
                        If start > s.Length Then Return 0L
                        ' An empty search string gives the start position here, where SQL Server
                        ' CHARINDEX returns 0.
                        Return CLng(s.IndexOf(Convert.ToString(args(0)), start - 1, StringComparison.OrdinalIgnoreCase) + 1)
                    End Function)
    End Function
End Class

''' <summary>TSQL_NORMALIZE(type, value): what SQL Server would store in a date, bit or number column
''' (dates in one sortable form, '' as 0 or 1900-01-01).</summary>
<SqliteFunction(Name:="TSQL_NORMALIZE", Arguments:=2, FuncType:=FunctionType.Scalar)>
Class NormalizeFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Dim v As Object = args(1)
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Dim type As String = Part(args(0))
        Dim blank As Boolean = TypeOf v Is String AndAlso CStr(v).Trim() = ""
        Try
            If type = "bit" Then Return If(ToBit(v), 1L, 0L)
            If type.Contains("date") Then Return ConvertTo(type, If(blank, CObj(BaseDate), v), Nothing)
            Return If(blank, CObj(0L), v)
        Catch
            ' A value that will not convert is stored as given; SQL Server would reject it with a
            ' conversion error.
            Return v
        End Try
    End Function
End Class
