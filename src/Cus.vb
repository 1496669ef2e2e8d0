''' <summary>
''' Holds one customer record as eight untyped values, each kept in a private field and read or
''' written through a property of the same name. No property checks, converts or links its value to
''' any other, so the fields can be set in any order, and one never set reads back as Nothing.
''' </summary>
Public Class Cus
	''' <summary>
	''' Fields declared without As are Object, so they accept a value of any type, and each starts
	''' as Nothing.
	''' </summary>
	Private mvarID
	Private mvarCustomerNumber
	Private mvarCustomerName
	Private mvarPhone
	Private mvarSSFB
	Private mvarCCH
	Private mvarFDJH
	Private mvarSerialNumber
	Public Property SerialNumber()
    Get
        ' Both branches return the field unchanged, so the IsReference test never alters what a
        ' caller gets.
        If IsReference(mvarSerialNumber) Then
            SerialNumber = mvarSerialNumber
        Else
            SerialNumber = mvarSerialNumber
        End If
    End Get
    Set(ByVal value)
        ' And evaluates both operands. TypeOf on Nothing yields False rather than throwing, so
        ' Nothing falls to the Else branch, which stores it just the same.
        If IsReference(value) And Not TypeOf (value) Is String Then
            mvarSerialNumber = value
        Else
            mvarSerialNumber = value
        End If
    End Set
End Property
	Public Property ID()
    Get
        If IsReference(mvarID) Then
            ID = mvarID
        Else
            ID = mvarID
        End If
    End Get
    Set(ByVal value)
        If IsReference(value) And Not TypeOf (value) Is String Then
            mvarID = value
        Else
            mvarID = value
        End If
    End Set
End Property
	Public Property CustomerNumber()
    Get
        If IsReference(mvarCustomerNumber) Then
            CustomerNumber = mvarCustomerNumber
        Else
            CustomerNumber = mvarCustomerNumber
        End If
    End Get
    Set(ByVal value)
        ' A String such as "C001" takes the Else branch and an array takes the first, but both are
        ' stored unchanged.
        If IsReference(value) And Not TypeOf (value) Is String Then
            mvarCustomerNumber = value
        Else
            mvarCustomerNumber = value
        End If
    End Set
End Property
	Public Property CustomerName()
    Get
        If IsReference(mvarCustomerName) Then
            CustomerName = mvarCustomerName
        Else
            CustomerName = mvarCustomerName
        End If
    End Get
    Set(ByVal value)
        If IsReference(value) And Not TypeOf (value) Is String Then
            mvarCustomerName = value
        Else
            mvarCustomerName = value
        End If
    End Set
End Property
	Public Property Phone()
    Get
        If IsReference(mvarPhone) Then
            Phone = mvarPhone
        Else
            Phone = mvarPhone
        End If
    End Get
    Set(ByVal value)
        ' A numeric phone value stays a boxed number, because no branch converts it to text.
        If IsReference(value) And Not TypeOf (value) Is String Then
            mvarPhone = value
        Else
            mvarPhone = value
        End If
    End Set
End Property
	Public Property SSFB()
    Get
        If IsReference(mvarSSFB) Then
            SSFB = mvarSSFB
        Else
            SSFB = mvarSSFB
        End If
    End Get
    Set(ByVal value)
        If IsReference(value) And Not TypeOf (value) Is String Then
            mvarSSFB = value
        Else
            mvarSSFB = value
        End If
    End Set
End Property
	Public Property FDJH()
    Get
        If IsReference(mvarFDJH) Then
            FDJH = mvarFDJH
        Else
            FDJH = mvarFDJH
        End If
    End Get
    Set(ByVal value)
        If IsReference(value) And Not TypeOf (value) Is String Then
            mvarFDJH = value
        Else
            mvarFDJH = value
        End If
    End Set
End Property
	Public Property CCH()
    Get
        If IsReference(mvarCCH) Then
            CCH = mvarCCH
        Else
            CCH = mvarCCH
        End If
    End Get
    Set(ByVal value)
        ' As with every property here, reading CCH back returns exactly the value last assigned.
        If IsReference(value) And Not TypeOf (value) Is String Then
            mvarCCH = value
        Else
            mvarCCH = value
        End If
    End Set
End Property
End Class
