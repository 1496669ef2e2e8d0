Imports System.Data.OleDb
Imports System.Math
Imports Microsoft.Office.Interop
Imports System.Net.Dns
Imports System.Windows.Forms
Partial Public Class eCommDBCall

    ''' <summary>
    ''' Renames the product type whose CPLXID equals the numeric value of sCPLXID. Val reads only
    ''' the leading digits, so "12abc" selects row 12, and an empty or non-numeric id becomes 0.
    ''' When DB_Cn_Suss is False nothing is sent and no message is shown. There is no On Error
    ''' handler here, so a database error reaches the caller.
    ''' </summary>
    Public Sub ModifyCPLX(ByVal sCPLXID As String, ByVal sMC As String)
        '--- assemble the SQL statement 
        Dim sSQL As String = "update cplx"
        sSQL = sSQL & " set "
        ' Doubling each single quote keeps the name inside the SQL string literal. For example,
        ' A'B is written as 'A''B'.
        sSQL = sSQL & "mc = " & "'" & Replace(sMC, "'", "''") & "'"
        sSQL = sSQL & " WHERE CPLXID = " & Val(sCPLXID)
        Dim DBComm As OleDbCommand = New OleDbCommand
        ' The statement text is complete before this check, so the connection flag only decides
        ' whether it runs.
        If DB_Cn_Suss Then
            With DBComm
                .CommandType = CommandType.Text
                .CommandText = sSQL
            End With
            ' As in the connection file, the command is rebuilt on the shared DBConn connection,
            ' and only the SQL text is carried over from the first command.
            DBComm = New OleDbCommand(DBComm.CommandText, DBConn.DBConnect)
            ' The statement text already carries both values and has no ? marker, so these
            ' parameters are not what supplies the new name or the id.
            DBComm.Parameters.Add("CPLXID", OleDbType.Char, 10, sCPLXID)
            DBComm.Parameters.Add("mc", OleDbType.Char, 50, sMC)
            ' The affected-row count is discarded, so an id that matches no row finishes without
            ' any sign to the caller.
            DBComm.ExecuteNonQuery()
            Dim xPara As OleDbParameter = Nothing
            DBComm = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Lists every product name row in reader order. Returns Nothing when not connected. Under
    ''' Resume Next, a failed ExecuteReader leaves DBReader Nothing, and the empty collection built
    ''' above is returned instead.
    ''' </summary>
    Public Function ShowCPMC() As Collection
        Dim DBComm As OleDbCommand = New OleDbCommand
        Dim DBReader As OleDbDataReader = Nothing
        On Error Resume Next
        Dim cpmcs As New Collection
        With DBComm
            .CommandText = "Select * from cpmc"
        End With
        If DB_Cn_Suss Then
            DBComm = New OleDbCommand(DBComm.CommandText, DBConn.DBConnect)
            DBReader = DBComm.ExecuteReader()
            ' This is reached when Resume Next skipped the failed assignment, so the caller gets
            ' an empty collection rather than Nothing.
            If DBReader Is Nothing Then Return cpmcs
            Dim aCPMC As CPMC
            Do While DBReader.Read()
                aCPMC = New CPMC
                With aCPMC
                    ' CorrectStringSyntax only trims and ignores its second argument, so these
                    ' numbers do not affect the result. NULL columns come back as empty strings.
                    .ID = CorrectStringSyntax((DBReader("cpmcID").ToString), 419)
                    .MC = CorrectStringSyntax((DBReader("mc").ToString), 251)

                End With
                cpmcs.Add(aCPMC)
            Loop
            DBReader.Close()
            aCPMC = Nothing
            ' Clearing cpmcs on the next line does not affect the collection already assigned as
            ' the return value.
            ShowCPMC = cpmcs
            cpmcs = Nothing
        End If
    End Function

    ''' <summary>
    ''' Deletes every product name row whose mc equals sMC exactly after quote doubling, so all rows
    ''' sharing that name go at once. There is no error handler, so a failure reaches the caller.
    ''' </summary>
    Public Sub DeleteCPMC(ByVal sMC As String)

        '--- assemble the SQL statement 
        Dim sSQL As String = "delete CPmc"
        sSQL = sSQL & " WHERE mc = '" & Replace(sMC, "'", "''") & "'"
        Dim DBComm As OleDbCommand = New OleDbCommand
        If DB_Cn_Suss Then
            With DBComm
                .CommandType = CommandType.Text
                .CommandText = sSQL
            End With
            DBComm = New OleDbCommand(DBComm.CommandText, DBConn.DBConnect)
            DBComm.Parameters.Add("mc", OleDbType.Char, 30, sMC)
            DBComm.ExecuteNonQuery()
            Dim xPara As OleDbParameter = Nothing
            DBComm = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Inserts one product name row when connected. The function never assigns its own name, so
    ''' callers always get Nothing back. Errors are not trapped.
    ''' </summary>
    Public Function AddCPMC(ByVal sCPLXID As String, ByVal sMC As String)

        Dim sSQL As String = "insert into CPMC (CPLXID,mc)"
        sSQL = sSQL & " values ("
        ' sCPLXID gets the same quoting and quote doubling as a name, so an id of 7 is sent as the
        ' text literal '7'.
        sSQL = sSQL & "'" & Replace(sCPLXID, "'", "''") & "'"
        sSQL = sSQL & ",'" & Replace(sMC, "'", "''") & "'"
        sSQL = sSQL & ")"
        Dim DBComm As OleDbCommand = New OleDbCommand
        If DB_Cn_Suss Then
            With DBComm
                .CommandType = CommandType.Text
                .CommandText = sSQL
            End With
            DBComm = New OleDbCommand(DBComm.CommandText, DBConn.DBConnect)
            DBComm.Parameters.Add("CPLXID", OleDbType.Char, 50, sCPLXID)
            DBComm.Parameters.Add("mc", OleDbType.Char, 50, sMC)
            DBComm.ExecuteNonQuery()
            Dim xPara As OleDbParameter = Nothing
            DBComm = Nothing
        End If
    End Function

    '''''''''''''# CPmc #''''''''''''''''''''''''

    Public Sub ModifyCPMC(ByVal sCPMCID As String, ByVal sMC As String)
        ' Renames the product name row whose CPmcID equals Val(sCPMCID), following the same rules
        ' as ModifyCPLX. An empty id becomes 0, quotes in the name are doubled, and nothing
        ' happens when not connected.
        Dim sSQL As String = "update cpmc"
        sSQL = sSQL & " set "
        sSQL = sSQL & "mc = " & "'" & Replace(sMC, "'", "''") & "'"
        sSQL = sSQL & " WHERE CPmcID = " & Val(sCPMCID)
        Dim DBComm As OleDbCommand = New OleDbCommand
        If DB_Cn_Suss Then
            With DBComm
                .CommandType = CommandType.Text
                .CommandText = sSQL
            End With
            DBComm = New OleDbCommand(DBComm.CommandText, DBConn.DBConnect)
            DBComm.Parameters.Add("CPmcID", OleDbType.Char, 10, sCPMCID)
            DBComm.Parameters.Add("mc", OleDbType.Char, 50, sMC)
            DBComm.ExecuteNonQuery()
            Dim xPara As OleDbParameter = Nothing
            DBComm = Nothing
        End If
    End Sub
    ''''''''''''' # CPlx by name(s) #''''''''''''''
    Public Function ShowCPLXByMC(ByVal sMC As String) As Collection
        ' Returns the product types whose mc equals sMC, one CPLX per row. Returns Nothing when
        ' not connected, and an empty collection when the reader could not be opened under Resume
        ' Next.
        Dim mDBConn As New OleDbConnection
        Dim DBComm As OleDbCommand = New OleDbCommand
        Dim DBReader As OleDbDataReader = Nothing
        On Error Resume Next
        With DBComm
            .CommandType = CommandType.Text
            ' The name is spliced into the WHERE clause with its quotes doubled, so only an exact,
            ' whole-value match is returned.
            .CommandText = "Select * From cplx WHERE [mc] = " & "'" & Replace(sMC, "'", "''") & "'"
        End With
        If DB_Cn_Suss Then
            DBComm = New OleDbCommand(DBComm.CommandText, DBConn.DBConnect)
            DBComm.Parameters.Add("mc", OleDbType.Char, 35, sMC)
            DBReader = DBComm.ExecuteReader()
            If DBReader Is Nothing Then Return New Collection
            Dim CPLXs As New Collection
            Dim aCPLX As CPLX
            Do While DBReader.Read()
                aCPLX = New CPLX
                With aCPLX
                    .ID = CorrectStringSyntax((DBReader("CPLXID").ToString), 419)
                    .MC = CorrectStringSyntax((DBReader("mc").ToString), 251)

                End With
                CPLXs.Add(aCPLX)
            Loop
            DBReader.Close()
            aCPLX = Nothing
            ShowCPLXByMC = CPLXs
            CPLXs = Nothing
        End If
    End Function
    ''''''''''''' # CPmc by cplxid(s) #''''''''''''''
    Public Function ShowCPMCByLX(ByVal sCPLXID As Integer) As Collection
        ' Returns the product names under one type. sCPLXID is an Integer, so it is concatenated
        ' as plain digits, for example 7 gives "WHERE [CPLXID] = 7", with no quoting.
        Dim mDBConn As New OleDbConnection
        Dim DBComm As OleDbCommand = New OleDbCommand
        Dim DBReader As OleDbDataReader = Nothing
        On Error Resume Next
        With DBComm
            .CommandType = CommandType.Text
            .CommandText = "Select * From cpmc WHERE [CPLXID] = " & sCPLXID
        End With
        If DB_Cn_Suss Then
            DBComm = New OleDbCommand(DBComm.CommandText, DBConn.DBConnect)
            DBComm.Parameters.Add("CPLXID", OleDbType.Char, 35, sCPLXID)
            DBReader = DBComm.ExecuteReader()
            If DBReader Is Nothing Then Return New Collection
            Dim CPmcs As New Collection
            Dim aCPMC As CPMC
            Do While DBReader.Read()
                aCPMC = New CPMC
                With aCPMC
                    ' Both ID and CPLXID come back as trimmed text, not numbers, so callers
                    ' compare them as strings.
                    .ID = CorrectStringSyntax((DBReader("CPMCID").ToString), 419)
                    .CPLXID = CorrectStringSyntax((DBReader("CPLXID").ToString), 419)
                    .MC = CorrectStringSyntax((DBReader("mc").ToString), 251)

                End With
                CPmcs.Add(aCPMC)
            Loop
            DBReader.Close()
            aCPMC = Nothing
            ShowCPMCByLX = CPmcs
            CPmcs = Nothing
        End If
    End Function

    '''''''''''''''''''HWXX''''''''''''''''''''''''''
    Public Function AddHWXX(ByVal sBH As String, ByVal sCPLX As String, ByVal sCPMC As String, ByVal sGuiG As String, ByVal sTXM As String, ByVal sPP As String, ByVal sJLDW As String, ByVal sJHJ As Single, ByVal sPrice As String, ByVal sPrice1 As String, ByVal sPrice2 As String, ByVal sPrice3 As String, ByVal sPrice4 As String, ByVal sDescri As String, ByVal sDKC As String, ByVal sGKC As String)

        ' Inserts one goods row. The 16 column names above and the 16 values below must stay in
        ' the same order, because VALUES is matched by position. Text fields are quoted with their
        ' quotes doubled, and numeric fields pass through Val and Str. Nothing happens when not
        ' connected, and a failed insert raises to the caller.
        Dim sSQL As String = "insert into HWXX (BH,CPLX,CPMC,GuiG,TXM,PP,JLDW,JHJ,Price,Price1,Price2,Price3,Price4,Descri,dkc,gkc)"
        sSQL = sSQL & " values ("
        sSQL = sSQL & "'" & Replace(sBH, "'", "''") & "'"
        sSQL = sSQL & ",'" & Replace(sCPLX, "'", "''") & "'"
        sSQL = sSQL & ",'" & Replace(sCPMC, "'", "''") & "'"
        sSQL = sSQL & ",'" & Replace(sGuiG, "'", "''") & "'"
        sSQL = sSQL & ",'" & Replace(sTXM, "'", "''") & "'"
        sSQL = sSQL & ",'" & Replace(sPP, "'", "''") & "'"
        sSQL = sSQL & ",'" & Replace(sJLDW, "'", "''") & "'"
        ' Str always uses a period as the decimal separator and puts a leading space before
        ' non-negative numbers, so 12.5 becomes " 12.5". sJHJ is already a Single, so it skips
        ' Val.
        sSQL = sSQL & "," & Str(sJHJ) & ""
        ' Val takes the leading numeric part of the text. "88.8元" gives 88.8, and "" or "abc"
        ' gives 0, so a blank price is stored as 0, not NULL.
        sSQL = sSQL & "," & Str(Val(sPrice)) & ""
        sSQL = sSQL & "," & Str(Val(sPrice1)) & ""
        sSQL = sSQL & "," & Str(Val(sPrice2)) & ""
        sSQL = sSQL & "," & Str(Val(sPrice3)) & ""
        sSQL = sSQL & "," & Str(Val(sPrice4)) & ""
        sSQL = sSQL & ",'" & Replace(sDescri, "'", "''") & "'"
        ' The stock fields dkc and gkc follow the same rule, so "5件" is stored as 5.
        sSQL = sSQL & "," & Str(Val(sDKC)) & " "
        sSQL = sSQL & "," & Str(Val(sGKC)) & " "
        sSQL = sSQL & ")"
        Dim DBComm As OleDbCommand = New OleDbCommand
        If DB_Cn_Suss Then
            With DBComm
                .CommandType = CommandType.Text
                .CommandText = sSQL
            End With
            DBComm = New OleDbCommand(DBComm.CommandText, DBConn.DBConnect)
            DBComm.Parameters.Add("BH", OleDbType.Char, 30, sBH)
            DBComm.Parameters.Add("CPLX", OleDbType.Char, 50, sCPLX)
            DBComm.Parameters.Add("CPMC", OleDbType.Char, 50, sCPMC)
            DBComm.Parameters.Add("GuiG", OleDbType.Char, 30, sGuiG)
            DBComm.Parameters.Add("TXM", OleDbType.Char, 30, sTXM)
            DBComm.Parameters.Add("PP", OleDbType.Char, 50, sPP)
            DBComm.Parameters.Add("JLDW", OleDbType.Char, 30, sJLDW)
            DBComm.Parameters.Add("JHJ", OleDbType.Currency, 50, sJHJ)
            DBComm.Parameters.Add("Price", OleDbType.Char, 10, sPrice)
            DBComm.Parameters.Add("Price1", OleDbType.WChar, 100, sPrice1)
            DBComm.Parameters.Add("Price2", OleDbType.Char, 100, sPrice2)
            DBComm.Parameters.Add("Price3", OleDbType.Char, 30, sPrice3)
            DBComm.Parameters.Add("Price4", OleDbType.Char, 30, sPrice4)
            DBComm.Parameters.Add("DESCRI", OleDbType.Char, 30, sDescri)
            DBComm.Parameters.Add("dkc", OleDbType.Char, 30, sDKC)
            DBComm.Parameters.Add("gkc", OleDbType.Char, 30, sGKC)
            DBComm.ExecuteNonQuery()
            Dim xPara As OleDbParameter = Nothing
            DBComm = Nothing
        End If

    End Function

    ''' <summary>
    ''' Lists every goods row. Unlike the other readers here it has no On Error handler, so an
    ''' exception from ExecuteReader or a missing column reaches the caller. Returns Nothing when
    ''' not connected.
    ''' </summary>
    Public Function ShowHWXX() As Collection

        Dim DBComm As OleDbCommand = New OleDbCommand
        Dim DBReader As OleDbDataReader = Nothing
        Dim hwxxs As New Collection
        With DBComm
            .CommandText = "Select * from HWXX"
        End With
        If DB_Cn_Suss Then
            DBComm = New OleDbCommand(DBComm.CommandText, DBConn.DBConnect)
            DBReader = DBComm.ExecuteReader()
            Dim aHWXX As HWXX
            ' The Finally block closes the reader even when a column lookup throws mid-loop, so no
            ' reader is left open on the shared connection.
            Try
            Do While DBReader.Read()
                aHWXX = New HWXX
                With aHWXX
                    .ID = CorrectStringSyntax((DBReader("HWXXID").ToString), 419)
                    .BH = CorrectStringSyntax((DBReader("BH").ToString), 205)
                    .CPLX = CorrectStringSyntax((DBReader("CPLX").ToString), 25)
                    .CPMC = CorrectStringSyntax((DBReader("CPMC").ToString), 26)
                    .GuiG = CorrectStringSyntax((DBReader("GuiG").ToString), 27)
                    .JHJ = CorrectStringSyntax((DBReader("JHJ").ToString), 66)
                    .JLDW = CorrectStringSyntax((DBReader("JLDW").ToString), 28)
                    .PP = CorrectStringSyntax((DBReader("PP").ToString), 88)
                    .Price = CorrectStringSyntax((DBReader("Price").ToString), 408)
                    .Price1 = CorrectStringSyntax((DBReader("Price1").ToString), 72)
                    .Price2 = CorrectStringSyntax((DBReader("Price2").ToString), 29)
                    .Descri = CorrectStringSyntax((DBReader("Descri").ToString), 404)
                    .Price3 = CorrectStringSyntax((DBReader("Price3").ToString), 30)
                    .Price4 = CorrectStringSyntax((DBReader("Price4").ToString), 31)
                    .TXM = CorrectStringSyntax((DBReader("TXM").ToString), 32)
                    ' The order of these assignments does not matter, because each property reads
                    ' its column by name.
                    .GKC = CorrectStringSyntax((DBReader("GKC").ToString), 3)
                    .DKC = CorrectStringSyntax((DBReader("DKC").ToString), 2)
                End With
                hwxxs.Add(aHWXX)
            Loop
            Finally
                ' This runs after the loop ends or after an exception leaves it. In the second
                ' case the exception continues to the caller once the reader is closed.
                DBReader.Close()
            End Try
            aHWXX = Nothing
            ShowHWXX = hwxxs
            hwxxs = Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns the goods rows for one HWXXID. The id is a Short, so only values from -32768 to
    ''' 32767 can be passed. It is spliced into the SQL as plain digits.
    ''' </summary>
    Public Function ShowHWXXByID(ByVal sHWXXID As Short) As Collection
        Dim mDBConn As New OleDbConnection
        Dim DBComm As OleDbCommand = New OleDbCommand
        Dim DBReader As OleDbDataReader = Nothing
        On Error Resume Next
        With DBComm
            .CommandType = CommandType.Text
            .CommandText = "Select * From HWXX WHERE [HWXXID] = " & sHWXXID
        End With
        If DB_Cn_Suss Then
            DBComm = New OleDbCommand(DBComm.CommandText, DBConn.DBConnect)
            DBComm.Parameters.Add("HWXXID", OleDbType.Char, 15, sHWXXID)
            DBReader = DBComm.ExecuteReader()
            ' This is reached when Resume Next skipped a failed ExecuteReader, and the caller then
            ' gets an empty collection rather than Nothing.
            If DBReader Is Nothing Then Return New Collection
            Dim hwxxs As New Collection
            Dim aHWXX As HWXX
            Do While DBReader.Read()
                aHWXX = New HWXX
                With aHWXX
                    .ID = CorrectStringSyntax((DBReader("HWXXID").ToString), 419)
                    .BH = CorrectStringSyntax((DBReader("BH").ToString), 205)
                    .CPLX = CorrectStringSyntax((DBReader("CPLX").ToString), 25)
                    .CPMC = CorrectStringSyntax((DBReader("CPMC").ToString), 26)
                    .GuiG = CorrectStringSyntax((DBReader("GuiG").ToString), 27)
                    .JHJ = CorrectStringSyntax((DBReader("JHJ").ToString), 66)
                    .JLDW = CorrectStringSyntax((DBReader("JLDW").ToString), 28)
                    .PP = CorrectStringSyntax((DBReader("PP").ToString), 88)
                    .Price = CorrectStringSyntax((DBReader("Price").ToString), 408)
                    .Price1 = CorrectStringSyntax((DBReader("Price1").ToString), 72)
                    .Price2 = CorrectStringSyntax((DBReader("Price2").ToString), 29)
                    .Descri = CorrectStringSyntax((DBReader("Descri").ToString), 404)
                    .Price3 = CorrectStringSyntax((DBReader("Price3").ToString), 30)
                    .Price4 = CorrectStringSyntax((DBReader("Price4").ToString), 31)
                    .DKC = CorrectStringSyntax((DBReader("DKC").ToString), 2)
                    .GKC = CorrectStringSyntax((DBReader("GKC").ToString), 3)
                    .TXM = CorrectStringSyntax((DBReader("TXM").ToString), 32)
                End With
                hwxxs.Add(aHWXX)
            Loop
            DBReader.Close()
            aHWXX = Nothing
            ShowHWXXByID = hwxxs
            hwxxs = Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns the goods rows whose BH equals sBM. The value is bound to the ? marker by position,
    ''' so the parameter name "BM" plays no part and no quote doubling is needed.
    ''' </summary>
    Public Function ShowHWXXByBM(ByVal sBM As String) As Collection
        Dim mDBConn As New OleDbConnection
        Dim DBComm As OleDbCommand = New OleDbCommand
        Dim DBReader As OleDbDataReader = Nothing
        On Error Resume Next
        With DBComm
            .CommandType = CommandType.Text
            .CommandText = "Select * From HWXX WHERE [BH] = ?"
        End With
        If DB_Cn_Suss Then
            DBComm = New OleDbCommand(DBComm.CommandText, DBConn.DBConnect)
            ' AddWithValue passes sBM unchanged, and its type follows the .NET String.
            DBComm.Parameters.AddWithValue("BM", sBM)
            DBReader = DBComm.ExecuteReader()
            Dim hwxxs As New Collection
            Dim aHWXX As HWXX
            Do While DBReader.Read()
                aHWXX = New HWXX
                With aHWXX
                    .ID = CorrectStringSyntax((DBReader("HWXXID").ToString), 419)
                    .BH = CorrectStringSyntax((DBReader("BH").ToString), 205)
                    .CPLX = CorrectStringSyntax((DBReader("CPLX").ToString), 25)
                    .CPMC = CorrectStringSyntax((DBReader("CPMC").ToString), 26)
                    .GuiG = CorrectStringSyntax((DBReader("GuiG").ToString), 27)
                    .JHJ = CorrectStringSyntax((DBReader("JHJ").ToString), 66)
                    .JLDW = CorrectStringSyntax((DBReader("JLDW").ToString), 28)
                    .PP = CorrectStringSyntax((DBReader("PP").ToString), 88)
                    .Price = CorrectStringSyntax((DBReader("Price").ToString), 408)
                    .Price1 = CorrectStringSyntax((DBReader("Price1").ToString), 72)
                    .Price2 = CorrectStringSyntax((DBReader("Price2").ToString), 29)
                    .Descri = CorrectStringSyntax((DBReader("Descri").ToString), 404)
                    .Price3 = CorrectStringSyntax((DBReader("Price3").ToString), 30)
                    .Price4 = CorrectStringSyntax((DBReader("Price4").ToString), 31)
                    .DKC = CorrectStringSyntax((DBReader("DKC").ToString), 2)
                    .GKC = CorrectStringSyntax((DBReader("GKC").ToString), 3)
                    .TXM = CorrectStringSyntax((DBReader("TXM").ToString), 32)
                End With
                hwxxs.Add(aHWXX)
            Loop
            aHWXX = Nothing
            ShowHWXXByBM = hwxxs
            hwxxs = Nothing
        End If
    End Function

    ''' <summary>
    ''' Runs sStr as the whole SQL statement and maps each row to an HWXX. The query must return
    ''' HWXXID, BH, CPLX, CPMC, GuiG, JHJ, JLDW, PP, Price, Price1 to Price4, Descri, TXM, DKC and
    ''' GKC, or a column lookup throws to the caller. Returns Nothing when not connected.
    ''' </summary>
    Public Function ShowHWXXByWN(ByVal sStr As String) As Collection
        Dim mDBConn As New OleDbConnection
        Dim DBComm As OleDbCommand = New OleDbCommand
        Dim DBReader As OleDbDataReader = Nothing
        With DBComm
            .CommandType = CommandType.Text
            .CommandText = sStr

        End With
        ' Debug.Print writes the statement to the debugger output only in debug builds.
        Debug.Print(sStr)
        If DB_Cn_Suss Then
            DBComm = New OleDbCommand(DBComm.CommandText, DBConn.DBConnect)
            ' The text in sStr is what runs, and it has no ? marker for this parameter to fill.
            DBComm.Parameters.Add("str", OleDbType.WChar, 215, sStr)
            DBReader = DBComm.ExecuteReader()
            ' The Try starts after ExecuteReader, so a failing query raises before any reader
            ' exists. Finally covers only the reading loop.
            Try
            Dim hwxxs As New Collection
            Dim aHWXX As HWXX
            Do While DBReader.Read()
                aHWXX = New HWXX
                With aHWXX
                    .ID = CorrectStringSyntax((DBReader("HWXXID").ToString), 419)
                    .BH = CorrectStringSyntax((DBReader("BH").ToString), 205)
                    .CPLX = CorrectStringSyntax((DBReader("CPLX").ToString), 25)
                    .CPMC = CorrectStringSyntax((DBReader("CPMC").ToString), 26)
                    .GuiG = CorrectStringSyntax((DBReader("GuiG").ToString), 27)
                    .JHJ = CorrectStringSyntax((DBReader("JHJ").ToString), 66)
                    .JLDW = CorrectStringSyntax((DBReader("JLDW").ToString), 28)
                    .PP = CorrectStringSyntax((DBReader("PP").ToString), 88)
                    .Price = CorrectStringSyntax((DBReader("Price").ToString), 408)
                    .Price1 = CorrectStringSyntax((DBReader("Price1").ToString), 72)
                    .Price2 = CorrectStringSyntax((DBReader("Price2").ToString), 29)
                    .Descri = CorrectStringSyntax((DBReader("Descri").ToString), 404)
                    .Price3 = CorrectStringSyntax((DBReader("Price3").ToString), 30)
                    .Price4 = CorrectStringSyntax((DBReader("Price4").ToString), 31)
                    .TXM = CorrectStringSyntax((DBReader("TXM").ToString), 32)
                    .DKC = CorrectStringSyntax((DBReader("DKC").ToString), 2)
                    .GKC = CorrectStringSyntax((DBReader("GKC").ToString), 3)
                End With
                hwxxs.Add(aHWXX)
            Loop
            aHWXX = Nothing
            ShowHWXXByWN = hwxxs
            hwxxs = Nothing
            Finally
                DBReader.Close()
            End Try
        End If
    End Function

    ''' <summary>
    ''' Overwrites every field of the goods row selected by Val(sHWXXID). Because all fields are
    ''' rewritten, callers must pass the current values of any fields they do not mean to change. A
    ''' blank numeric field is stored as 0.
    ''' </summary>
    Public Sub ModifyHWXX(ByVal sHWXXID As String, ByVal sBH As String, ByVal sCPLX As String, ByVal sCPMC As String, ByVal sGuiG As String, ByVal sTXM As String, ByVal sPP As String, ByVal sJLDW As String, ByVal sJHJ As String, ByVal sPrice As String, ByVal sPrice1 As String, ByVal sPrice2 As String, ByVal sPrice3 As String, ByVal sPrice4 As String, ByVal sDescri As String, ByVal sDKC As String, ByVal sGKC As String)
        '--- assemble the SQL statement 
        Dim sSQL As String = "update hwxx"
        sSQL = sSQL & " set "
        sSQL = sSQL & "bh = " & "'" & Replace(sBH, "'", "''") & "'"
        sSQL = sSQL & ",CPLX = " & "'" & Replace(sCPLX, "'", "''") & "'"
        sSQL = sSQL & ",CPMC = " & "'" & Replace(sCPMC, "'", "''") & "'"
        sSQL = sSQL & ",GuiG = " & "'" & Replace(sGuiG, "'", "''") & "'"
        sSQL = sSQL & ",TXM = " & "'" & Replace(sTXM, "'", "''") & "'"
        sSQL = sSQL & ",PP = " & "'" & Replace(sPP, "'", "''") & "'"
        sSQL = sSQL & ",JLDW = " & "'" & Replace(sJLDW, "'", "''") & "'"
        ' Here the purchase price arrives as a string, unlike AddHWXX's Single, so Val runs first.
        ' "12.5" gives " 12.5", and "" gives " 0".
        sSQL = sSQL & ",JHJ = " & "" & Str(Val(sJHJ)) & " "
        sSQL = sSQL & ",Price = " & " " & Str(Val(sPrice)) & " "
        sSQL = sSQL & ",Price1 = " & " " & Str(Val(sPrice1)) & " "
        sSQL = sSQL & ",Price2 = " & " " & Str(Val(sPrice2)) & " "
        sSQL = sSQL & ",Price3 = " & " " & Str(Val(sPrice3)) & " "
        sSQL = sSQL & ",Price4 = " & " " & Str(Val(sPrice4)) & " "
        sSQL = sSQL & ",Descri = " & "'" & Replace(sDescri, "'", "''") & "'"
        sSQL = sSQL & ",dkc = " & " " & Str(Val(sDKC)) & " "
        sSQL = sSQL & ",gkc = " & " " & Str(Val(sGKC)) & " "
        ' Val of an empty or non-numeric id is 0, so the update then targets HWXXID 0.
        sSQL = sSQL & " WHERE HWXXID = " & Val(sHWXXID)
        Dim DBComm As OleDbCommand = New OleDbCommand
        If DB_Cn_Suss Then
            With DBComm
                .CommandType = CommandType.Text
                .CommandText = sSQL
            End With
            DBComm = New OleDbCommand(DBComm.CommandText, DBConn.DBConnect)
            DBComm.Parameters.Add("HWXXID", OleDbType.Char, 10, sHWXXID)
            DBComm.Parameters.Add("bh", OleDbType.Char, 30, sBH)
            DBComm.Parameters.Add("CPLX", OleDbType.Char, 50, sCPLX)
            DBComm.Parameters.Add("CPMC", OleDbType.Char, 50, sCPMC)
            DBComm.Parameters.Add("GuiG", OleDbType.Char, 30, sGuiG)
            DBComm.Parameters.Add("TXM", OleDbType.Char, 30, sTXM)
            DBComm.Parameters.Add("PP", OleDbType.Char, 30, sPP)
            DBComm.Parameters.Add("JLDW", OleDbType.Char, 50, sJLDW)
            DBComm.Parameters.Add("JHJ", OleDbType.Char, 50, sJHJ)
            DBComm.Parameters.Add("Price", OleDbType.Char, 50, sPrice)
            DBComm.Parameters.Add("Price1", OleDbType.Char, 100, sPrice1)
            DBComm.Parameters.Add("Price2", OleDbType.Char, 100, sPrice2)
            DBComm.Parameters.Add("Price3", OleDbType.Char, 10, sPrice3)
            DBComm.Parameters.Add("Price4", OleDbType.Char, 30, sPrice4)
            DBComm.Parameters.Add("Descri", OleDbType.Char, 130, sDescri)
            DBComm.Parameters.Add("dkc", OleDbType.Char, 30, sDKC)
            DBComm.Parameters.Add("gkc", OleDbType.Char, 30, sGKC)
            ' The affected-row count is discarded, so an id that matches no row completes
            ' silently.
            DBComm.ExecuteNonQuery()
            Dim xPara As OleDbParameter = Nothing
            DBComm = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Deletes the goods rows whose HWXXID equals Val(sHWXXID), so a blank id targets 0. It runs
    ''' only when connected, and a failure raises to the caller.
    ''' </summary>
    Public Sub DeleteHWXX(ByVal sHWXXID As String)

        '--- assemble the SQL statement 
        Dim sSQL As String = "delete HWXX"
        sSQL = sSQL & " WHERE HWXXID = " & Val(sHWXXID)
        Dim DBComm As OleDbCommand = New OleDbCommand
        If DB_Cn_Suss Then
            With DBComm
                .CommandType = CommandType.Text
                .CommandText = sSQL
            End With
            DBComm = New OleDbCommand(DBComm.CommandText, DBConn.DBConnect)
            DBComm.Parameters.Add("HWXXID", OleDbType.Char, 10, sHWXXID)
            DBComm.ExecuteNonQuery()
            Dim xPara As OleDbParameter = Nothing
            DBComm = Nothing
        End If
    End Sub


End Class
