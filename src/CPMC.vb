''' <summary>
''' A product name (cpmc): ID, the CPLXID of its kind, and MC. Every property is an untyped Object stored as given.
''' </summary>
Public Class CPMC
    Private mvarID As Object
    ''' <summary>
    ''' Stored as given, so nothing here ensures it matches the ID of an existing CPLX; a Nothing or
    ''' mismatched value is kept unchanged.
    ''' </summary>
    Private mvarCPLXID As Object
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

    ''' <summary>
    ''' Both getter branches return mvarCPLXID, so comparing it with a CPLX's ID compares whatever
    ''' types were assigned to each; 1 and "1" are stored as different types.
    ''' </summary>
    Public Property CPLXID() As Object
        Get
            If IsReference(mvarCPLXID) Then
                CPLXID = mvarCPLXID
            Else
                CPLXID = mvarCPLXID
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarCPLXID = Value
            Else
                mvarCPLXID = Value
            End If
        End Set
    End Property

    Public Property MC() As Object
        Get
            If IsReference(mvarMC) Then
                MC = mvarMC
            Else
                MC = mvarMC
            End If
        End Get
        Set(ByVal Value As Object)
            ' Assigning MC never touches CPLXID or ID, and the old name is simply replaced.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarMC = Value
            Else
                mvarMC = Value
            End If
        End Set
    End Property
End Class
