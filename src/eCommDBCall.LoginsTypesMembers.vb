Imports System.Data.OleDb

Partial Public Class eCommDBCall

    ''' <summary>
    ''' Updates UserN, Powers and Password on the Employee rows whose EmployeeName equals
    ''' sEmployeeName, and every row sharing that name receives the same values. Each Nothing
    ''' argument is bound as an empty string, so a Nothing password is written as an empty string.
    ''' When DB_Cn_Suss is False the method does nothing and reports nothing to the caller.
    ''' </summary>
    Public Sub ModifyQX1(ByVal sEmployeeName As String, ByVal sUserN As String, ByVal sPowers As String, ByVal sPassword As String)
        Dim cmdText As String
        cmdText = "update employee"
        cmdText = cmdText & " set "
        cmdText = cmdText & "UserN = ?"
        cmdText = cmdText & ",Powers = ?"
        cmdText = cmdText & ",Password = ?"
        cmdText = cmdText & " WHERE EmployeeName = ?"

        Dim comGeneric As New OleDbCommand
        Dim prmGeneric As OleDbParameter

        If Me.DB_Cn_Suss Then
            ' Inside this With block the leading-dot statements target the first command object,
            ' which only carries the SQL text. The reassignment below makes comGeneric a new
            ' command on DBConn.DBConnect. Every later statement names comGeneric explicitly, so
            ' parameters and execution happen on that second command.
            With comGeneric
                .CommandType = CommandType.Text
                .CommandText = cmdText
                comGeneric = New OleDbCommand(comGeneric.CommandText, _
                    DBConn.DBConnect)

                ' OLE DB binds parameters by position, not by name, so these four calls must stay
                ' in the order of the question marks in cmdText: UserN, Powers, Password, then the
                ' EmployeeName filter. Swapping two lines would write one value into another
                ' column without any error.
                comGeneric.Parameters.AddWithValue("usern", If(sUserN, ""))
                comGeneric.Parameters.AddWithValue("Powers", If(sPowers, ""))
                comGeneric.Parameters.AddWithValue("Password", If(sPassword, ""))
                comGeneric.Parameters.AddWithValue("EmployeeName", If(sEmployeeName, ""))

                ' Errors from the database are not caught here and reach the caller. The count of
                ' affected rows is discarded, so an EmployeeName that matches no row passes
                ' silently.
                comGeneric.ExecuteNonQuery()
                prmGeneric = Nothing
                comGeneric = Nothing
            End With
        End If
    End Sub
    ''' <summary>
    ''' Sets a new password on every Employee row whose UserN equals sUserN. The password is bound
    ''' first and the user name second because the SET placeholder comes before the WHERE
    ''' placeholder. If no row matches, nothing changes and no error is raised.
    ''' </summary>
    Public Sub ModifyMM(ByVal sUserN As String, ByVal sPassword As String)
        Dim cmdText As String
        cmdText = "update employee"
        cmdText = cmdText & " set "
        cmdText = cmdText & "Password = ?"
        cmdText = cmdText & " WHERE UserN = ?"

        Dim comGeneric As New OleDbCommand
        Dim prmGeneric As OleDbParameter

        If Me.DB_Cn_Suss Then
            With comGeneric
                .CommandType = CommandType.Text
                .CommandText = cmdText
                comGeneric = New OleDbCommand(comGeneric.CommandText, _
                    DBConn.DBConnect)
                comGeneric.Parameters.AddWithValue("Password", If(sPassword, ""))
                comGeneric.Parameters.AddWithValue("usern", If(sUserN, ""))

                comGeneric.ExecuteNonQuery()
                prmGeneric = Nothing
                comGeneric = Nothing
            End With
        End If
    End Sub
    ''' <summary>
    ''' Reads the Powers column for a login name and returns a Collection of Employee objects with
    ''' only Powers filled. Duplicate UserN rows give one item each, and an unknown name gives an
    ''' empty Collection. When DB_Cn_Suss is False the function returns Nothing.
    ''' </summary>
    Public Function GetPowerS(ByVal sUserN As String) As Collection
        Dim conn As New OleDbConnection
        Dim objReaderNW As OleDbDataReader
        Dim comGeneric As New OleDbCommand
        ' Unlike most readers in this class, failures are not swallowed here. Control jumps to the
        ' label below, which closes an open reader and rethrows the error as an exception, so
        ' callers see database errors.
        On Error GoTo GetPowerSError
        comGeneric.CommandType = CommandType.Text
        comGeneric.CommandText = "Select Powers From Employee WHERE [UserN] = ?"
        If Me.DB_Cn_Suss Then
            comGeneric = New OleDbCommand(comGeneric.CommandText, _
                DBConn.DBConnect)
            comGeneric.Parameters.AddWithValue("UserN", If(sUserN, ""))

            objReaderNW = comGeneric.ExecuteReader()

            Dim colPowerss As New Collection
            Dim sPowerss As Employee

            Do While objReaderNW.Read()
                sPowerss = New Employee
                ' ToString turns a DBNull column into an empty string before CorrectStringSyntax
                ' receives it together with its numeric code.
                sPowerss.Powers = CorrectStringSyntax(objReaderNW.Item("Powers").ToString(), 0)
                colPowerss.Add(sPowerss)
            Loop
            objReaderNW.Close()

            sPowerss = Nothing
            GetPowerS = colPowerss
            colPowerss = Nothing
        Else
        End If
        Exit Function
