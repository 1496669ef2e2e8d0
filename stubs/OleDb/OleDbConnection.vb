' Stands in for System.Data.OleDb.OleDbConnection (Mono's OleDb throws NotImplementedException).
' The program's OLE DB connection string (Provider=SQLOLEDB) is handed on to
' System.Data.SqlClient without its Provider key; everything else in it means the same there.
Imports System.Data.Common
Imports System.Data.SqlClient

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Private mSql As SqlConnection
        ' The reader that still reads on mSql, if any; while it does, a command runs on a
        ' connection of its own, as SQLOLEDB does when its one connection is busy.
        Friend BusyReader As OleDbDataReader

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String = ""

        Public ReadOnly Property State As ConnectionState
            Get
                If mSql Is Nothing Then Return ConnectionState.Closed
                Return mSql.State
            End Get
        End Property

        Public Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim sql As New SqlConnection(SqlClientString())
            sql.Open()
            mSql = sql
        End Sub

        Public Sub Close()
            If mSql IsNot Nothing Then mSql.Dispose()
            mSql = Nothing
            BusyReader = Nothing
        End Sub

        Public Sub Dispose()
            Close()
        End Sub

        Private Function SqlClientString() As String
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = ConnectionString
            builder.Remove("Provider")
            Return builder.ConnectionString
        End Function

        ''' <summary>
        ''' The SqlConnection a command runs on. owned comes back True when it is a new one that the
        ''' command must close when done.
        ''' </summary>
        Friend Function Borrow(ByRef owned As Boolean) As SqlConnection
            If State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command requires an open connection; the connection's current state is " & State.ToString() & ".")
            End If
            owned = BusyReader IsNot Nothing AndAlso Not BusyReader.IsClosed
            If Not owned Then Return mSql
            Dim extra As New SqlConnection(SqlClientString())
            extra.Open()
            Return extra
        End Function
    End Class
End Namespace
