''' <summary>
''' One line of a purchase enquiry (cgxjnr). Every property is an untyped Object stored as given.
''' </summary>
Public Class CGXJNR
    ''' <summary>
    ''' Ten independent fields; like CGXJD this carries BH and GLDD, and nothing here ties a line to
    ''' its enquiry beyond equal values in those fields.
    ''' </summary>
    Private mvarID As Object
    Private mvarBH As Object
    Private mvarBM As Object
    Private mvarGuiG As Object
    ''' <summary>
    ''' Price, ShuiL and ZongE are all stored as given; nothing here computes ZongE from the other
    ''' two, so with Price 2.5 and ShuiL 4 ZongE stays Nothing until a caller assigns it.
    ''' </summary>
    Private mvarPrice As Object
    Private mvarShuiL As Object
    ''' <summary>
    ''' Because ZongE is set on its own, a caller that changes Price or ShuiL must also reassign
    ''' ZongE if it is meant to stay consistent with them.
    ''' </summary>
    Private mvarZongE As Object
    Private mvarDescri As Object
    Private mvarMC As Object
    ''' <summary>
    ''' GLDD is a separate field from BH; either may be Nothing, and neither is checked.
    ''' </summary>
    Private mvarGLDD As Object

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

    Public Property GuiG() As Object
        Get
            If IsReference(mvarGuiG) Then
                GuiG = mvarGuiG
            Else
                GuiG = mvarGuiG
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarGuiG = Value
            Else
                mvarGuiG = Value
            End If
        End Set
    End Property

    Public Property Price() As Object
        Get
            If IsReference(mvarPrice) Then
                Price = mvarPrice
            Else
                Price = mvarPrice
            End If
        End Get
        Set(ByVal Value As Object)
            ' A Decimal Price such as 2.5D goes to the Else branch, a Price given as the text
            ' "2.5" also goes there through the String test, and both are stored unconverted.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPrice = Value
            Else
                mvarPrice = Value
            End If
        End Set
    End Property

    Public Property ShuiL() As Object
        Get
            If IsReference(mvarShuiL) Then
                ShuiL = mvarShuiL
            Else
                ShuiL = mvarShuiL
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarShuiL = Value
            Else
                mvarShuiL = Value
            End If
        End Set
    End Property

    Public Property ZongE() As Object
        Get
            ' Both branches return mvarZongE, so reading ZongE never recalculates it.
            If IsReference(mvarZongE) Then
                ZongE = mvarZongE
            Else
                ZongE = mvarZongE
            End If
        End Get
        Set(ByVal Value As Object)
            ' No sign or range check is made, so a negative or zero ZongE is stored like any other
            ' value.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarZongE = Value
            Else
                mvarZongE = Value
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

    Public Property GLDD() As Object
        Get
            ' The getter returns the field unchanged, so Nothing comes back when GLDD was never
            ' set.
            If IsReference(mvarGLDD) Then
                GLDD = mvarGLDD
            Else
                GLDD = mvarGLDD
            End If
        End Get
        Set(ByVal Value As Object)
            ' Nothing takes the first branch since IsReference(Nothing) is True; Value is stored
            ' in both branches, so assigning Nothing clears GLDD.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarGLDD = Value
            Else
                mvarGLDD = Value
            End If
        End Set
    End Property
End Class
