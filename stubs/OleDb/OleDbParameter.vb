' Stands in for System.Data.OleDb.OleDbParameter, OleDbParameterCollection and OleDbType (Mono's
' OleDb throws NotImplementedException). A parameter turns into a SqlParameter when its command
' runs; OLE DB's Char and WChar both go as nvarchar, so text keeps every character.
Imports System.Data.SqlClient

Namespace Global.System.Data.OleDb
    Public Enum OleDbType
        Currency = 6
        [Char] = 129
        WChar = 130
    End Enum

    Public Class OleDbParameter
        Private mType As OleDbType
        Private mTyped As Boolean

        Public Property ParameterName As String = ""
        Public Property Size As Integer
        Public Property SourceColumn As String = ""
        Public Property Value As Object

        Public Property OleDbType As OleDbType
            Get
                Return mType
            End Get
            Set(ByVal value As OleDbType)
                mType = value
                mTyped = True
            End Set
        End Property

        ''' <summary>
        ''' The SqlParameter named name with this value (Nothing goes as NULL) and, when a type was
        ''' given, its SqlClient counterpart; without one SqlClient infers it from the value.
        ''' </summary>
        Friend Function ToSqlParameter(ByVal name As String) As SqlParameter
            Dim p As New SqlParameter(name, If(Value, DBNull.Value))
            If mTyped Then
                Select Case mType
                    Case OleDbType.Currency : p.SqlDbType = SqlDbType.Money
                    Case Else : p.SqlDbType = SqlDbType.NVarChar
                End Select
            End If
            Return p
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly mItems As New List(Of OleDbParameter)

        Public ReadOnly Property Count As Integer
            Get
                Return mItems.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return mItems(index)
            End Get
        End Property

        Public Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType, ByVal size As Integer) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .OleDbType = oleDbType, .Size = size}
            mItems.Add(p)
            Return p
        End Function

        ''' <summary>
        ''' As in OLE DB, the fourth argument names a source column; it gives the parameter no value.
        ''' </summary>
        Public Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String) As OleDbParameter
            Dim p As OleDbParameter = Add(parameterName, oleDbType, size)
            p.SourceColumn = sourceColumn
            Return p
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            mItems.Add(p)
            Return p
        End Function
    End Class
End Namespace
