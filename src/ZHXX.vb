''' <summary>
''' Holds six untyped values, ID, BH, MC, ZH, YE and Descri, each in its own Object field behind a
''' property that returns the value exactly as last assigned. No property reads or changes another,
''' so they can be set in any order, and none validates, converts or defaults its value beyond
''' starting as Nothing.
''' </summary>
Public Class ZHXX
    Private mvarID As Object
    Private mvarBH As Object
    Private mvarMC As Object
    Private mvarZH As Object
    Private mvarYE As Object
    Private mvarDescri As Object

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
            ' The getter returns through the implicit property-name variable; both branches return
            ' mvarBH, so reference and value types come back alike.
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

    Public Property ZH() As Object
        Get
            If IsReference(mvarZH) Then
                ZH = mvarZH
            Else
                ZH = mvarZH
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarZH = Value
            Else
                mvarZH = Value
            End If
        End Set
    End Property

    Public Property YE() As Object
        Get
            If IsReference(mvarYE) Then
                YE = mvarYE
            Else
                YE = mvarYE
            End If
        End Get
        Set(ByVal Value As Object)
            ' A numeric YE is boxed into the Object field as is; no rounding, range or sign check
            ' applies, so a negative or zero value is kept.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarYE = Value
            Else
                mvarYE = Value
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
            ' Descri takes any object; an empty String and Nothing are both stored without being
            ' told apart or replaced.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarDescri = Value
            Else
                mvarDescri = Value
            End If
        End Set
    End Property

End Class
