''' <summary>
''' One line of a purchase request (cgsqnr); BH names the request. Every property is an untyped Object stored as given.
''' </summary>
Public Class CGSQNR
    ''' <summary>
    ''' Each line is a separate object; grouping lines into a request relies only on equal BH
    ''' values, since nothing here holds the parent CGSQ.
    ''' </summary>
    Private mvarID As Object
    Private mvarBH As Object
    ''' <summary>
    ''' BM is stored per line as well as on the CGSQ head, and the two are not kept in step here.
    ''' </summary>
    Private mvarBM As Object
    Private mvarMC As Object
    Private mvarGuiG As Object
    Private mvarDescri As Object
    Private mvarJLDW As Object
    ''' <summary>
    ''' SL is an Object, so a quantity of 10 and the text "10" are both accepted and read back with
    ''' their own types; no range or sign check is made, so 0 or -1 are kept too.
    ''' </summary>
    Private mvarSL As Object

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
            ' Nothing satisfies IsReference and fails the String test, so clearing BH with Nothing
            ' runs the first branch and leaves mvarBH as Nothing, which ties the line to no
            ' request.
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

    Public Property JLDW() As Object
        Get
            ' JLDW returns the stored field in both branches; no default is substituted when it is
            ' Nothing.
            If IsReference(mvarJLDW) Then
                JLDW = mvarJLDW
            Else
                JLDW = mvarJLDW
            End If
        End Get
        Set(ByVal Value As Object)
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarJLDW = Value
            Else
                mvarJLDW = Value
            End If
        End Set
    End Property

    Public Property SL() As Object
        Get
            If IsReference(mvarSL) Then
                SL = mvarSL
            Else
                SL = mvarSL
            End If
        End Get
        Set(ByVal Value As Object)
            ' Value types such as an Integer or Decimal SL reach the Else branch and are stored
            ' boxed.
            If IsReference(Value) And Not TypeOf (Value) Is String Then
                mvarSL = Value
            Else
                mvarSL = Value
            End If
        End Set
    End Property
End Class
