''' <summary>
''' An insurance company (BXGS): ID and MC. Every property is an untyped Object stored as given.
''' </summary>
Public Class BXGS
    ''' <summary>
    ''' Nothing here checks type or uniqueness, so two BXGS instances may hold equal IDs and ID may
    ''' be any object.
    ''' </summary>
    Private mvarID As Object
    Private mvarMC As Object

    Public Property ID() As Object
        Get
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarID = Value
            Else
                mvarID = Value
            End If
        End Set
    End Property

    Public Property MC() As Object
        Get
            ' Each branch returns mvarMC, so reading MC never alters or converts what was stored,
            ' and repeated reads give the same object.
            If IsReference(mvarMC) Then
                MC = mvarMC
            Else
                MC = mvarMC
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarMC = Value
            Else
                mvarMC = Value
            End If
        End Set
    End Property
End Class
