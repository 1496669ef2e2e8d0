''' <summary>
''' Holds two untyped values, ID and MC, each stored in a private Object field and returned by its
''' property exactly as it was set, with no conversion or validation.
''' </summary>
Public Class JLDW
    Private mvarID As Object  '本地复制
    Private mvarMC As Object  '本地复制
    Public Property ID() As Object
        Set(Value As Object)
            If IsReference(Value) And (TypeOf (Value) IsNot String) Then
                mvarID = Value
            Else
                mvarID = Value
            End If
        End Set
        Get
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
    End Property
    Public Property MC() As Object
        Set(Value As Object)
            ' As in the ID setter, both branches keep Value unchanged, so Nothing or a value of
            ' any type is accepted.
            If IsReference(Value) And (TypeOf (Value) IsNot String) Then
                mvarMC = Value
            Else
                mvarMC = Value
            End If
        End Set
        Get
            If IsReference(mvarMC) Then
                MC = mvarMC
            Else
                MC = mvarMC
            End If
        End Get
    End Property
End Class
