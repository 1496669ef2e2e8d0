''' <summary>
''' Holds two plain records, one with an ID and a value and one with an ID, a type ID and a name,
''' plus a module that caches one user's permission list and checks IDs against it. Each property
''' stores and returns its value unchanged whatever its type. GetPo must run before TestPower,
''' because TestPower only reads the string that GetPo fills.
''' </summary>
Public Class LX
    Dim mvarID As Object
    Dim mvarLX As Object
    Public Property ID() As Object
        Get
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(value As Object)
            ' Strings and value types end up in the field just as other references do, so the
            ' field keeps exactly what was assigned.
            If IsReference(value) And Not TypeOf value Is String Then
                mvarID = value
            Else
                mvarID = value
            End If
        End Set
    End Property
    Property LX() As Object
        Get
            If IsReference(mvarLX) Then
                LX = mvarLX
            Else
                LX = mvarLX
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarLX = value
            Else
                mvarLX = value
            End If
        End Set
    End Property
End Class
Public Class MC
    Dim mvarID As Object
    Dim mvarLXID As Object
    Dim mvarMC As Object
    Public Property ID() As Object
        Get
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarID = value
            Else
                mvarID = value
            End If
        End Set
    End Property
    Property LXID() As Object                    '类型id 外键。。
        Get
            If IsReference(mvarLXID) Then
                LXID = mvarLXID
            Else
                LXID = mvarLXID
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarLXID = value
            Else
                mvarLXID = value
            End If
        End Set
    End Property
    Property MC() As Object       '名称
        Get
            If IsReference(mvarMC) Then
                MC = mvarMC
            Else
                MC = mvarMC
            End If
        End Get
        Set(ByVal value As Object)
            If IsReference(value) And Not TypeOf value Is String Then
                mvarMC = value
            Else
                mvarMC = value
            End If
        End Set
    End Property
End Class
Module Module1

    ''' <summary>
    ''' Comma-separated permission IDs from the last GetPo call; until then it is Nothing, InStr
    ''' returns 0 and every check is False.
    ''' </summary>
    Dim PowerS As String
    Public Function TestPower(ByVal PowerId As Integer) As Boolean
        ' Wrapping the ID in commas stops partial matches: with PowerS ",3,12," TestPower(12) is
        ' True but TestPower(2) is False, and an ID at either end matches only if PowerS has a
        ' comma there too.
        If InStr(1, PowerS, "," & PowerId & ",", vbTextCompare) > 0 Then Return True
        Return False
    End Function

    Public Sub GetPo(ByVal sUserN As String)
        Dim eComm As New eCommDBCall
        Dim l As Collection
        l = eComm.GetPowerS(sUserN)
        Dim emp As Employee
        ' Each Employee overwrites PowerS, so only the last one's Powers is kept; an empty
        ' collection leaves the previous value in place.
        For Each emp In l
            PowerS = emp.Powers
        Next


    End Sub

End Module
