Imports System.Data.OleDb

''' <summary>
''' eCommDBCall's database connection: one OleDbConnection on Module2.myConnection. DBConnOpen
''' opens it and sets ErrConnect when that fails; DBConnClose closes it.
''' </summary>
Public Class ConnectDB
    Private mConnection As OleDbConnection
    Private mErrConnect As Boolean

    Public ReadOnly Property ErrConnect() As Boolean
        Get
            ErrConnect = mErrConnect
        End Get
    End Property

    ''' <summary>
    ''' The open connection. One that a caller has closed (ShowBM closes it when done) is opened
    ''' again first, so later calls on the same eCommDBCall still reach the database.
    ''' </summary>
    Public ReadOnly Property DBConnect() As OleDbConnection
        Get
            If mConnection Is Nothing OrElse mConnection.State <> ConnectionState.Open Then DBConnOpen()
            DBConnect = mConnection
        End Get
    End Property

    Public Sub DBConnOpen()
        DBConnClose()
        Try
            mConnection = New OleDbConnection(myConnection)
            mConnection.Open()
            mErrConnect = False
        Catch ex As Exception
            mConnection = Nothing
            mErrConnect = True
        End Try
    End Sub

    Public Sub DBConnClose()
        If mConnection IsNot Nothing Then mConnection.Close()
        mConnection = Nothing
    End Sub
End Class
