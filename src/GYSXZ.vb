''' <summary>
''' A supplier chosen for a purchase (gysxz); only its GYS name is read here. Every property is an untyped Object stored as given.
''' </summary>
Public Class GYSXZ
    Private mvarGYS As Object

    Public Property GYS() As Object
        Get
            If IsReference(mvarGYS) Then
                GYS = mvarGYS
            Else
                GYS = mvarGYS
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarGYS = Value
            Else
                mvarGYS = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The object itself, so that a With New GYSXZ block can add it to a collection.
    ''' </summary>
    Public ReadOnly Property Self() As GYSXZ
        Get
            Self = Me
        End Get
    End Property
End Class
