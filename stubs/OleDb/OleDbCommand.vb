' Stands in for System.Data.OleDb.OleDbCommand (Mono's OleDb throws NotImplementedException).
' The command runs through System.Data.SqlClient: each ? marker outside quotes, brackets and
' comments becomes @p1, @p2, ... and takes the value of the parameter at that position, whatever
' its name, as OLE DB binds them. Parameters past the last marker are not sent.
Imports System.Data.SqlClient
Imports System.Text

Namespace Global.System.Data.OleDb
    ''' <summary>
    ''' Unlike the real OleDbCommand, this class is not IDisposable and has no Transaction property
    ''' and no public Prepare or Cancel. ExecuteReader also has no overload that takes a
    ''' CommandBehavior.
    ''' </summary>
    Public Class OleDbCommand
        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Property CommandText As String = ""
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection()

        Public Function ExecuteReader() As OleDbDataReader
            Dim owned As Boolean
            Dim cmd As SqlCommand = Prepare(owned)
            Dim sqlReader As SqlDataReader
            Try
                sqlReader = cmd.ExecuteReader(If(owned, CommandBehavior.CloseConnection, CommandBehavior.Default))
            Catch
                If owned Then cmd.Connection.Dispose()
                Throw
            End Try
            Dim reader As New OleDbDataReader(sqlReader)
            If Not owned Then Connection.BusyReader = reader
            Return reader
        End Function

        Public Function ExecuteNonQuery() As Integer
            Dim owned As Boolean
            Dim cmd As SqlCommand = Prepare(owned)
            Try
                Return cmd.ExecuteNonQuery()
            Finally
                If owned Then cmd.Connection.Dispose()
            End Try
        End Function

        Public Function ExecuteScalar() As Object
            Dim owned As Boolean
            Dim cmd As SqlCommand = Prepare(owned)
            Try
                Return cmd.ExecuteScalar()
            Finally
                If owned Then cmd.Connection.Dispose()
            End Try
        End Function

        Private Function Prepare(ByRef owned As Boolean) As SqlCommand
            If Connection Is Nothing Then Throw New InvalidOperationException("The Connection property has not been initialized.")
            Dim markers As Integer
            Dim text As String = Positional(CommandText, markers)
            If markers > Parameters.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
            Dim cmd As New SqlCommand(text, Connection.Borrow(owned))
            cmd.CommandType = CommandType
            For i As Integer = 0 To markers - 1
                cmd.Parameters.Add(Parameters(i).ToSqlParameter("@p" & (i + 1)))
            Next
            Return cmd
        End Function

        ''' <summary>
        ''' Replaces each ? that stands outside '...', "...", [...], -- and /* */ by @p1, @p2, ...;
        ''' count gives how many there were.
        ''' </summary>
        Private Shared Function Positional(ByVal sql As String, ByRef count As Integer) As String
            Dim result As New StringBuilder()
            count = 0
            Dim i As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                Dim closing As String = Nothing
                Select Case c
                    Case "'"c : closing = "'"
                    Case """"c : closing = """"
                    Case "["c : closing = "]"
                    Case "-"c : If i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then closing = vbLf
                    Case "/"c : If i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then closing = "*/"
                End Select
                If closing IsNot Nothing Then
                    Dim finish As Integer = sql.IndexOf(closing, i + 1 + If(closing = "*/", 1, 0), StringComparison.Ordinal)
                    Dim last As Integer = If(finish < 0, sql.Length, finish + closing.Length)
                    result.Append(sql, i, last - i)
                    i = last
                ElseIf c = "?"c Then
                    count += 1
                    result.Append("@p").Append(count)
                    i += 1
                Else
                    result.Append(c)
                    i += 1
                End If
            End While
            Return result.ToString()
        End Function
    End Class
End Namespace
