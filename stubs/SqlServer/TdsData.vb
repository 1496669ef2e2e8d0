' Part of the SQL Server stand-in (see Program.vb): TDS token writing and typed value reading.

''' <summary>A result column: its name and the SQL Server type it is reported with.</summary>
Class ColumnInfo
    Public Name As String
    Public SqlType As String   ' int, bigint, bit, float, money, decimal, datetime, smalldatetime, nvarchar, varchar, ntext, text, varbinary
    Public Length As Integer   ' characters (nvarchar/varchar)
    Public Precision As Integer = 18
    Public Scale As Integer
End Class

Class TdsWriter
    Private ReadOnly buffer As New MemoryStream()
    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)

    Function ToArray() As Byte()
        Return buffer.ToArray()
    End Function

    Sub U8(v As Integer)
        buffer.WriteByte(CByte(v And &HFF))
    End Sub
    Sub Bytes(b As Byte())
        buffer.Write(b, 0, b.Length)
    End Sub
    Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub
    Sub U16BE(v As Integer)
        U8(v >> 8) : U8(v)
    End Sub
    Sub U32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Sub U32BE(v As Integer)
        U8(v >> 24) : U8(v >> 16) : U8(v >> 8) : U8(v)
    End Sub
    Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Sub BVarChar(s As String)
        U8(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Sub UsVarChar(s As String)
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        U8(&HE3) : U16(3 + 2 * (newValue.Length + oldValue.Length))
        U8(type) : BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    Sub Done(token As Byte, status As Integer, command As Integer, count As Long)
        U8(token) : U16(status) : U16(command) : I64(count)
    End Sub

    Sub ErrorToken(number As Integer, message As String)
        Const server As String = "drabeDex"
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        U8(&HAA) : U16(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4)
        ' State, class and line number are fixed at 1, 16 and 1, and the server name is a
        ' constant, where SQL Server reports the real ones.
        U32(number) : U8(1) : U8(16) : UsVarChar(message) : BVarChar(server) : BVarChar("") : U32(1)
    End Sub

    Sub ColumnMetadata(columns As List(Of ColumnInfo))
        U8(&H81) : U16(columns.Count)
        For Each c As ColumnInfo In columns
            ' Each column goes out with user type 0 and flags 0x09, so every column is reported
            ' nullable, where SQL Server reports each column's real nullability.
            U32(0) : U16(&H9)
            Select Case c.SqlType
                Case "bigint" : U8(&H26) : U8(8)
                Case "smallint" : U8(&H26) : U8(2)
                Case "tinyint" : U8(&H26) : U8(1)
                Case "bit" : U8(&H68) : U8(1)
                Case "float" : U8(&H6D) : U8(8)
                Case "real" : U8(&H6D) : U8(4)
                Case "money" : U8(&H6E) : U8(8)
                Case "smallmoney" : U8(&H6E) : U8(4)
                ' Decimal always claims the largest length, 17, where SQL Server sends 5, 9, 13 or
                ' 17 according to the precision.
                Case "decimal" : U8(&H6A) : U8(17) : U8(c.Precision) : U8(c.Scale)
                Case "datetime" : U8(&H6F) : U8(8)
                Case "smalldatetime" : U8(&H6F) : U8(4)
                Case "nvarchar" : U8(&HE7) : U16(Math.Min(8000, Math.Max(2, 2 * c.Length))) : Bytes(TdsSession.Collation)
                Case "varchar" : U8(&HA7) : U16(Math.Min(8000, Math.Max(1, c.Length))) : Bytes(TdsSession.Collation)
                Case "ntext", "text"
                    U8(If(c.SqlType = "ntext", &H63, &H23)) : U32(&H7FFFFFFE) : Bytes(TdsSession.Collation)
                    ' The table name is a fixed "t", where SQL Server names the real table.
                    U8(1) : UsVarChar("t")
                Case "varbinary" : U8(&HA5) : U16(8000)
                Case "image" : U8(&H22) : U32(&H7FFFFFFF) : U8(1) : UsVarChar("t")
                Case Else : U8(&H26) : U8(4) ' int
            End Select
            BVarChar(c.Name)
        Next
    End Sub

    Sub Row(columns As List(Of ColumnInfo), values As Object())
        U8(&HD1)
        For i As Integer = 0 To columns.Count - 1
            Value(columns(i), values(i))
        Next
    End Sub

    Private Sub Value(c As ColumnInfo, v As Object)
        Dim isNull As Boolean = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.SqlType
            Case "nvarchar", "varchar"
                If isNull Then U16(&HFFFF) : Return
                Dim b As Byte() = If(c.SqlType = "nvarchar", Encoding.Unicode, TdsSession.AnsiEncoding).GetBytes(CStr(v))
                ' Values past 8000 bytes are cut without error, because the column never claims a
                ' (max) length; SQL Server would send them whole.
                If b.Length > 8000 Then ReDim Preserve b(7999)
                U16(b.Length) : Bytes(b)
            Case "ntext", "text"
                If isNull Then U8(0) : Return
                Dim b As Byte() = If(c.SqlType = "ntext", Encoding.Unicode, TdsSession.AnsiEncoding).GetBytes(CStr(v))
                ' The text pointer and timestamp are sent as zeros, where SQL Server sends real
                ' ones.
                U8(16) : Bytes(New Byte(15) {}) : Bytes(New Byte(7) {}) : U32(b.Length) : Bytes(b)
            Case "image"
                If isNull Then U8(0) : Return
                Dim b As Byte() = CType(v, Byte())
                U8(16) : Bytes(New Byte(15) {}) : Bytes(New Byte(7) {}) : U32(b.Length) : Bytes(b)
            Case "varbinary"
                If isNull Then U16(&HFFFF) : Return
                Dim b As Byte() = CType(v, Byte())
                U16(b.Length) : Bytes(b)
            Case Else
                If isNull Then U8(0) : Return
                Select Case c.SqlType
                    Case "bigint" : U8(8) : I64(Convert.ToInt64(v))
                    Case "smallint" : U8(2) : U16(Convert.ToInt16(v))
                    Case "tinyint" : U8(1) : U8(Convert.ToByte(v))
                    Case "bit" : U8(1) : U8(If(Convert.ToBoolean(v), 1, 0))
                    Case "float" : U8(8) : Bytes(BitConverter.GetBytes(Convert.ToDouble(v)))
                    Case "real" : U8(4) : Bytes(BitConverter.GetBytes(Convert.ToSingle(v)))
                    Case "money"
                        Dim m As Long = CLng(Decimal.Round(Convert.ToDecimal(v) * 10000D))
                        Dim b As Byte() = BitConverter.GetBytes(m)
                        U8(8) : Bytes(b.Skip(4).Take(4).ToArray()) : Bytes(b.Take(4).ToArray()) ' high half first
                    Case "smallmoney" : U8(4) : U32(CInt(Decimal.Round(Convert.ToDecimal(v) * 10000D)))
                    Case "decimal"
                        Dim d As Decimal = Decimal.Round(Convert.ToDecimal(v), c.Scale, MidpointRounding.AwayFromZero)
                        Dim scaled As Decimal = Math.Abs(d)
                        For k As Integer = 1 To c.Scale
                            scaled *= 10D
                        Next
                        Dim bits As Integer() = Decimal.GetBits(Decimal.Truncate(scaled))
                        U8(17) : U8(If(d < 0, 0, 1)) : U32(bits(0)) : U32(bits(1)) : U32(bits(2)) : U32(0)
                    Case "datetime"
                        Dim t As DateTime = CDate(v)
                        U8(8) : U32(CInt((t.Date - BaseDate).TotalDays)) : U32(Math.Min(25919999, CInt(Math.Round(t.TimeOfDay.TotalMilliseconds * 0.3))))
                    Case "smalldatetime"
                        Dim t As DateTime = CDate(v)
                        U8(4) : U16(CInt((t.Date - BaseDate).TotalDays)) : U16(Math.Min(1439, CInt(Math.Round(t.TimeOfDay.TotalMinutes))))
                    Case Else : U8(4) : U32(Convert.ToInt32(v))
                End Select
        End Select
    End Sub
End Class

Class TdsReader
    Private ReadOnly data As Byte()
    Private pos As Integer
    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)

    Sub New(data As Byte(), start As Integer)
        Me.data = data
        pos = start
    End Sub

    ReadOnly Property AtEnd As Boolean
        Get
            Return pos >= data.Length
        End Get
    End Property
    Function Peek() As Integer
        Return data(pos)
    End Function
    Function U8() As Integer
        pos += 1
        Return data(pos - 1)
    End Function
    Function U16() As Integer
        pos += 2
        Return BitConverter.ToUInt16(data, pos - 2)
    End Function
    Function I32() As Integer
        pos += 4
        Return BitConverter.ToInt32(data, pos - 4)
    End Function
    Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(data, pos, b, 0, n)
        pos += n
        Return b
    End Function
    Function Unicode(chars As Integer) As String
        pos += chars * 2
        Return Encoding.Unicode.GetString(data, pos - chars * 2, chars * 2)
    End Function
    Private Function UInt(n As Integer) As ULong
        Dim v As ULong = 0
        For i As Integer = n - 1 To 0 Step -1
            v = (v << 8) Or data(pos + i)
        Next
        pos += n
        Return v
    End Function

    ''' <summary>Reads a TYPE_INFO and the value after it (an RPC parameter) as a .NET value or DBNull.</summary>
    Function TypedValue() As Object
        Dim type As Integer = U8()
        Select Case type
            Case &H1F : Return DBNull.Value
            Case &H30 : Return FixedInt(1)
            Case &H34 : Return FixedInt(2)
            Case &H38 : Return FixedInt(4)
            Case &H7F : Return FixedInt(8)
            Case &H32 : Return U8() <> 0
            Case &H3E : Return Float(8)
            Case &H3B : Return Float(4)
            Case &H3C : Return Money(8)
            Case &H7A : Return Money(4)
            Case &H3D : Return DateTimeValue(8)
            Case &H3A : Return DateTimeValue(4)
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                U8()
                Dim len As Integer = U8()
                If len = 0 Then Return DBNull.Value
                Select Case type
                    Case &H26 : Return FixedInt(len)
                    Case &H68 : Return U8() <> 0
                    Case &H6D : Return Float(len)
                    Case &H6E : Return Money(len)
                    Case &H6F : Return DateTimeValue(len)
                    Case Else : Return New Guid(Bytes(16))
                End Select
            Case &H6A, &H6C
                U8()
                U8() ' precision
                Dim scale As Integer = U8()
                Dim len As Integer = U8()
                If len = 0 Then Return DBNull.Value
                Dim positive As Boolean = U8() = 1
                Dim raw As Byte() = Pad(len - 1)
                pos += len - 1
                Return New Decimal(BitConverter.ToInt32(raw, 0), BitConverter.ToInt32(raw, 4), BitConverter.ToInt32(raw, 8), Not positive, CByte(scale))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                Dim maxLen As Integer = U16()
                Dim enc As Encoding = Encoding.Unicode
                If type = &HA7 OrElse type = &HAF Then enc = CollationEncoding(Bytes(5))
                If type = &HE7 OrElse type = &HEF Then Bytes(5)
                Dim raw As Byte()
                If maxLen = &HFFFF Then
                    raw = Plp()
                Else
                    Dim len As Integer = U16()
                    raw = If(len = &HFFFF, Nothing, Bytes(len))
                End If
                If raw Is Nothing Then Return DBNull.Value
                If type = &HA5 OrElse type = &HAD Then Return raw
                Return enc.GetString(raw)
            Case &H63, &H23, &H22
                I32()
                Dim enc As Encoding = Encoding.Unicode
                If type <> &H22 Then
                    Dim col As Byte() = Bytes(5)
                    If type = &H23 Then enc = CollationEncoding(col)
                End If
                Dim len As Integer = I32()
                If len = -1 Then Return DBNull.Value
                Dim raw As Byte() = Bytes(len)
                If type = &H22 Then Return raw
                Return enc.GetString(raw)
            Case &H28
                If U8() = 0 Then Return DBNull.Value
                Return New DateTime(1, 1, 1).AddDays(CDbl(UInt(3)))
            Case &H29, &H2A, &H2B
                Dim scale As Integer = U8()
                Dim len As Integer = U8()
                If len = 0 Then Return DBNull.Value
                Dim timeLen As Integer = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim ticks As Double = CDbl(UInt(timeLen)) * Math.Pow(10, 7 - scale)
                Dim t As DateTime = New DateTime(1, 1, 1).AddTicks(CLng(ticks))
                If type = &H29 Then Return t
                t = t.AddDays(CDbl(UInt(3)))
                If type = &H2B Then t = t.AddMinutes(CShort(UInt(2)))
                Return t
            Case &H62
                I32()
                Dim len As Integer = I32()
                If len = 0 Then Return DBNull.Value
                Return VariantValue(len)
            Case Else
                ' Xml, user-defined and table-valued parameter types end up here, although SQL
                ' Server accepts them.
                Throw New TdsException(8016, "Unsupported parameter type 0x" & type.ToString("X2") & ".")
        End Select
    End Function

    ''' <summary>A sql_variant value: base type, its properties, then the data.</summary>
    Private Function VariantValue(len As Integer) As Object
        Dim type As Integer = U8()
        Dim props As Byte() = Bytes(U8())
        Dim size As Integer = len - 2 - props.Length
        Select Case type
            Case &H30, &H34, &H38, &H7F : Return FixedInt(size)
            Case &H32 : Return U8() <> 0
            Case &H3E, &H3B : Return Float(size)
            Case &H3C, &H7A : Return Money(size)
            Case &H3D, &H3A : Return DateTimeValue(size)
            Case &H24 : Return New Guid(Bytes(16))
            Case &H6A, &H6C
                Dim positive As Boolean = U8() = 1
                Dim raw As Byte() = Pad(size - 1)
                pos += size - 1
                Return New Decimal(BitConverter.ToInt32(raw, 0), BitConverter.ToInt32(raw, 4), BitConverter.ToInt32(raw, 8), Not positive, props(1))
            Case &HE7, &HEF : Return Unicode(size \ 2)
            Case &HA7, &HAF : Return CollationEncoding(props).GetString(Bytes(size))
            Case Else : Return Bytes(size)
        End Select
    End Function

    Private Function Pad(n As Integer) As Byte()
        Dim b(15) As Byte
        Array.Copy(data, pos, b, 0, Math.Min(n, 16))
        Return b
    End Function

    Private Function FixedInt(n As Integer) As Object
        Dim v As ULong = UInt(n)
        Select Case n
            Case 1 : Return CByte(v)
            Case 2 : Return CShort(CUShort(v) - If(v >= &H8000UL, 65536, 0))
            Case 4 : Return BitConverter.ToInt32(BitConverter.GetBytes(v), 0)
            Case Else : Return BitConverter.ToInt64(BitConverter.GetBytes(v), 0)
        End Select
    End Function

    Private Function Float(n As Integer) As Object
        pos += n
        If n = 4 Then Return CDbl(BitConverter.ToSingle(data, pos - 4))
        Return BitConverter.ToDouble(data, pos - 8)
    End Function

    Private Function Money(n As Integer) As Object
        If n = 4 Then Return CDec(I32()) / 10000D
        Dim hi As Long = I32()
        Dim lo As Long = CLng(CUInt(UInt(4)))
        Return CDec((hi << 32) Or lo) / 10000D
    End Function

    Private Function DateTimeValue(n As Integer) As Object
        If n = 4 Then
            Dim days As Integer = U16()
            Return BaseDate.AddDays(days).AddMinutes(U16())
        End If
        Dim d As Integer = I32()
        Dim ticks As Long = CLng(CUInt(UInt(4)))
        Return BaseDate.AddDays(d).AddMilliseconds(Math.Round(ticks / 0.3))
    End Function

    Private Function Plp() As Byte()
        Dim total As ULong = UInt(8)
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim chunk As Integer = I32()
            If chunk = 0 Then Exit Do
            ms.Write(data, pos, chunk)
            pos += chunk
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function CollationEncoding(collation As Byte()) As Encoding
        Try
            ' Any nonzero sort id is read as code page 1252, where SQL Server sort ids can name
            ' other code pages.
            If collation(4) <> 0 Then Return Encoding.GetEncoding(1252)
            Dim lcid As Integer = BitConverter.ToInt32(collation, 0) And &HFFFFF
            Return Encoding.GetEncoding(New CultureInfo(lcid).TextInfo.ANSICodePage)
        Catch
            Return TdsSession.AnsiEncoding
        End Try
    End Function
End Class
