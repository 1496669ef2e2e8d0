''' <summary>
''' A member of staff (employee), with the login name UserN, its Password and the rights list Powers. Every property is an untyped Object stored as given.
''' </summary>
Public Class Employee
    ''' <summary>
    ''' Each backing field is declared As Object and stays Nothing until something in the class
    ''' assigns it, so its getter returns Nothing for a value that was never set. There is one field
    ''' per public property, in the same order as the properties below.
    ''' </summary>
    Private mvarID As Object
    Private mvarEmployeeName As Object
    Private mvarAddress As Object
    Private mvarLicense As Object
    Private mvarCard As Object
    Private mvarPhone As Object
    Private mvarSex As Object
    Private mvarPyTime As Object
    Private mvarAge As Object
    Private mvarDegreen As Object
    Private mvarEType As Object
    Private mvarDescri As Object
    Private mvarPosi As Object
    Private mvarStatus As Object
    Private mvarLogo As Object
    Private mvarPassword As Object
    Private mvarPMiaoShu As Object
    Private mvarPowers As Object
    Private mvarUserN As Object

    ''' <summary>
    ''' All nineteen properties below follow this shape. The getter and the setter each test what
    ''' kind of value they hold, then do the same thing in both branches, so ID acts as a plain
    ''' read-write slot for any object.
    ''' </summary>
    Public Property ID() As Object
        Get
            ' IsReference is False for a boxed value type such as an Integer or a Date, and True
            ' for a class instance such as a String. Both branches copy mvarID into the result, so
            ' the outcome is the same either way.
            If IsReference(mvarID) Then
                ' Inside Get, assigning to the property's own name sets the value that the getter
                ' returns when End Get is reached.
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(ByVal Value As Object)
            ' Three cases traced: "A12" is a reference and a String, so the condition is False and
            ' the Else runs. 7 is not a reference, so the Else runs again. An array is a reference
            ' and not a String, so the first branch runs. Every path ends with mvarID holding
            ' Value.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                ' Only the reference is stored, so an object passed in, such as an array, stays
                ' shared with the caller. Later changes the caller makes to it are seen through
                ' ID.
                mvarID = Value
            Else
                mvarID = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' EmployeeName and the properties after it keep the value exactly as passed. A String is not
    ''' trimmed, length-checked or converted on the way in or out.
    ''' </summary>
    Public Property EmployeeName() As Object
        Get
            If IsReference(mvarEmployeeName) Then
                EmployeeName = mvarEmployeeName
            Else
                EmployeeName = mvarEmployeeName
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarEmployeeName = Value
            Else
                mvarEmployeeName = Value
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
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarAddress = Value
            Else
                mvarAddress = Value
            End If
        End Set
    End Property

    Public Property License() As Object
        Get
            If IsReference(mvarLicense) Then
                License = mvarLicense
            Else
                License = mvarLicense
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarLicense = Value
            Else
                mvarLicense = Value
            End If
        End Set
    End Property

    Public Property Card() As Object
        Get
            If IsReference(mvarCard) Then
                Card = mvarCard
            Else
                Card = mvarCard
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarCard = Value
            Else
                mvarCard = Value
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
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPhone = Value
            Else
                mvarPhone = Value
            End If
        End Set
    End Property

    Public Property Sex() As Object
        Get
            If IsReference(mvarSex) Then
                Sex = mvarSex
            Else
                Sex = mvarSex
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarSex = Value
            Else
                mvarSex = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A Date handed to PyTime is a value type, so IsReference is False and the setter's Else
    ''' branch stores it, boxed inside mvarPyTime.
    ''' </summary>
    Public Property PyTime() As Object
        Get
            If IsReference(mvarPyTime) Then
                PyTime = mvarPyTime
            Else
                PyTime = mvarPyTime
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPyTime = Value
            Else
                mvarPyTime = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Age is not converted to a number. Setting the String "30" reads back as that String, while
    ''' setting 30 reads back as a boxed Integer, so callers must handle both kinds.
    ''' </summary>
    Public Property Age() As Object
        Get
            If IsReference(mvarAge) Then
                Age = mvarAge
            Else
                Age = mvarAge
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarAge = Value
            Else
                mvarAge = Value
            End If
        End Set
    End Property

    Public Property Degreen() As Object
        Get
            If IsReference(mvarDegreen) Then
                Degreen = mvarDegreen
            Else
                Degreen = mvarDegreen
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarDegreen = Value
            Else
                mvarDegreen = Value
            End If
        End Set
    End Property

    Public Property EType() As Object
        Get
            If IsReference(mvarEType) Then
                EType = mvarEType
            Else
                EType = mvarEType
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarEType = Value
            Else
                mvarEType = Value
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

    Public Property Posi() As Object
        Get
            If IsReference(mvarPosi) Then
                Posi = mvarPosi
            Else
                Posi = mvarPosi
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPosi = Value
            Else
                mvarPosi = Value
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
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarStatus = Value
            Else
                mvarStatus = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' For Logo, as for ID, a reference-type value comes back from the getter as the same instance
    ''' that was set, not as a copy.
    ''' </summary>
    Public Property Logo() As Object
        Get
            If IsReference(mvarLogo) Then
                Logo = mvarLogo
            Else
                Logo = mvarLogo
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarLogo = Value
            Else
                mvarLogo = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Password is returned by the getter exactly as it was stored. Nothing in this class
    ''' transforms, hides or compares it.
    ''' </summary>
    Public Property Password() As Object
        Get
            If IsReference(mvarPassword) Then
                Password = mvarPassword
            Else
                Password = mvarPassword
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPassword = Value
            Else
                mvarPassword = Value
            End If
        End Set
    End Property

    Public Property PMiaoShu() As Object
        Get
            If IsReference(mvarPMiaoShu) Then
                PMiaoShu = mvarPMiaoShu
            Else
                PMiaoShu = mvarPMiaoShu
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPMiaoShu = Value
            Else
                mvarPMiaoShu = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' When Powers is set to a collection object, the getter returns that same collection. Items
    ''' added to or removed from it through any other holder therefore change what Powers reports.
    ''' </summary>
    Public Property Powers() As Object
        Get
            If IsReference(mvarPowers) Then
                Powers = mvarPowers
            Else
                Powers = mvarPowers
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarPowers = Value
            Else
                mvarPowers = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' A String user name takes the setter's Else branch because Strings are excluded from the
    ''' first test. The stored result is identical to what the first branch would store.
    ''' </summary>
    Public Property UserN() As Object
        Get
            If IsReference(mvarUserN) Then
                UserN = mvarUserN
            Else
                UserN = mvarUserN
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarUserN = Value
            Else
                mvarUserN = Value
            End If
        End Set
    End Property
End Class
