''' <summary>
''' Pairs an ID with a VehicleTypeName, each held as an Object and returned exactly as assigned,
''' with no checks, conversion or default beyond Nothing.
''' </summary>
Public Class VehicleType
    Private mvarID As Object
    Private mvarVehicleTypeName As Object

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

    Public Property VehicleTypeName() As Object
        Get
            If IsReference(mvarVehicleTypeName) Then
                VehicleTypeName = mvarVehicleTypeName
            Else
                VehicleTypeName = mvarVehicleTypeName
            End If
        End Get
        Set(ByVal Value As Object)
            ' No trimming or empty-string check happens: an empty String or Nothing is stored like
            ' any other name.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarVehicleTypeName = Value
            Else
                mvarVehicleTypeName = Value
            End If
        End Set
    End Property

End Class
