''' <summary>
''' A purchase enquiry (cgxjd); GLDD names the purchase request it answers. Every property is an untyped Object stored as given.
''' </summary>
Public Class CGXJD
    ''' <summary>
    ''' Eleven fields, each independent; none is computed from the others, so for example Status
    ''' does not change when DateOff is set.
    ''' </summary>
    Private mvarID As Object
    Private mvarBH As Object
    Private mvarBM As Object
    ''' <summary>
    ''' SHR and GYS hold any Object as given; no lookup or validation against other classes takes
    ''' place here.
    ''' </summary>
    Private mvarSHR As Object
    Private mvarGYS As Object
    ''' <summary>
    ''' DateOn and DateOff are stored separately and never compared, so a DateOff earlier than
    ''' DateOn, or either left Nothing, is kept as is.
    ''' </summary>
    Private mvarDateOn As Object
    Private mvarDateOff As Object
    Private mvarDescri As Object
    Private mvarEmployee As Object
    ''' <summary>
    ''' Holding a value equal to a CGSQ's key is the only link; changing that CGSQ later leaves GLDD
    ''' as it was.
    ''' </summary>
    Private mvarGLDD As Object
    ''' <summary>
    ''' Status has no allowed set or transitions enforced here; any Object, including Nothing, is
    ''' accepted.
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
            ' And does not short-circuit, but neither operand throws on Nothing:
            ' IsReference(Nothing) is True and TypeOf Nothing Is String is False, so Nothing takes
            ' the first branch.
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

    Public Property SHR() As Object
        Get
            If IsReference(mvarSHR) Then
                SHR = mvarSHR
            Else
                SHR = mvarSHR
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarSHR = Value
            Else
                mvarSHR = Value
            End If
        End Set
    End Property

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

    Public Property DateOn() As Object
        Get
            ' A Date held in DateOn is a value type, so IsReference is False and the Else branch
            ' returns it; a string date takes the first branch; the result is the stored value
            ' either way.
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

    Public Property DateOff() As Object
        Get
            If IsReference(mvarDateOff) Then
                DateOff = mvarDateOff
            Else
                DateOff = mvarDateOff
            End If
        End Get
        Set(ByVal Value As Object)
            ' Assigning DateOff replaces the old value outright, with no check of its type or of
            ' DateOn.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarDateOff = Value
            Else
                mvarDateOff = Value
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

    Public Property GLDD() As Object
        Get
            If IsReference(mvarGLDD) Then
                GLDD = mvarGLDD
            Else
                GLDD = mvarGLDD
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                ' A GLDD of 12 and a request key of "12" differ in type here, so whether they
                ' match depends on how callers compare the two Objects.
                mvarGLDD = Value
            Else
                mvarGLDD = Value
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
            ' Strings and value types use the Else branch, other objects and Nothing the first;
            ' mvarStatus receives Value unchanged in both.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarStatus = Value
            Else
                mvarStatus = Value
            End If
        End Set
    End Property
End Class
