''' <summary>
''' A goods item (hwxx): its kind, name, size, brand, unit, prices and the low/high stock marks DKC/GKC. Every property is an untyped Object stored as given.
''' </summary>
Public Class HWXX
    ''' <summary>
    ''' All seventeen fields are Object and start as Nothing, so an item read before being filled
    ''' returns Nothing for every property.
    ''' </summary>
    Private mvarID As Object
    Private mvarBH As Object
    Private mvarCPLX As Object
    Private mvarCPMC As Object
    Private mvarGuiG As Object
    Private mvarTXM As Object
    Private mvarPP As Object
    Private mvarJLDW As Object
    Private mvarJHJ As Object
    Private mvarPrice As Object
    Private mvarPrice1 As Object
    Private mvarPrice2 As Object
    Private mvarPrice3 As Object
    Private mvarPrice4 As Object
    Private mvarDescri As Object
    Private mvarDKC As Object
    Private mvarGKC As Object

    ''' <summary>
    ''' Get and Set share mvarID only; no other member reads or writes it.
    ''' </summary>
    Public Property ID() As Object
        Get
            ' IsReference decides the branch, but both branches return mvarID, so the getter's
            ' result does not depend on the stored type.
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(ByVal Value As Object)
            ' Both operands of And are evaluated for every Value; either outcome stores Value in
            ' mvarID without any conversion or check.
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
            ' A code given as the String "007" keeps its leading zeros here, because no branch
            ' turns it into a number.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarBH = Value
            Else
                mvarBH = Value
            End If
        End Set
    End Property

    Public Property CPLX() As Object
        Get
            If IsReference(mvarCPLX) Then
                CPLX = mvarCPLX
            Else
                CPLX = mvarCPLX
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarCPLX = Value
            Else
                mvarCPLX = Value
            End If
        End Set
    End Property

    Public Property CPMC() As Object
        Get
            If IsReference(mvarCPMC) Then
                CPMC = mvarCPMC
            Else
                CPMC = mvarCPMC
            End If
        End Get
        Set(ByVal Value As Object)
            ' An empty String is accepted and stored; it is not changed to Nothing.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarCPMC = Value
            Else
                mvarCPMC = Value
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
            ' A size can be given as text such as "10x20" or as a number; either is kept in its
            ' own type.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarGuiG = Value
            Else
                mvarGuiG = Value
            End If
        End Set
    End Property

    Public Property TXM() As Object
        Get
            If IsReference(mvarTXM) Then
                TXM = mvarTXM
            Else
                TXM = mvarTXM
            End If
        End Get
        Set(ByVal Value As Object)
            ' Digits in a long String are kept exactly; if passed as a Double instead, the stored
            ' value is that Double.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarTXM = Value
            Else
                mvarTXM = Value
            End If
        End Set
    End Property

    Public Property PP() As Object
        Get
            If IsReference(mvarPP) Then
                PP = mvarPP
            Else
                PP = mvarPP
            End If
        End Get
        Set(ByVal Value As Object)
            ' Brand text keeps its case and spacing, since neither branch trims or converts it.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPP = Value
            Else
                mvarPP = Value
            End If
        End Set
    End Property

    Public Property JLDW() As Object
        Get
            If IsReference(mvarJLDW) Then
                JLDW = mvarJLDW
            Else
                JLDW = mvarJLDW
            End If
        End Get
        Set(ByVal Value As Object)
            ' Any Object is stored, so the unit can arrive as text or as a number and comes back
            ' in the same type.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarJLDW = Value
            Else
                mvarJLDW = Value
            End If
        End Set
    End Property

    Public Property JHJ() As Object
        Get
            If IsReference(mvarJHJ) Then
                JHJ = mvarJHJ
            Else
                JHJ = mvarJHJ
            End If
        End Get
        Set(ByVal Value As Object)
            ' Prices are not checked or rounded; a Decimal 9.99 set here reads back as the same
            ' Decimal 9.99, and negative values are stored too.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarJHJ = Value
            Else
                mvarJHJ = Value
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
            ' Price and Price1 through Price4 use separate fields, so setting one never changes
            ' the others.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPrice = Value
            Else
                mvarPrice = Value
            End If
        End Set
    End Property

    Public Property Price1() As Object
        Get
            If IsReference(mvarPrice1) Then
                Price1 = mvarPrice1
            Else
                Price1 = mvarPrice1
            End If
        End Get
        Set(ByVal Value As Object)
            ' A String such as "12.5" stays a String; summing it with other prices needs a
            ' conversion by the caller.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPrice1 = Value
            Else
                mvarPrice1 = Value
            End If
        End Set
    End Property

    Public Property Price2() As Object
        Get
            If IsReference(mvarPrice2) Then
                Price2 = mvarPrice2
            Else
                Price2 = mvarPrice2
            End If
        End Get
        Set(ByVal Value As Object)
            ' Setting Nothing here takes the first branch and clears only mvarPrice2.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPrice2 = Value
            Else
                mvarPrice2 = Value
            End If
        End Set
    End Property

    Public Property Price3() As Object
        Get
            If IsReference(mvarPrice3) Then
                Price3 = mvarPrice3
            Else
                Price3 = mvarPrice3
            End If
        End Get
        Set(ByVal Value As Object)
            ' Zero is stored as a boxed 0, which differs from an unset Price3 that reads as
            ' Nothing.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPrice3 = Value
            Else
                mvarPrice3 = Value
            End If
        End Set
    End Property

    Public Property Price4() As Object
        Get
            If IsReference(mvarPrice4) Then
                Price4 = mvarPrice4
            Else
                Price4 = mvarPrice4
            End If
        End Get
        Set(ByVal Value As Object)
            ' The boxed value is stored as given; reading it returns that boxed number, not one
            ' converted to another type.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPrice4 = Value
            Else
                mvarPrice4 = Value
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
            ' Text of any length is stored whole; this setter adds no limit.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarDescri = Value
            Else
                mvarDescri = Value
            End If
        End Set
    End Property

    Public Property DKC() As Object
        Get
            If IsReference(mvarDKC) Then
                ' DKC reads as Nothing until set, so code comparing it with a stock count must
                ' handle Nothing first.
                DKC = mvarDKC
            Else
                DKC = mvarDKC
            End If
        End Get
        Set(ByVal Value As Object)
            ' No check ties DKC to GKC; the setter accepts a DKC of 50 alongside a GKC of 10
            ' without complaint.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarDKC = Value
            Else
                mvarDKC = Value
            End If
        End Set
    End Property

    Public Property GKC() As Object
        Get
            If IsReference(mvarGKC) Then
                GKC = mvarGKC
            Else
                GKC = mvarGKC
            End If
        End Get
        Set(ByVal Value As Object)
            ' Each set of GKC replaces mvarGKC outright, in either branch, and leaves DKC
            ' untouched.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarGKC = Value
            Else
                mvarGKC = Value
            End If
        End Set
    End Property
End Class
