''' <summary>
''' A department (bm): ID, BH, MC, FZR (the person in charge) and Phone. Every property is an untyped Object stored as given.
''' </summary>
Public Class BM
    ''' <summary>
    ''' Holds whatever the setter last received, untouched; until something is assigned it is
    ''' Nothing, and that Nothing is what ID returns.
    ''' </summary>
    Private mvarID As Object
    Private mvarBH As Object
    Private mvarMC As Object
    Private mvarFZR As Object
    Private mvarPhone As Object

    Public Property ID() As Object
        Get
            ' Both branches return the stored field itself, so a reference-type value comes back
            ' as the same instance that was assigned, and a value type comes back as its boxed
            ' value.
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(ByVal Value As Object)
            ' And evaluates both sides; Nothing gives IsReference True and TypeOf False, so it
            ' takes the first branch, as does any non-string object, while a String such as "X" or
            ' a boxed Integer such as 5 takes the second; both branches store Value as is.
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

    Public Property MC() As Object
        Get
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

    Public Property FZR() As Object
        Get
            If IsReference(mvarFZR) Then
                FZR = mvarFZR
            Else
                FZR = mvarFZR
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarFZR = Value
            Else
                mvarFZR = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Phone keeps the caller's type: a number assigned here is read back as a number, not as text.
    ''' </summary>
    Public Property Phone() As Object
        Get
            If IsReference(mvarPhone) Then
                Phone = mvarPhone
            Else
                Phone = mvarPhone
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPhone = Value
            Else
                mvarPhone = Value
            End If
        End Set
    End Property
End Class
