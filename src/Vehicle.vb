''' <summary>
''' Holds three untyped values, ID, VehicleTypeID and VehicleName, each kept in an Object field and
''' returned as set, with no validation. Nothing here ties VehicleTypeID to a VehicleType instance
''' or checks its value.
''' </summary>
Public Class Vehicle
    Private mvarID As Object
    Private mvarVehicleTypeID As Object
    Private mvarVehicleName As Object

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

    Public Property VehicleTypeID() As Object
        Get
            If IsReference(mvarVehicleTypeID) Then
                VehicleTypeID = mvarVehicleTypeID
            Else
                VehicleTypeID = mvarVehicleTypeID
            End If
        End Get
        Set(ByVal Value As Object)
            ' A String goes to the Else branch and Nothing to this one, but both branches store
            ' Value unchanged, so an ID given as text stays text.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarVehicleTypeID = Value
            Else
                mvarVehicleTypeID = Value
            End If
        End Set
    End Property

    Public Property VehicleName() As Object
        Get
            If IsReference(mvarVehicleName) Then
                VehicleName = mvarVehicleName
            Else
                VehicleName = mvarVehicleName
            End If
        End Get
        Set(ByVal Value As Object)
            ' VehicleName accepts any type; a number assigned here is kept as a boxed number, not
            ' turned into a String.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarVehicleName = Value
            Else
                mvarVehicleName = Value
            End If
        End Set
    End Property


End Class
