''' <summary>
''' A purchase request (cgsq), the head of the lines in CGSQNR that share its BH. Every property is an untyped Object stored as given.
''' </summary>
Public Class CGSQ
    ''' <summary>
    ''' All nine fields start as Nothing; none is derived from another, so a CGSQ is only as
    ''' complete as the setters a caller has called.
    ''' </summary>
    Private mvarID As Object
    ''' <summary>
    ''' A CGSQNR line belongs to this request only by holding an equal BH; changing BH here does not
    ''' update any line already holding the old value.
    ''' </summary>
    Private mvarBH As Object
    ''' <summary>
    ''' Despite sharing names with the BM and CK classes, these fields hold any Object and are never
    ''' checked against a BM or CK instance.
    ''' </summary>
    Private mvarBM As Object
    Private mvarCK As Object
    ''' <summary>
    ''' DateOn keeps whatever was assigned, a Date, a string or Nothing; no parsing or formatting
    ''' happens on the way in or out.
    ''' </summary>
    Private mvarDateOn As Object
    Private mvarDescri As Object
    Private mvarEmployee As Object
    Private mvarLX As Object
    ''' <summary>
    ''' Status is not restricted to any set of values here, and no field changes when it is set.
    ''' </summary>
    Private mvarStatus As Object

    Public Property ID() As Object
        Get
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(ByVal Value As Object)
            ' For ID = 7 the IsReference test fails and the Else branch runs; for an object that
            ' is not a String the first branch runs; mvarID = Value either way.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarID = Value
            Else
                mvarID = Value
            End If
        End Set
    End Property

    Public Property BH() As Object
        Get
            If IsReference(mvarBH) Then
                BH = mvarBH
            Else
                BH = mvarBH
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarBH = Value
            Else
                mvarBH = Value
            End If
        End Set
    End Property

    Public Property BM() As Object
        Get
            If IsReference(mvarBM) Then
                BM = mvarBM
            Else
                BM = mvarBM
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarBM = Value
            Else
                mvarBM = Value
            End If
        End Set
    End Property

    Public Property CK() As Object
        Get
            If IsReference(mvarCK) Then
                CK = mvarCK
            Else
                CK = mvarCK
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarCK = Value
            Else
                mvarCK = Value
            End If
        End Set
    End Property

    Public Property DateOn() As Object
        Get
            ' Reading DateOn returns the field as stored, so a string assigned earlier comes back
            ' as that string, not a Date.
            If IsReference(mvarDateOn) Then
                DateOn = mvarDateOn
            Else
                DateOn = mvarDateOn
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarDateOn = Value
            Else
                mvarDateOn = Value
            End If
        End Set
    End Property

    Public Property Descri() As Object
        Get
            If IsReference(mvarDescri) Then
                Descri = mvarDescri
            Else
                Descri = mvarDescri
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarDescri = Value
            Else
                mvarDescri = Value
            End If
        End Set
    End Property

    Public Property Employee() As Object
        Get
            If IsReference(mvarEmployee) Then
                Employee = mvarEmployee
            Else
                Employee = mvarEmployee
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarEmployee = Value
            Else
                mvarEmployee = Value
            End If
        End Set
    End Property

    Public Property LX() As Object
        Get
            If IsReference(mvarLX) Then
                LX = mvarLX
            Else
                LX = mvarLX
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarLX = Value
            Else
                mvarLX = Value
            End If
        End Set
    End Property

    Public Property Status() As Object
        Get
            If IsReference(mvarStatus) Then
                Status = mvarStatus
            Else
                Status = mvarStatus
            End If
        End Get
        Set(ByVal Value As Object)
            ' The String test only steers the branch: a String is a reference type, so without it
            ' text would take the first branch too; both branches store Value.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarStatus = Value
            Else
                mvarStatus = Value
            End If
        End Set
    End Property
End Class