GetPowerSError:
        If objReaderNW IsNot Nothing Then objReaderNW.Close()
        Throw Err.GetException()
    End Function
    ''' <summary>
    ''' Checks a login by selecting rows where both UserN and Password equal the supplied values, so
    ''' the database decides the exact match. A non-empty Collection means the pair exists, while an
    ''' empty one means it does not or the query failed. Nothing means DB_Cn_Suss was False, so
    ''' callers should test for Nothing before reading Count.
    ''' </summary>
    Public Function TestPwd(ByVal sUserN As String, ByVal sPwd As String) As Collection
        Dim conn As New OleDbConnection
        Dim objReaderNW As OleDbDataReader
        Dim comGeneric As New OleDbCommand
        ' With Resume Next, an exception in ExecuteReader leaves objReaderNW as Nothing. The check
        ' after it turns that into an empty Collection instead of an error.
        On Error Resume Next
        comGeneric.CommandType = CommandType.Text
        comGeneric.CommandText = "Select UserN,password From Employee WHERE [UserN] = ?" & " And Password = ?"
        If Me.DB_Cn_Suss Then
            comGeneric = New OleDbCommand(comGeneric.CommandText, _
                DBConn.DBConnect)
            ' OLE DB binds by position: the first value fills UserN = ? and the second fills
            ' Password = ?, whatever names are given here.
            comGeneric.Parameters.AddWithValue("UserN", If(sUserN, ""))
            comGeneric.Parameters.AddWithValue("Pwd", If(sPwd, ""))

            objReaderNW = comGeneric.ExecuteReader()
            If objReaderNW Is Nothing Then Return New Collection

            Dim colPwds As New Collection
            Dim sPwds As Employee

            Do While objReaderNW.Read()
                sPwds = New Employee
                sPwds.UserN = CorrectStringSyntax(objReaderNW.Item("UserN").ToString(), 1)
                sPwds.Password = CorrectStringSyntax(objReaderNW.Item("Password").ToString(), 428)
                colPwds.Add(sPwds)
            Loop
            objReaderNW.Close()

            sPwds = Nothing
            TestPwd = colPwds
            colPwds = Nothing
        Else
        End If
    End Function
    ''' <summary>
    ''' Returns the stored Password values for a login name, one Employee per matching row with only
    ''' Password filled. The outcomes match TestPwd: an empty Collection for no match or a failed
    ''' query, and Nothing when the connection check fails.
    ''' </summary>
    Public Function ShowPass(ByVal sUserN As String) As Collection
        Dim conn As New OleDbConnection
        Dim objReaderNW As OleDbDataReader
        Dim comGeneric As New OleDbCommand
        On Error Resume Next
        comGeneric.CommandType = CommandType.Text
        comGeneric.CommandText = "Select password From Employee WHERE [UserN] = ?"
        If Me.DB_Cn_Suss Then
            comGeneric = New OleDbCommand(comGeneric.CommandText, _
                DBConn.DBConnect)
            comGeneric.Parameters.AddWithValue("UserN", If(sUserN, ""))

            objReaderNW = comGeneric.ExecuteReader()
            If objReaderNW Is Nothing Then Return New Collection

            Dim colPass As Collection = New Collection
            Dim Pas As Employee
            Do While objReaderNW.Read()
                Pas = New Employee
                Pas.Password = CorrectStringSyntax(objReaderNW.Item("Password").ToString(), 428)
                colPass.Add(Pas)
            Loop
            objReaderNW.Close()
            Pas = Nothing
            ShowPass = colPass
            colPass = Nothing
        Else

        End If
    End Function
    ''' <summary>
    ''' Lists every VehicleType row as VehicleType objects holding ID and name. The Collection is
    ''' created before the connection check but returned only inside it, so a failed check returns
    ''' Nothing, while a failed query returns a new empty Collection.
    ''' </summary>
    Public Function ShowVeType() As Collection
        Dim objReaderNW As OleDbDataReader
        Dim comGeneric As New OleDbCommand
        On Error Resume Next

        Dim colVT = New Collection
        Dim VT As VehicleType
        comGeneric.CommandText = "Select * from VehicleType"
        If Me.DB_Cn_Suss Then
            comGeneric = New OleDbCommand(comGeneric.CommandText, _
                DBConn.DBConnect)
            objReaderNW = comGeneric.ExecuteReader()
            If objReaderNW Is Nothing Then Return New Collection

            Do While objReaderNW.Read()
                VT = New VehicleType
                ' In every listing method of this class, the ID property receives its column
                ' through CorrectStringSyntax with the same numeric code, 419.
                VT.ID = CorrectStringSyntax(objReaderNW.Item("VehicleTypeID").ToString, 419)
                VT.VehicleTypeName = CorrectStringSyntax(objReaderNW.Item("VehicleTypeName").ToString, 431)
                colVT.Add(VT)
            Loop
            objReaderNW.Close()
            VT = Nothing
            ShowVeType = colVT
            colVT = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Renames the VehicleType row whose VehicleTypeID matches. The name is bound before the ID
    ''' because the SET placeholder precedes the WHERE placeholder in the text.
    ''' </summary>
    Public Sub ModifyCLLX(ByVal sVehicleTypeID As String, ByVal sVehicleTypeName As String)
        Dim cmdText As String
        cmdText = "update VehicleType"
        cmdText = cmdText & " set "
        cmdText = cmdText & "VehicleTypeName = ?"
        cmdText = cmdText & " WHERE VehicleTypeID = ?"

        Dim comGeneric As New OleDbCommand
        Dim prmGeneric As OleDbParameter

        If Me.DB_Cn_Suss Then
            With comGeneric
                .CommandType = CommandType.Text
                .CommandText = cmdText
                comGeneric = New OleDbCommand(comGeneric.CommandText, _
                    DBConn.DBConnect)

                comGeneric.Parameters.AddWithValue("VehicleTypeName", If(sVehicleTypeName, ""))
                comGeneric.Parameters.AddWithValue("VehicleTypeID", If(sVehicleTypeID, ""))

                comGeneric.ExecuteNonQuery()
                prmGeneric = Nothing
                comGeneric = Nothing
            End With
        Else
        End If
    End Sub
    ''' <summary>
    ''' Looks up VehicleType rows by exact name and returns each match with ID and name. This lets a
    ''' caller find the ID for a name, or see whether a name already exists before calling AddCLLX.
    ''' </summary>
    Public Function ShowCLLXByMC(ByVal sMC As String) As Collection
        Dim conn As New OleDbConnection
        Dim objReaderNW As OleDbDataReader
        Dim comGeneric As New OleDbCommand
        On Error Resume Next
        comGeneric.CommandType = CommandType.Text
        comGeneric.CommandText = "Select * From VehicleType WHERE [VehicleTypeName] = ?"
        If Me.DB_Cn_Suss Then
            comGeneric = New OleDbCommand(comGeneric.CommandText, _
                DBConn.DBConnect)
            comGeneric.Parameters.AddWithValue("mc", If(sMC, ""))

            objReaderNW = comGeneric.ExecuteReader()
            If objReaderNW Is Nothing Then Return New Collection

            Dim colCLLX As New Collection
            Dim CLLX As VehicleType

            Do While objReaderNW.Read()
                CLLX = New VehicleType
                CLLX.ID = CorrectStringSyntax(objReaderNW.Item("VehicleTypeID").ToString(), 419)
                CLLX.VehicleTypeName = CorrectStringSyntax(objReaderNW.Item("VehicleTypeName").ToString(), 431)
                colCLLX.Add(CLLX)
            Loop
            objReaderNW.Close()

            CLLX = Nothing
            ShowCLLXByMC = colCLLX
            colCLLX = Nothing
        Else
        End If
    End Function
    ''' <summary>
    ''' Lists the Vehicle rows of one vehicle type by writing the integer ID directly into the SQL
    ''' text. For 3 the command reads Select * From Vehicle WHERE [VehicleTypeID] = 3. Because the
    ''' argument is an Integer, it adds only digits and a possible minus sign.
    ''' </summary>
    Public Function ShowCLMCByLX(ByVal sVehicleTypeID As Integer) As Collection
        Dim conn As New OleDbConnection
        Dim objReaderNW As OleDbDataReader
        Dim comGeneric As New OleDbCommand
        On Error Resume Next
        comGeneric.CommandType = CommandType.Text
        comGeneric.CommandText = "Select * From Vehicle WHERE [VehicleTypeID] = " & (sVehicleTypeID)
        If Me.DB_Cn_Suss Then
            comGeneric = New OleDbCommand(comGeneric.CommandText, _
                DBConn.DBConnect)
            comGeneric.Parameters.Add("VehicleTypeID", OleDbType.Char, 35, (sVehicleTypeID))

            objReaderNW = comGeneric.ExecuteReader()
            If objReaderNW Is Nothing Then Return New Collection

            Dim colMC As New Collection
            Dim sMC As Vehicle

            Do While objReaderNW.Read()
                sMC = New Vehicle
                sMC.ID = CorrectStringSyntax(objReaderNW.Item("VehicleID").ToString(), 419)
                ' Each Vehicle keeps the VehicleTypeID it was read with, so callers can tell which
                ' type it belongs to without another query.
                sMC.VehicleTypeID = CorrectStringSyntax(objReaderNW.Item("VehicleTypeID").ToString(), 469)
                sMC.VehicleName = CorrectStringSyntax(objReaderNW.Item("VehicleName").ToString(), 432)
                colMC.Add(sMC)
            Loop
            objReaderNW.Close()

            sMC = Nothing
            ShowCLMCByLX = colMC
            colMC = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Inserts one VehicleType with the given name, and no ID value is supplied in the insert. The
    ''' method does not look for an existing row with that name first. Declared as a Function
    ''' without a return type or Return statement, it yields Nothing on every path.
    ''' </summary>
    Public Function AddCLLX(ByVal sMC As String)
        Dim cmdText As String
        cmdText = "insert into VehicleType (VehicleTypeName)"
        cmdText = cmdText & " values ("
        cmdText = cmdText & "?"
        cmdText = cmdText & ")"

        Dim comGeneric As New OleDbCommand
        Dim prmGeneric As OleDbParameter

        If Me.DB_Cn_Suss Then
            comGeneric.CommandType = CommandType.Text
            comGeneric.CommandText = cmdText
            comGeneric = New OleDbCommand(comGeneric.CommandText, DBConn.DBConnect)
            comGeneric.Parameters.AddWithValue("mc", If(sMC, ""))
            comGeneric.ExecuteNonQuery()
            prmGeneric = Nothing
            comGeneric = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Removes VehicleType rows by name rather than by ID, so every row with that exact name goes.
    ''' A Nothing argument is matched as an empty string. Vehicle rows that refer to the removed
    ''' type are not touched by this method.
    ''' </summary>
    Public Sub DeleteCLLX(ByVal sMC As String)
        Dim cmdText As String
        cmdText = "delete VehicleType"
        cmdText = cmdText & " WHERE VehicleTypeName = ?"
        Dim comGeneric As New OleDbCommand
        Dim prmGeneric As OleDbParameter
        If Me.DB_Cn_Suss Then
            comGeneric.CommandType = CommandType.Text
            comGeneric.CommandText = cmdText
            comGeneric = New OleDbCommand(comGeneric.CommandText, DBConn.DBConnect)
            comGeneric.Parameters.AddWithValue("mc", If(sMC, ""))
            comGeneric.ExecuteNonQuery()
            prmGeneric = Nothing
            comGeneric = Nothing
        Else
        End If
    End Sub

    ''' <summary>
    ''' Adds a Vehicle under a type, with the type ID in the first placeholder and the name in the
    ''' second, matching the column list order. The type ID is bound as a string, so the caller
    ''' passes its text form, for example "3".
    ''' </summary>
    Public Function AddCLMC(ByVal sVehicleTypeID As String, ByVal sVehicleName As String)
        Dim cmdText As String
        cmdText = "insert into Vehicle (VehicleTypeID,VehicleName)"
        cmdText = cmdText & " values ("
        cmdText = cmdText & "?"
        cmdText = cmdText & ",?"
        cmdText = cmdText & ")"

        Dim comGeneric As New OleDbCommand
        Dim prmGeneric As OleDbParameter

        If Me.DB_Cn_Suss Then
            comGeneric.CommandType = CommandType.Text
            comGeneric.CommandText = cmdText
            comGeneric = New OleDbCommand(comGeneric.CommandText, DBConn.DBConnect)

            comGeneric.Parameters.AddWithValue("VehicleTypeID", If(sVehicleTypeID, ""))
            comGeneric.Parameters.AddWithValue("VehicleName", If(sVehicleName, ""))

            comGeneric.ExecuteNonQuery()
            prmGeneric = Nothing
            comGeneric = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Deletes every Vehicle whose name equals the argument, across all vehicle types, because the
    ''' filter has no VehicleTypeID.
    ''' </summary>
    Public Sub DeleteCLMC(ByVal sMC As String)
        Dim cmdText As String
        cmdText = "delete Vehicle"
        cmdText = cmdText & " WHERE VehicleName = ?"
        Dim comGeneric As New OleDbCommand
        Dim prmGeneric As OleDbParameter
        If Me.DB_Cn_Suss Then
            comGeneric.CommandType = CommandType.Text
            comGeneric.CommandText = cmdText
            comGeneric = New OleDbCommand(comGeneric.CommandText, DBConn.DBConnect)
            comGeneric.Parameters.AddWithValue("mc", If(sMC, ""))
            comGeneric.ExecuteNonQuery()
            prmGeneric = Nothing
            comGeneric = Nothing
        Else
        End If
    End Sub

    ''' <summary>
    ''' Renames the Vehicle identified by VehicleID. The new name binds first and the ID second,
    ''' following placeholder order.
    ''' </summary>
    Public Sub ModifyCLMC(ByVal sVehicleID As String, ByVal sMC As String)
        Dim cmdText As String
        cmdText = "update Vehicle"
        cmdText = cmdText & " set "
        cmdText = cmdText & "VehicleName = ?"
        cmdText = cmdText & " WHERE VehicleID = ?"

        Dim comGeneric As New OleDbCommand
        Dim prmGeneric As OleDbParameter

        If Me.DB_Cn_Suss Then
            With comGeneric
                .CommandType = CommandType.Text
                .CommandText = cmdText
                comGeneric = New OleDbCommand(comGeneric.CommandText, _
                    DBConn.DBConnect)
                comGeneric.Parameters.AddWithValue("mc", If(sMC, ""))
                comGeneric.Parameters.AddWithValue("VehicleID", If(sVehicleID, ""))
                comGeneric.ExecuteNonQuery()
                prmGeneric = Nothing
                comGeneric = Nothing
            End With
        Else
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for the lx table: the new lx text fills the SET placeholder, and sCPLXID is
    ''' compared against LXID.
    ''' </summary>
    Public Sub ModifyFWLX(ByVal sCPLXID As String, ByVal sMC As String)
        Dim cmdText As String
        cmdText = "update lx"
        cmdText = cmdText & " set "
        cmdText = cmdText & "lx = ?"
        cmdText = cmdText & " WHERE LXID = ?"

        Dim comGeneric As New OleDbCommand
        Dim prmGeneric As OleDbParameter

        If Me.DB_Cn_Suss Then
            With comGeneric
                .CommandType = CommandType.Text
                .CommandText = cmdText
                comGeneric = New OleDbCommand(comGeneric.CommandText, _
                    DBConn.DBConnect)
                comGeneric.Parameters.AddWithValue("mc", If(sMC, ""))
                comGeneric.Parameters.AddWithValue("CPLXID", If(sCPLXID, ""))
                comGeneric.ExecuteNonQuery()
                prmGeneric = Nothing
                comGeneric = Nothing
            End With
        Else
        End If
    End Sub
    ''' <summary>
    ''' Lists every lx row with its ID and text. As in ShowVeType, a failed query returns an empty
    ''' Collection and a failed connection check returns Nothing.
    ''' </summary>
    Public Function ShowFWLX() As Collection
        Dim objReaderNW As OleDbDataReader
        Dim comGeneric As New OleDbCommand
        On Error Resume Next

        Dim colLX = New Collection
        Dim LX As LX
        comGeneric.CommandText = "Select * from lx"
        If Me.DB_Cn_Suss Then
            comGeneric = New OleDbCommand(comGeneric.CommandText, _
                DBConn.DBConnect)
            objReaderNW = comGeneric.ExecuteReader()
            If objReaderNW Is Nothing Then Return New Collection

            Do While objReaderNW.Read()
                LX = New LX
                LX.ID = CorrectStringSyntax(objReaderNW.Item("lxID").ToString, 419)
                LX.LX = CorrectStringSyntax(objReaderNW.Item("lx").ToString, 222)
                colLX.Add(LX)
            Loop
            objReaderNW.Close()
            LX = Nothing
            ShowFWLX = colLX
            colLX = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Finds lx rows whose lx text equals sMC exactly. The ID is read through the name LXID here
    ''' and lxID in ShowFWLX, and the reader's name lookup falls back to a case-insensitive match.
    ''' </summary>
    Public Function ShowFWLXByMC(ByVal sMC As String) As Collection
        Dim conn As New OleDbConnection
        Dim objReaderNW As OleDbDataReader
        Dim comGeneric As New OleDbCommand
        On Error Resume Next
        comGeneric.CommandType = CommandType.Text
        comGeneric.CommandText = "Select * From lx WHERE [lx] = ?"
        If Me.DB_Cn_Suss Then
            comGeneric = New OleDbCommand(comGeneric.CommandText, _
                DBConn.DBConnect)
            comGeneric.Parameters.AddWithValue("mc", If(sMC, ""))

            objReaderNW = comGeneric.ExecuteReader()
            If objReaderNW Is Nothing Then Return New Collection

            Dim colLX As New Collection
            Dim sLX As LX

            Do While objReaderNW.Read()
                sLX = New LX
                sLX.ID = CorrectStringSyntax(objReaderNW.Item("LXID").ToString(), 419)
                sLX.LX = CorrectStringSyntax(objReaderNW.Item("lx").ToString(), 222)
                colLX.Add(sLX)
            Loop
            objReaderNW.Close()

            sLX = Nothing
            ShowFWLXByMC = colLX
            colLX = Nothing
        Else
        End If
    End Function
    ''' <summary>
    ''' Lists mc rows for one lx ID by formatting the integer into the SQL text: for 7 the filter is
    ''' WHERE [LXID] = 7. Each MC object gets its own ID, the owning LXID and the mc text.
    ''' </summary>
    Public Function ShowFWMCByLX(ByVal sLXID As Integer) As Collection
        Dim conn As New OleDbConnection
        Dim objReaderNW As OleDbDataReader
        Dim comGeneric As New OleDbCommand
        On Error Resume Next
        comGeneric.CommandType = CommandType.Text
        comGeneric.CommandText = "Select * From mc WHERE [LXID] = " & (sLXID)
        If Me.DB_Cn_Suss Then
            comGeneric = New OleDbCommand(comGeneric.CommandText, _
                DBConn.DBConnect)
            comGeneric.Parameters.Add("LXID", OleDbType.Char, 35, (sLXID))

            objReaderNW = comGeneric.ExecuteReader()
            If objReaderNW Is Nothing Then Return New Collection

            Dim colMC As New Collection
            Dim sMC As MC

            Do While objReaderNW.Read()
                sMC = New MC
                sMC.ID = CorrectStringSyntax(objReaderNW.Item("MCID").ToString(), 419)
                sMC.LXID = CorrectStringSyntax(objReaderNW.Item("LXID").ToString(), 220)
                sMC.MC = CorrectStringSyntax(objReaderNW.Item("mc").ToString(), 251)
                colMC.Add(sMC)
            Loop
            objReaderNW.Close()

            sMC = Nothing
            ShowFWMCByLX = colMC
            colMC = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Inserts one lx row from the given text. Declared without a return type, this Function
    ''' returns Nothing on every path.
    ''' </summary>
    Public Function AddLX(ByVal sMC As String)
        Dim cmdText As String
        cmdText = "insert into LX (lx)"
        cmdText = cmdText & " values ("
        cmdText = cmdText & "?"
        cmdText = cmdText & ")"

        Dim comGeneric As New OleDbCommand
        Dim prmGeneric As OleDbParameter

        If Me.DB_Cn_Suss Then
            comGeneric.CommandType = CommandType.Text
            comGeneric.CommandText = cmdText
            comGeneric = New OleDbCommand(comGeneric.CommandText, DBConn.DBConnect)
            comGeneric.Parameters.AddWithValue("mc", If(sMC, ""))
            comGeneric.ExecuteNonQuery()
            prmGeneric = Nothing
            comGeneric = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Removes every lx row with exactly this text. mc rows that refer to it through LXID are not
    ''' touched by this method.
    ''' </summary>
    Public Sub DeleteLX(ByVal sMC As String)
        Dim cmdText As String
        cmdText = "delete LX"
        cmdText = cmdText & " WHERE lx = ?"
        Dim comGeneric As New OleDbCommand
        Dim prmGeneric As OleDbParameter
        If Me.DB_Cn_Suss Then
            comGeneric.CommandType = CommandType.Text
            comGeneric.CommandText = cmdText
            comGeneric = New OleDbCommand(comGeneric.CommandText, DBConn.DBConnect)
            comGeneric.Parameters.AddWithValue("mc", If(sMC, ""))
            comGeneric.ExecuteNonQuery()
            prmGeneric = Nothing
            comGeneric = Nothing
        Else
        End If
    End Sub

    ''' <summary>
    ''' Inserts an mc row under an lx, with LXID in the first placeholder and the text in the
    ''' second, matching the column list.
    ''' </summary>
    Public Function AddFWMC(ByVal sLXID As String, ByVal sMC As String)
        Dim cmdText As String
        cmdText = "insert into MC (LXID,mc)"
        cmdText = cmdText & " values ("
        cmdText = cmdText & "?"
        cmdText = cmdText & ",?"
        cmdText = cmdText & ")"

        Dim comGeneric As New OleDbCommand
        Dim prmGeneric As OleDbParameter

        If Me.DB_Cn_Suss Then
            comGeneric.CommandType = CommandType.Text
            comGeneric.CommandText = cmdText
            comGeneric = New OleDbCommand(comGeneric.CommandText, DBConn.DBConnect)

            comGeneric.Parameters.AddWithValue("LXID", If(sLXID, ""))
            comGeneric.Parameters.AddWithValue("mc", If(sMC, ""))

            comGeneric.ExecuteNonQuery()
            prmGeneric = Nothing
            comGeneric = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Deletes mc rows by their text across all LXID values, so equal texts under different lx rows
    ''' are removed together.
    ''' </summary>
    Public Sub DeleteFWMC(ByVal sMC As String)
        Dim cmdText As String
        cmdText = "delete mc"
        cmdText = cmdText & " WHERE mc = ?"
        Dim comGeneric As New OleDbCommand
        Dim prmGeneric As OleDbParameter
        If Me.DB_Cn_Suss Then
            comGeneric.CommandType = CommandType.Text
            comGeneric.CommandText = cmdText
            comGeneric = New OleDbCommand(comGeneric.CommandText, DBConn.DBConnect)
            comGeneric.Parameters.AddWithValue("mc", If(sMC, ""))
            comGeneric.ExecuteNonQuery()
            prmGeneric = Nothing
            comGeneric = Nothing
        Else
        End If
    End Sub

    ''' <summary>
    ''' Renames the mc row whose mcID matches sMCID. The text binds before the ID to follow
    ''' placeholder order.
    ''' </summary>
    Public Sub ModifyFWMC(ByVal sMCID As String, ByVal sMC As String)
        Dim cmdText As String
        cmdText = "update mc"
        cmdText = cmdText & " set "
        cmdText = cmdText & "mc = ?"
        cmdText = cmdText & " WHERE mcID = ?"

        Dim comGeneric As New OleDbCommand
        Dim prmGeneric As OleDbParameter

        If Me.DB_Cn_Suss Then
            With comGeneric
                .CommandType = CommandType.Text
                .CommandText = cmdText
                comGeneric = New OleDbCommand(comGeneric.CommandText, _
                    DBConn.DBConnect)
                comGeneric.Parameters.AddWithValue("mc", If(sMC, ""))
                comGeneric.Parameters.AddWithValue("mcID", If(sMCID, ""))
                comGeneric.ExecuteNonQuery()
                prmGeneric = Nothing
                comGeneric = Nothing
            End With
        Else
        End If
    End Sub
    ''' <summary>
    ''' Lists every HY row with its ID, name, price and the ZKL and ZQ columns. Each value is
    ''' converted to a string and passed through CorrectStringSyntax before assignment.
    ''' </summary>
    Public Function ShowHY() As Collection
        Dim objReaderNW As OleDbDataReader
        Dim comGeneric As New OleDbCommand
        On Error Resume Next

        Dim colHYrate = New Collection
        Dim HYrate As HY
        comGeneric.CommandText = "Select * from HY"
        If Me.DB_Cn_Suss Then
            comGeneric = New OleDbCommand(comGeneric.CommandText, _
                DBConn.DBConnect)
            objReaderNW = comGeneric.ExecuteReader()
            If objReaderNW Is Nothing Then Return New Collection

            Do While objReaderNW.Read()
                HYrate = New HY
                HYrate.ID = CorrectStringSyntax(objReaderNW.Item("HYID").ToString, 419)
                HYrate.HName = CorrectStringSyntax(objReaderNW.Item("HName").ToString, 238)
                HYrate.Price = CorrectStringSyntax(objReaderNW.Item("Price").ToString, 408)
                HYrate.ZKL = CorrectStringSyntax(objReaderNW.Item("ZKL").ToString, 52)
                HYrate.ZQ = CorrectStringSyntax(objReaderNW.Item("ZQ").ToString, 245)
                colHYrate.Add(HYrate)
            Loop
            ' This listing ends with DBConn.DBConnClose instead of closing the reader itself, so
            ' that call's effect on the shared connection follows every successful ShowHY. Later
            ' methods still rely on DB_Cn_Suss and DBConn.DBConnect for their connection.
            DBConn.DBConnClose()
            HYrate = Nothing
            ShowHY = colHYrate
            colHYrate = Nothing
        Else
        End If
    End Function
    ''' <summary>
    ''' Looks up HY rows by exact HName but fills only ZKL, Price and ZQ. ID and HName on the
    ''' returned objects stay at their defaults, so callers must already hold the name they searched
    ''' for.
    ''' </summary>
    Public Function ShowHYByMC(ByVal sMC As String) As Collection
        Dim conn As New OleDbConnection
        Dim objReaderNW As OleDbDataReader
        Dim comGeneric As New OleDbCommand
        On Error Resume Next
        comGeneric.CommandType = CommandType.Text
        comGeneric.CommandText = "Select * From HY WHERE [HName] = ?"
        If Me.DB_Cn_Suss Then
            comGeneric = New OleDbCommand(comGeneric.CommandText, _
                DBConn.DBConnect)
            comGeneric.Parameters.AddWithValue("MC", If(sMC, ""))

            objReaderNW = comGeneric.ExecuteReader()
            If objReaderNW Is Nothing Then Return New Collection

            Dim colHYrate As New Collection
            Dim HYrate As HY
            Do While objReaderNW.Read()
                HYrate = New HY
                HYrate.ZKL = CorrectStringSyntax(objReaderNW.Item("ZKL").ToString(), 52)
                HYrate.Price = CorrectStringSyntax(objReaderNW.Item("Price").ToString(), 408)
                HYrate.ZQ = CorrectStringSyntax(objReaderNW.Item("ZQ").ToString(), 245)
                colHYrate.Add(HYrate)
            Loop
            objReaderNW.Close()
            HYrate = Nothing
            ShowHYByMC = colHYrate
            colHYrate = Nothing
        Else

        End If
    End Function
    ''' <summary>
    ''' Lists all BXGS rows as ID and mc pairs. An empty table gives an empty Collection, and a
    ''' failed connection check gives Nothing.
    ''' </summary>
    Public Function ShowBXGS() As Collection
        Dim objReaderNW As OleDbDataReader
        Dim comGeneric As New OleDbCommand
        On Error Resume Next

        Dim colBXGS = New Collection
        Dim BXGS As BXGS
        comGeneric.CommandText = "Select * from BXGS"
        If Me.DB_Cn_Suss Then
            comGeneric = New OleDbCommand(comGeneric.CommandText, _
                DBConn.DBConnect)
            objReaderNW = comGeneric.ExecuteReader()
            If objReaderNW Is Nothing Then Return New Collection

            Do While objReaderNW.Read()
                BXGS = New BXGS
                BXGS.ID = CorrectStringSyntax(objReaderNW.Item("BXGSID").ToString, 419)
                BXGS.MC = CorrectStringSyntax(objReaderNW.Item("mc").ToString, 251)
                colBXGS.Add(BXGS)
            Loop
            objReaderNW.Close()

            BXGS = Nothing
            ShowBXGS = colBXGS
            colBXGS = Nothing
        Else
        End If
    End Function
    ''' <summary>
    ''' Works like ShowBXGS on the BXDLGS table, reading the BXDLGSID and mc columns.
    ''' </summary>
    Public Function ShowBXDLGS() As Collection
        Dim objReaderNW As OleDbDataReader
        Dim comGeneric As New OleDbCommand
        On Error Resume Next

        Dim colBXDL = New Collection
        Dim BXDL As BXDLGS
        comGeneric.CommandText = "Select * from BXDLGS"
        If Me.DB_Cn_Suss Then
            comGeneric = New OleDbCommand(comGeneric.CommandText, _
                DBConn.DBConnect)
            objReaderNW = comGeneric.ExecuteReader()
            If objReaderNW Is Nothing Then Return New Collection

            Do While objReaderNW.Read()
                BXDL = New BXDLGS
                BXDL.ID = CorrectStringSyntax(objReaderNW.Item("BXDLGSID").ToString, 419)
                BXDL.MC = CorrectStringSyntax(objReaderNW.Item("mc").ToString, 251)
                colBXDL.Add(BXDL)
            Loop
            objReaderNW.Close()

            BXDL = Nothing
            ShowBXDLGS = colBXDL
            colBXDL = Nothing
        Else
        End If
    End Function
    ''' <summary>
    ''' Lists every cus row but selects only CustomerName, Phone and SSFB, so the returned Cus
    ''' objects carry no other fields. The Item lookups below may name only these three columns,
    ''' because no other column is in the reader.
    ''' </summary>
    Public Function ShowCus() As Collection
        Dim conn As New OleDbConnection
        Dim objReaderNW As OleDbDataReader
        Dim comGeneric As New OleDbCommand
        On Error Resume Next
        comGeneric.CommandType = CommandType.Text
        comGeneric.CommandText = "Select CustomerName,Phone,SSFB From cus "
        If Me.DB_Cn_Suss Then
            comGeneric = New OleDbCommand(comGeneric.CommandText, _
                DBConn.DBConnect)


            objReaderNW = comGeneric.ExecuteReader()
            If objReaderNW Is Nothing Then Return New Collection

            Dim colCus As New Collection
            Dim sCus As Cus

            Do While objReaderNW.Read()
                sCus = New Cus
                sCus.CustomerName = CorrectStringSyntax(objReaderNW.Item("CustomerName").ToString(), 421)
                sCus.Phone = CorrectStringSyntax(objReaderNW.Item("Phone").ToString(), 426)
                sCus.SSFB = CorrectStringSyntax(objReaderNW.Item("SSFB").ToString(), 237)
                colCus.Add(sCus)
            Loop
            objReaderNW.Close()

            sCus = Nothing
            ShowCus = colCus
            colCus = Nothing
        Else
        End If
    End Function
End Class
