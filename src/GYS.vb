''' <summary>
''' A supplier (gys). Every property is an untyped Object stored as given.
''' </summary>
Public Class GYS
    ''' <summary>
    ''' Each backing field is an Object that starts as Nothing, so a property read before any set
    ''' returns Nothing, not an empty string or zero.
    ''' </summary>
    Private mvarID As Object
    Private mvarMC As Object
    Private mvarLX As Object
    Private mvarPhone As Object
    Private mvarFax As Object
    Private mvarWebSite As Object
    Private mvarEmail As Object
    Private mvarAddress As Object
    Private mvarPostID As Object
    Private mvarDJ As Object
    Private mvarLY As Object
    Private mvarGSXZ As Object
    Private mvarHY As Object
    Private mvarZYYW As Object
    Private mvarGSGM As Object
    Private mvarKYSJ As Object
    Private mvarZCZJ As Object
    Private mvarFR As Object
    Private mvarXYDJ As Object
    Private mvarKHYH As Object
    Private mvarYHZH As Object
    Private mvarSH As Object
    Private mvarXCLXSJ As Object
    Private mvarJLSJ As Object
    Private mvarXZBM As Object
    Private mvarEmployee As Object
    Private mvarDescri As Object

    ''' <summary>
    ''' Get and Set use the same field with no conversion, so whatever object is set is the exact
    ''' object read back.
    ''' </summary>
    Public Property ID() As Object
        Get
            ' IsReference is True for Nothing, strings and class instances and False for boxed
            ' numbers, dates and booleans; both branches return mvarID, so the result is the same
            ' either way.
            If IsReference(mvarID) Then
                ' Assigning to the property's own name inside Get sets the value that Get returns,
                ' as with a function name.
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(ByVal Value As Object)
            ' And does not short-circuit, so IsReference and TypeOf are both evaluated for every
            ' value; neither branch converts or checks Value before storing it.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarID = Value
            Else
                ' Worked cases: the String "A1" passes IsReference but fails Not TypeOf Is String
                ' and lands here; the Integer 7 fails IsReference and lands here; Nothing takes
                ' the first branch because TypeOf Nothing Is String is False.
                mvarID = Value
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
            ' A mutable object set here is stored by reference, so later changes the caller makes
            ' to that object show up when MC is read.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarMC = Value
            Else
                mvarMC = Value
            End If
        End Set
    End Property

    Public Property LX() As Object
        Get
            ' Both branches yield mvarLX, so a boxed Integer and a String are returned alike, each
            ' still typed as it was when set.
            If IsReference(mvarLX) Then
                LX = mvarLX
            Else
                LX = mvarLX
            End If
        End Get
        Set(ByVal Value As Object)
            ' Any value is kept: a number, a String or DBNull.Value are all stored unchanged, and
            ' converting them is left to the code that reads LX.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarLX = Value
            Else
                mvarLX = Value
            End If
        End Set
    End Property

    Public Property Phone() As Object
        Get
            If IsReference(mvarPhone) Then
                Phone = mvarPhone
            Else
                Phone = mvarPhone
            End If
        End Get
        Set(ByVal Value As Object)
            ' A phone number set as a String keeps leading zeros and punctuation, since it takes
            ' the else branch and is stored untouched; set as an Integer it stays an Integer.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPhone = Value
            Else
                mvarPhone = Value
            End If
        End Set
    End Property

    Public Property Fax() As Object
        Get
            ' The getter hands out the stored reference itself, so two reads of a reference-type
            ' value give the identical object.
            If IsReference(mvarFax) Then
                Fax = mvarFax
            Else
                Fax = mvarFax
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarFax = Value
            Else
                mvarFax = Value
            End If
        End Set
    End Property

    Public Property WebSite() As Object
        Get
            If IsReference(mvarWebSite) Then
                WebSite = mvarWebSite
            Else
                WebSite = mvarWebSite
            End If
        End Get
        Set(ByVal Value As Object)
            ' Setting Nothing clears the property: Nothing passes both tests, takes the first
            ' branch and replaces whatever was stored.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarWebSite = Value
            Else
                mvarWebSite = Value
            End If
        End Set
    End Property

    Public Property Email() As Object
        Get
            If IsReference(mvarEmail) Then
                Email = mvarEmail
            Else
                Email = mvarEmail
            End If
        End Get
        Set(ByVal Value As Object)
            ' No format check is made here; an empty String or any other Object is accepted and
            ' read back as is.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarEmail = Value
            Else
                mvarEmail = Value
            End If
        End Set
    End Property

    Public Property Address() As Object
        Get
            If IsReference(mvarAddress) Then
                Address = mvarAddress
            Else
                Address = mvarAddress
            End If
        End Get
        Set(ByVal Value As Object)
            ' Setting Address again simply overwrites mvarAddress; the earlier value is not kept
            ' anywhere in this class.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarAddress = Value
            Else
                mvarAddress = Value
            End If
        End Set
    End Property

    Public Property PostID() As Object
        Get
            If IsReference(mvarPostID) Then
                PostID = mvarPostID
            Else
                PostID = mvarPostID
            End If
        End Get
        Set(ByVal Value As Object)
            ' The String "00100" set here stays "00100"; it is not turned into the number 100,
            ' because nothing in either branch converts Value.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPostID = Value
            Else
                mvarPostID = Value
            End If
        End Set
    End Property

    Public Property DJ() As Object
        Get
            If IsReference(mvarDJ) Then
                DJ = mvarDJ
            Else
                DJ = mvarDJ
            End If
        End Get
        Set(ByVal Value As Object)
            ' A new value replaces the old one outright, whatever its type, so DJ may hold an
            ' Integer after one set and a String after the next.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarDJ = Value
            Else
                mvarDJ = Value
            End If
        End Set
    End Property

    Public Property LY() As Object
        Get
            If IsReference(mvarLY) Then
                LY = mvarLY
            Else
                LY = mvarLY
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarLY = Value
            Else
                mvarLY = Value
            End If
        End Set
    End Property

    Public Property GSXZ() As Object
        Get
            If IsReference(mvarGSXZ) Then
                GSXZ = mvarGSXZ
            Else
                GSXZ = mvarGSXZ
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarGSXZ = Value
            Else
                mvarGSXZ = Value
            End If
        End Set
    End Property

    Public Property HY() As Object
        Get
            If IsReference(mvarHY) Then
                HY = mvarHY
            Else
                HY = mvarHY
            End If
        End Get
        Set(ByVal Value As Object)
            ' Since the property is typed Object, an Integer set here is boxed on the way in and
            ' stays a boxed Integer when read.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarHY = Value
            Else
                mvarHY = Value
            End If
        End Set
    End Property

    Public Property ZYYW() As Object
        Get
            If IsReference(mvarZYYW) Then
                ZYYW = mvarZYYW
            Else
                ZYYW = mvarZYYW
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarZYYW = Value
            Else
                mvarZYYW = Value
            End If
        End Set
    End Property

    Public Property GSGM() As Object
        Get
            If IsReference(mvarGSGM) Then
                GSGM = mvarGSGM
            Else
                GSGM = mvarGSGM
            End If
        End Get
        Set(ByVal Value As Object)
            ' No range check is applied, so zero, negative or very large numbers are all stored
            ' and returned unchanged.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarGSGM = Value
            Else
                mvarGSGM = Value
            End If
        End Set
    End Property

    Public Property KYSJ() As Object
        Get
            If IsReference(mvarKYSJ) Then
                KYSJ = mvarKYSJ
            Else
                KYSJ = mvarKYSJ
            End If
        End Get
        Set(ByVal Value As Object)
            ' A Date passed in is boxed and kept with its time part; IsReference is False for it,
            ' so it takes the else branch.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarKYSJ = Value
            Else
                mvarKYSJ = Value
            End If
        End Set
    End Property

    Public Property ZCZJ() As Object
        Get
            If IsReference(mvarZCZJ) Then
                ZCZJ = mvarZCZJ
            Else
                ZCZJ = mvarZCZJ
            End If
        End Get
        Set(ByVal Value As Object)
            ' A Decimal or Double is kept exactly as passed, with no rounding or conversion, in
            ' either branch.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarZCZJ = Value
            Else
                mvarZCZJ = Value
            End If
        End Set
    End Property

    Public Property FR() As Object
        Get
            If IsReference(mvarFR) Then
                FR = mvarFR
            Else
                FR = mvarFR
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarFR = Value
            Else
                mvarFR = Value
            End If
        End Set
    End Property

    Public Property XYDJ() As Object
        Get
            ' The getter never throws for an unset field; it returns Nothing until XYDJ is first
            ' set.
            If IsReference(mvarXYDJ) Then
                XYDJ = mvarXYDJ
            Else
                XYDJ = mvarXYDJ
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarXYDJ = Value
            Else
                mvarXYDJ = Value
            End If
        End Set
    End Property

    Public Property KHYH() As Object
        Get
            If IsReference(mvarKHYH) Then
                KHYH = mvarKHYH
            Else
                KHYH = mvarKHYH
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarKHYH = Value
            Else
                mvarKHYH = Value
            End If
        End Set
    End Property

    Public Property YHZH() As Object
        Get
            If IsReference(mvarYHZH) Then
                YHZH = mvarYHZH
            Else
                YHZH = mvarYHZH
            End If
        End Get
        Set(ByVal Value As Object)
            ' Long values given as a String stay text; nothing here parses or trims them.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarYHZH = Value
            Else
                mvarYHZH = Value
            End If
        End Set
    End Property

    Public Property SH() As Object
        Get
            If IsReference(mvarSH) Then
                SH = mvarSH
            Else
                SH = mvarSH
            End If
        End Get
        Set(ByVal Value As Object)
            ' Whitespace around a String is kept, since the value is neither trimmed nor converted
            ' in either branch.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarSH = Value
            Else
                mvarSH = Value
            End If
        End Set
    End Property

    Public Property XCLXSJ() As Object
        Get
            If IsReference(mvarXCLXSJ) Then
                XCLXSJ = mvarXCLXSJ
            Else
                XCLXSJ = mvarXCLXSJ
            End If
        End Get
        Set(ByVal Value As Object)
            ' Setting Nothing here stores Nothing, so a later read returns Nothing and callers
            ' reading it must allow for that.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarXCLXSJ = Value
            Else
                mvarXCLXSJ = Value
            End If
        End Set
    End Property

    Public Property JLSJ() As Object
        Get
            If IsReference(mvarJLSJ) Then
                JLSJ = mvarJLSJ
            Else
                JLSJ = mvarJLSJ
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarJLSJ = Value
            Else
                mvarJLSJ = Value
            End If
        End Set
    End Property

    Public Property XZBM() As Object
        Get
            If IsReference(mvarXZBM) Then
                XZBM = mvarXZBM
            Else
                XZBM = mvarXZBM
            End If
        End Get
        Set(ByVal Value As Object)
            ' Because the test runs on Value itself, the previous contents of mvarXZBM play no
            ' part in which branch is taken.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarXZBM = Value
            Else
                mvarXZBM = Value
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
            ' Employee can hold a reference to another object; that object is stored, not copied,
            ' so edits to it are seen through this property.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarEmployee = Value
            Else
                mvarEmployee = Value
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
            ' Long text is stored whole; there is no length limit in this setter.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarDescri = Value
            Else
                mvarDescri = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The object itself, so that a With New GYS block can add it to a collection.
    ''' </summary>
    Public ReadOnly Property Self() As GYS
        Get
            ' Returns Me, so an item added through Self is this same instance and later edits to
            ' it show in the collection.
            Self = Me
        End Get
    End Property
End Class
