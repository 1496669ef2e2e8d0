''' <summary>
''' Holds five untyped values for one record (ID, HName, Price, ZQ and ZKL), each kept in its own
''' private Object field that a matching property writes and reads. No property converts, validates
''' or reads another, so each value keeps the runtime type the caller passed, and the fields may be
''' set in any order.
''' </summary>
Public Class HY
    ''' <summary>
    ''' Stays Nothing until the ID setter runs, and the other four fields do the same.
    ''' </summary>
    Private mvarID As Object  '本地复制
    Private mvarHName As Object  '本地复制
    Private mvarPrice As Object  '本地复制
    Private mvarZQ As Object  '本地复制
    Private mvarZKL As Object  '本地复制
    Public Property ID() As Object
        Set(Value As Object)
            ' Either branch stores Value unchanged, so strings, boxed numbers, other objects and
            ' Nothing are all kept as given, and the other setters behave the same way.
            If IsReference(Value) And (TypeOf (Value) IsNot String) Then
                mvarID = Value
            Else
                mvarID = Value
            End If
        End Set
        Get
            ' Both branches return the stored field, and assigning to the property name sets the
            ' Get result.
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
    End Property
    Public Property HName() As Object
        Set(Value As Object)
            If IsReference(Value) And (TypeOf (Value) IsNot String) Then
                mvarHName = Value
            Else
                mvarHName = Value
            End If
        End Set
        Get
            If IsReference(mvarHName) Then
                HName = mvarHName
            Else
                HName = mvarHName
            End If
        End Get
    End Property

    Public Property Price() As Object
        Set(Value As Object)
            ' No numeric check is made, so a String such as "12.5" stays a String and callers must
            ' convert it themselves.
            If IsReference(Value) And (TypeOf (Value) IsNot String) Then
                mvarPrice = Value
            Else
                mvarPrice = Value
            End If
        End Set
        Get
            If IsReference(mvarPrice) Then
                Price = mvarPrice
            Else
                Price = mvarPrice
            End If
        End Get
    End Property

    Public Property ZQ() As Object
        Set(Value As Object)
            If IsReference(Value) And (TypeOf (Value) IsNot String) Then
                mvarZQ = Value
            Else
                mvarZQ = Value
            End If
        End Set
        Get
            If IsReference(mvarZQ) Then
                ZQ = mvarZQ
            Else
                ZQ = mvarZQ
            End If
        End Get
    End Property
    Public Property ZKL() As Object
        Set(Value As Object)
            If IsReference(Value) And (TypeOf (Value) IsNot String) Then
                mvarZKL = Value
            Else
                mvarZKL = Value
            End If
        End Set
        Get
            If IsReference(mvarZKL) Then
                ZKL = mvarZKL
            Else
                ZKL = mvarZKL
            End If
        End Get
    End Property
End Class
