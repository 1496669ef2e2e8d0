' Stands in for System.Data.OleDb.OleDbDataReader (Mono's OleDb throws NotImplementedException):
' the rows of the SqlDataReader its command opened.
Imports System.Data.SqlClient

Namespace Global.System.Data.OleDb
    ''' <summary>
    ''' Unlike the real OleDbDataReader, this class is not IDisposable and has no FieldCount,
    ''' NextResult or typed getters.
    ''' </summary>
    Public Class OleDbDataReader
        Private ReadOnly mReader As SqlDataReader

        Friend Sub New(ByVal reader As SqlDataReader)
            mReader = reader
        End Sub

        Public Function Read() As Boolean
            Return mReader.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return mReader(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return mReader(ordinal)
            End Get
        End Property

        Public Function GetValue(ByVal ordinal As Integer) As Object
            Return mReader.GetValue(ordinal)
        End Function

        Public ReadOnly Property IsClosed As Boolean
            Get
                Return mReader.IsClosed
            End Get
        End Property

        Public Sub Close()
            mReader.Close()
        End Sub
    End Class
End Namespace
