Imports System.Data.SqlClient
Imports System.XML
Imports System.Data.Odbc
Imports System.Data.OleDb


Partial Public Class eCommDBCall
#Region "Property"
#End Region
#Region "oPG"
#Region "GYS"
    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a single-quoted SQL text literal
    ''' without ending it early. For example, O'Neil becomes O''Neil, which the database reads back
    ''' as O'Neil. A Nothing or empty value ends up as the empty literal '' once it is concatenated
    ''' with the surrounding quotes.
    ''' </summary>
    Private Function SqlQuote(ByVal sValue As String) As String
        Return Replace(sValue, "'", "''")
    End Function

    ''' <summary>
    ''' Inserts one row into the gys table. All 26 arguments are written as quoted text literals, in
    ''' the same order as the column list below. Nothing is written unless DB_Cn_Suss is True at
    ''' call time.
    ''' </summary>
    Public Function AddGYS(ByVal sMC As String,
                           ByVal sLX As String,
                           ByVal sPhone As String,
                           ByVal sFax As String,
                           ByVal sWebSite As String,
                           ByVal sEmail As String,
                           ByVal sAddress As String,
                           ByVal sPostID As String,
                           ByVal sDJ As String,
                           ByVal sLY As String,
                           ByVal sGSXZ As String,
                           ByVal sHY As String,
                           ByVal sZYYW As String,
                           ByVal sGSGM As String,
                           ByVal sKYSJ As String,
                           ByVal sZCZJ As String,
                           ByVal sFR As String,
                           ByVal sXYDJ As String,
                           ByVal sKHYH As String,
                           ByVal sYHZH As String,
                           ByVal sSH As String,
                           ByVal sXCLXSJ As String,
                           ByVal sJLSJ As String,
                           ByVal sXZBM As String,
                           ByVal sEmployee As String,
                           ByVal sDescri As String)

        Dim strSQL As String
        Dim CMD_AddGYS As New OleDbCommand
        '-- first, insert the records into the master table
        strSQL = "insert into gys (mc,LX,phone,fax,WebSite,Email,Address,PostID,DJ,LY,GSXZ,HY,ZYYW,GSGM,KYSJ,ZCZJ,FR,XYDJ,KHYH,YHZH,SH,XCLXSJ,JLSJ,XZBM,Employee,Descri)"
        ' The values below must stay in exactly the order of the column list above. Swapping two
        ' lines would store each value in the other's column without any error.
        strSQL = strSQL + " values ("
        ' Each value is escaped through SqlQuote and wrapped in single quotes. A field with an
        ' apostrophe, such as a company name, is therefore stored intact rather than breaking the
        ' statement.
        strSQL = strSQL + "'" & SqlQuote(sMC) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sLX) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sPhone) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sFax) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sWebSite) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sEmail) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sAddress) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sPostID) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sDJ) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sLY) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sGSXZ) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sHY) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sZYYW) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sGSGM) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sKYSJ) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sZCZJ) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sFR) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sXYDJ) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sKHYH) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sYHZH) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sSH) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sXCLXSJ) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sJLSJ) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sXZBM) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sEmployee) & "'"
        ' Descri is the 26th and last value, which matches the 26th column named in the insert
        ' list.
        strSQL = strSQL + ",'" & SqlQuote(sDescri) & "'"
        strSQL = strSQL + ")"

        ' The SQL text is always built, but the database is only touched when the connection flag
        ' is True. Otherwise the method returns silently and nothing is inserted.
        If DB_Cn_Suss = True Then
            With CMD_AddGYS
                .CommandType = CommandType.Text
                .CommandText = strSQL
            End With
            ' Only the command text is carried over into a new command bound to the shared
            ' connection from DBConn.DBConnect. A new OleDbCommand defaults to CommandType.Text.
            ' The connection is not opened or closed here, so it must already be usable when this
            ' runs.
            CMD_AddGYS = New OleDbCommand(CMD_AddGYS.CommandText, DBConn.DBConnect)
            CMD_AddGYS.Parameters.Add("mc", OleDbType.Char, 30, sMC)
            CMD_AddGYS.Parameters.Add("LX", OleDbType.Char, 50, sLX)
            CMD_AddGYS.Parameters.Add("phone", OleDbType.Char, 50, sPhone)
            CMD_AddGYS.Parameters.Add("fax", OleDbType.Char, 30, sFax)
            CMD_AddGYS.Parameters.Add("WebSite", OleDbType.Char, 30, sWebSite)
            CMD_AddGYS.Parameters.Add("Email", OleDbType.Char, 50, sEmail)
            CMD_AddGYS.Parameters.Add("Address", OleDbType.Char, 30, sAddress)
            CMD_AddGYS.Parameters.Add("PostID", OleDbType.Char, 50, sPostID)
            CMD_AddGYS.Parameters.Add("DJ", OleDbType.Char, 30, sDJ)
            CMD_AddGYS.Parameters.Add("LY", OleDbType.WChar, 100, sLY)
            CMD_AddGYS.Parameters.Add("GSXZ", OleDbType.Char, 100, sGSXZ)
            CMD_AddGYS.Parameters.Add("HY", OleDbType.Char, 30, sHY)
            CMD_AddGYS.Parameters.Add("ZYYW", OleDbType.Char, 30, sZYYW)
            CMD_AddGYS.Parameters.Add("GSGM", OleDbType.Char, 30, sGSGM)
            CMD_AddGYS.Parameters.Add("KYSJ", OleDbType.Char, 30, sKYSJ)
            CMD_AddGYS.Parameters.Add("ZCZJ", OleDbType.Char, 30, sZCZJ)
            CMD_AddGYS.Parameters.Add("FR", OleDbType.Char, 30, sFR)
            CMD_AddGYS.Parameters.Add("XYDJ", OleDbType.Char, 30, sXYDJ)
            CMD_AddGYS.Parameters.Add("KHYH", OleDbType.Char, 30, sKHYH)
            CMD_AddGYS.Parameters.Add("YHZH", OleDbType.Char, 30, sYHZH)
            CMD_AddGYS.Parameters.Add("SH", OleDbType.Char, 30, sSH)
            CMD_AddGYS.Parameters.Add("XCLXSJ", OleDbType.Char, 30, sXCLXSJ)
            CMD_AddGYS.Parameters.Add("JLSJ", OleDbType.Char, 30, sJLSJ)
            CMD_AddGYS.Parameters.Add("XZBM", OleDbType.Char, 30, sXZBM)
            CMD_AddGYS.Parameters.Add("Employee", OleDbType.Char, 30, sEmployee)
            CMD_AddGYS.Parameters.Add("DESCRI", OleDbType.Char, 30, sDescri)
            ' Runs the insert. The affected-row count is not returned to the caller, and any
            ' database error propagates out of this method.
            CMD_AddGYS.ExecuteNonQuery()
            Dim TheValue As OleDbParameter
            TheValue = Nothing
            CMD_AddGYS = Nothing
        End If

    End Function
    ''' <summary>
    ''' Overwrites all 26 data columns of the single gys row whose GYSID matches sGYSID. Because
    ''' every column is set, a caller must pass the current value for each field it does not mean to
    ''' change. An empty argument blanks that column.
    ''' </summary>
    Public Sub ModifyGYS(ByVal sGYSID As String,
                               ByVal sMC As String,
                               ByVal sLX As String,
                               ByVal sPhone As String,
                               ByVal sFax As String,
                               ByVal sWebSite As String,
                               ByVal sEmail As String,
                               ByVal sAddress As String,
                               ByVal sPostID As String,
                               ByVal sDJ As String,
                               ByVal sLY As String,
                               ByVal sGSXZ As String,
                               ByVal sHY As String,
                               ByVal sZYYW As String,
                               ByVal sGSGM As String,
                               ByVal sKYSJ As String,
                               ByVal sZCZJ As String,
                               ByVal sFR As String,
                               ByVal sXYDJ As String,
                               ByVal sKHYH As String,
                               ByVal sYHZH As String,
                               ByVal sSH As String,
                               ByVal sXCLXSJ As String,
                               ByVal sJLSJ As String,
                               ByVal sXZBM As String,
                               ByVal sEmployee As String,
                               ByVal sDescri As String)

        Dim strSQL As String

        Dim CMD_MdGYS As New OleDbCommand
        strSQL = "update GYS"
        strSQL = strSQL & " set "
        ' Each assignment escapes its value with SqlQuote, the same way the insert does. The
        ' column names here match those in AddGYS, so the two methods must change together.
        strSQL = strSQL & "MC = '" & SqlQuote(sMC) & "'"
        strSQL = strSQL & ",LX = '" & SqlQuote(sLX) & "'"
        strSQL = strSQL & ",Phone = '" & SqlQuote(sPhone) & "'"
        strSQL = strSQL & ",Fax = '" & SqlQuote(sFax) & "'"
        strSQL = strSQL & ",WebSite = '" & SqlQuote(sWebSite) & "'"
        strSQL = strSQL & ",Email = '" & SqlQuote(sEmail) & "'"
        strSQL = strSQL & ",Address = '" & SqlQuote(sAddress) & "'"
        strSQL = strSQL & ",PostID = '" & SqlQuote(sPostID) & "'"
        strSQL = strSQL & ",DJ = '" & SqlQuote(sDJ) & "'"
        strSQL = strSQL & ",LY = '" & SqlQuote(sLY) & "'"
        strSQL = strSQL & ",GSXZ = '" & SqlQuote(sGSXZ) & "'"
        strSQL = strSQL & ",HY = '" & SqlQuote(sHY) & "'"
        strSQL = strSQL & ",ZYYW = '" & SqlQuote(sZYYW) & "'"
        strSQL = strSQL & ",GSGM = '" & SqlQuote(sGSGM) & "'"
        strSQL = strSQL & ",KYSJ = '" & SqlQuote(sKYSJ) & "'"
        strSQL = strSQL & ",ZCZJ = '" & SqlQuote(sZCZJ) & "'"
        strSQL = strSQL & ",FR = '" & SqlQuote(sFR) & "'"
        strSQL = strSQL & ",XYDJ = '" & SqlQuote(sXYDJ) & "'"
        strSQL = strSQL & ",KHYH = '" & SqlQuote(sKHYH) & "'"
        strSQL = strSQL & ",YHZH = '" & SqlQuote(sYHZH) & "'"
        strSQL = strSQL & ",SH = '" & SqlQuote(sSH) & "'"
        strSQL = strSQL & ",XCLXSJ = '" & SqlQuote(sXCLXSJ) & "'"
        strSQL = strSQL & ",JLSJ = '" & SqlQuote(sJLSJ) & "'"
        strSQL = strSQL & ",XZBM = '" & SqlQuote(sXZBM) & "'"
        strSQL = strSQL & ",Employee = '" & SqlQuote(sEmployee) & "'"
        strSQL = strSQL & ",Descri = '" & SqlQuote(sDescri) & "'"

        ' Val reads the leading digits of the id text, ignoring spaces. For example, "42" gives 42
        ' and "42x" also gives 42, while "" or "abc" gives 0. The result is concatenated unquoted,
        ' so the WHERE clause compares GYSID against a number.
        strSQL = strSQL & " WHERE GYSID = " & Val(sGYSID)

        ' As with the insert, the update only runs when DB_Cn_Suss is True. Otherwise no row is
        ' changed and no error is raised.
        If DB_Cn_Suss = True Then
            With CMD_MdGYS
                .CommandType = CommandType.Text
                .CommandText = strSQL
            End With
            CMD_MdGYS = New OleDbCommand(CMD_MdGYS.CommandText, DBConn.DBConnect)
            CMD_MdGYS.Parameters.Add("GYSID", OleDbType.Char, 10, sGYSID)
            CMD_MdGYS.Parameters.Add("mc", OleDbType.Char, 30, sMC)
            CMD_MdGYS.Parameters.Add("LX", OleDbType.Char, 50, sLX)
            CMD_MdGYS.Parameters.Add("phone", OleDbType.Char, 50, sPhone)
            CMD_MdGYS.Parameters.Add("fax", OleDbType.Char, 30, sFax)
            CMD_MdGYS.Parameters.Add("WebSite", OleDbType.Char, 30, sWebSite)
            CMD_MdGYS.Parameters.Add("Email", OleDbType.Char, 50, sEmail)
            CMD_MdGYS.Parameters.Add("Address", OleDbType.Char, 30, sAddress)
            CMD_MdGYS.Parameters.Add("PostID", OleDbType.Char, 50, sPostID)
            CMD_MdGYS.Parameters.Add("DJ", OleDbType.Char, 30, sDJ)
            CMD_MdGYS.Parameters.Add("LY", OleDbType.WChar, 100, sLY)
            CMD_MdGYS.Parameters.Add("GSXZ", OleDbType.Char, 100, sGSXZ)
            CMD_MdGYS.Parameters.Add("HY", OleDbType.Char, 30, sHY)
            CMD_MdGYS.Parameters.Add("ZYYW", OleDbType.Char, 30, sZYYW)
            CMD_MdGYS.Parameters.Add("GSGM", OleDbType.Char, 30, sGSGM)
            CMD_MdGYS.Parameters.Add("KYSJ", OleDbType.Char, 30, sKYSJ)
            CMD_MdGYS.Parameters.Add("ZCZJ", OleDbType.Char, 30, sZCZJ)
            CMD_MdGYS.Parameters.Add("FR", OleDbType.Char, 30, sFR)
            CMD_MdGYS.Parameters.Add("XYDJ", OleDbType.Char, 30, sXYDJ)
            CMD_MdGYS.Parameters.Add("KHYH", OleDbType.Char, 30, sKHYH)
            CMD_MdGYS.Parameters.Add("YHZH", OleDbType.Char, 30, sYHZH)
            CMD_MdGYS.Parameters.Add("SH", OleDbType.Char, 30, sSH)
            CMD_MdGYS.Parameters.Add("XCLXSJ", OleDbType.Char, 30, sXCLXSJ)
            CMD_MdGYS.Parameters.Add("JLSJ", OleDbType.Char, 30, sJLSJ)
            CMD_MdGYS.Parameters.Add("XZBM", OleDbType.Char, 30, sXZBM)
            CMD_MdGYS.Parameters.Add("Employee", OleDbType.Char, 30, sEmployee)
            CMD_MdGYS.Parameters.Add("DESCRI", OleDbType.Char, 30, sDescri)

            CMD_MdGYS.ExecuteNonQuery()
            Dim TheValue As OleDbParameter
            TheValue = Nothing
            CMD_MdGYS = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Reads every row of the GYS table into a Collection of GYS objects, one per row, in the order
    ''' the reader returns them. An empty table gives an empty collection. When DB_Cn_Suss is False,
    ''' execution falls through the empty Else to End Function, so the caller receives Nothing
    ''' rather than a collection.
    ''' </summary>
    Public Function ShowGYS() As Microsoft.VisualBasic.Collection
        Dim CMD_gys As New OleDbCommand
        Dim Reader_gys As OleDbDataReader
        ' Turns off any active error handler, so a failure in ExecuteReader or in reading a column
        ' is thrown to the caller.
        On Error GoTo 0
        Dim colGYS As Collection = New Collection
        With CMD_gys
            ' The text is set on the first command only so it can be passed into the constructor
            ' below, which binds a new command to the shared connection.
            .CommandText = "Select * from GYS"

            If DB_Cn_Suss = True Then
                CMD_gys = New OleDbCommand(.CommandText, DBConn.DBConnect)
                Reader_gys = CMD_gys.ExecuteReader
                ' Each Read advances one row. The loop ends when Read returns False, which happens
                ' immediately on an empty result.
                Do While Reader_gys.Read
                    With New GYS
                        ' Every column is read as text and passed through CorrectStringSyntax with
                        ' an integer argument. Each column uses the same integer in ShowGYS,
                        ' ShowGYSByID and ShowGYSByWN, for example 419 for GYSID and 24 for JLSJ.
                        ' Keep these in step when editing any one of them.
                        .ID = CorrectStringSyntax(Reader_gys.Item("GYSID").ToString, 419)
                        .JLSJ = CorrectStringSyntax(Reader_gys.Item("JLSJ").ToString, 24)
                        .Address = CorrectStringSyntax(Reader_gys.Item("Address").ToString, 440)
                        .DJ = CorrectStringSyntax(Reader_gys.Item("DJ").ToString, 285)
                        .Email = CorrectStringSyntax(Reader_gys.Item("Email").ToString, 442)
                        .Phone = CorrectStringSyntax(Reader_gys.Item("Phone").ToString, 426)
                        .Employee = CorrectStringSyntax(Reader_gys.Item("Employee").ToString, 276)
                        .Fax = CorrectStringSyntax(Reader_gys.Item("Fax").ToString, 405)
                        .FR = CorrectStringSyntax(Reader_gys.Item("FR").ToString, 23)
                        .GSGM = CorrectStringSyntax(Reader_gys.Item("GSGM").ToString, 22)
                        .HY = CorrectStringSyntax(Reader_gys.Item("HY").ToString, 21)
                        .Descri = CorrectStringSyntax(Reader_gys.Item("Descri").ToString, 404)
                        .KHYH = CorrectStringSyntax(Reader_gys.Item("KHYH").ToString, 20)
                        .KYSJ = CorrectStringSyntax(Reader_gys.Item("KYSJ").ToString, 19)
                        .LX = CorrectStringSyntax(Reader_gys.Item("LX").ToString, 222)
                        .MC = CorrectStringSyntax(Reader_gys.Item("MC").ToString, 251)
                        .PostID = CorrectStringSyntax(Reader_gys.Item("PostID").ToString, 460)
                        .SH = CorrectStringSyntax(Reader_gys.Item("SH").ToString, 18)
                        .WebSite = CorrectStringSyntax(Reader_gys.Item("WebSite").ToString, 17)
                        .XCLXSJ = CorrectStringSyntax(Reader_gys.Item("XCLXSJ").ToString, 16)
                        .XYDJ = CorrectStringSyntax(Reader_gys.Item("XYDJ").ToString, 14)

                        .XZBM = CorrectStringSyntax(Reader_gys.Item("XZBM").ToString, 15)
                        .YHZH = CorrectStringSyntax(Reader_gys.Item("YHZH").ToString, 13)
                        .ZCZJ = CorrectStringSyntax(Reader_gys.Item("ZCZJ").ToString, 12)
                        .ZYYW = CorrectStringSyntax(Reader_gys.Item("ZYYW").ToString, 11)

                        .LY = CorrectStringSyntax(Reader_gys.Item("ly").ToString, 10)
                        .GSXZ = CorrectStringSyntax(Reader_gys.Item("gsxz").ToString, 9)

                        ' The new GYS object has no variable of its own outside this With block,
                        ' so the value of its Self member is what gets added to the collection.
                        colGYS.Add(.Self)
                    End With
                Loop
                ' The reader is closed before returning. This matters because the connection is
                ' shared, and an open reader on it would block other commands issued through the
                ' same connection.
                Reader_gys.Close()
                CMD_gys = Nothing
                Reader_gys = Nothing
                Return colGYS
            Else

            End If
        End With
    End Function
    ''' <summary>
    ''' Returns one GYSXZ object for each distinct gys value in the GYSXZ table. Only the GYS
    ''' property is filled in. When DB_Cn_Suss is False, the function falls through and returns
    ''' Nothing.
    ''' </summary>
    Public Function ShowGYSDis() As Microsoft.VisualBasic.Collection
        Dim CMD_gys As New OleDbCommand
        Dim Reader_gys As OleDbDataReader
        ' Under Resume Next, a failing statement is skipped instead of thrown. For example, if
        ' ExecuteReader fails, Reader_gys stays Nothing and the check below returns an empty
        ' collection.
        On Error Resume Next
        Dim colGYS As Collection = New Collection
        With CMD_gys
            ' DISTINCT collapses repeated gys values. For example, three rows holding the same
            ' value yield a single GYSXZ object.
            .CommandText = "Select DISTINCT gys  from GYSXZ"

            If DB_Cn_Suss = True Then
                CMD_gys = New OleDbCommand(.CommandText, DBConn.DBConnect)
                Reader_gys = CMD_gys.ExecuteReader
                ' This check is what turns a failed query into an empty collection when errors are
                ' being skipped.
                If Reader_gys Is Nothing Then Return New Collection
                Do While Reader_gys.Read
                    With New GYSXZ
                        .GYS = CorrectStringSyntax(Reader_gys.Item("GYS").ToString, 6)
                        colGYS.Add(.Self)
                    End With
                Loop
                Reader_gys.Close()
                CMD_gys = Nothing
                Reader_gys = Nothing
                Return colGYS
            Else

            End If
        End With
    End Function
    ''' <summary>
    ''' Loads the gys rows whose gysID equals the given integer into a new collection of GYS
    ''' objects. No match gives an empty collection. When DB_Cn_Suss is False, the caller gets
    ''' Nothing. Errors are not suppressed.
    ''' </summary>
    Public Function ShowGYSByID(ByVal sGYSID As Integer) As Microsoft.VisualBasic.Collection
        Dim Conn_gys As New OleDbConnection
        Dim CMD_gys As New OleDbCommand
        Dim Reader_gys As OleDbDataReader
        On Error GoTo 0
        With CMD_gys
            .CommandType = CommandType.Text
            ' The integer is concatenated straight into the WHERE clause. For example, 7 produces
            ' "Select * From gys WHERE [gysID] = 7".
            .CommandText = "Select * From gys WHERE [gysID] = " & sGYSID

            If DB_Cn_Suss = True Then
                CMD_gys = New OleDbCommand(.CommandText, DBConn.DBConnect)

                CMD_gys.Parameters.Add("gysID", OleDbType.Char, 15, sGYSID)

                Reader_gys = CMD_gys.ExecuteReader

                ' The collection is created only inside the connected branch. This is why the
                ' not-connected path has no collection to return.
                Dim colGYS As Collection = New Collection

                ' Every matching row is added, so the caller receives a collection even when it
                ' expects a single supplier. It should check the Count before reading the first
                ' item.
                Do While Reader_gys.Read
                    With New GYS
                        .ID = CorrectStringSyntax(Reader_gys.Item("GYSID").ToString, 419)
                        .JLSJ = CorrectStringSyntax(Reader_gys.Item("JLSJ").ToString, 24)
                        .Address = CorrectStringSyntax(Reader_gys.Item("Address").ToString, 440)
                        .DJ = CorrectStringSyntax(Reader_gys.Item("DJ").ToString, 285)
                        .Email = CorrectStringSyntax(Reader_gys.Item("Email").ToString, 442)
                        .Phone = CorrectStringSyntax(Reader_gys.Item("Phone").ToString, 426)
                        .Employee = CorrectStringSyntax(Reader_gys.Item("Employee").ToString, 276)
                        .Fax = CorrectStringSyntax(Reader_gys.Item("Fax").ToString, 405)
                        .FR = CorrectStringSyntax(Reader_gys.Item("FR").ToString, 23)
                        .GSGM = CorrectStringSyntax(Reader_gys.Item("GSGM").ToString, 22)
                        .HY = CorrectStringSyntax(Reader_gys.Item("HY").ToString, 21)
                        .Descri = CorrectStringSyntax(Reader_gys.Item("Descri").ToString, 404)
                        .KHYH = CorrectStringSyntax(Reader_gys.Item("KHYH").ToString, 20)
                        .KYSJ = CorrectStringSyntax(Reader_gys.Item("KYSJ").ToString, 19)
                        ' The fields are assigned in a different order than in ShowGYS, but each
                        ' column still maps to the same property with the same CorrectStringSyntax
                        ' argument.
                        .GSXZ = CorrectStringSyntax(Reader_gys.Item("gsxz").ToString, 9)

                        .LX = CorrectStringSyntax(Reader_gys.Item("LX").ToString, 222)
                        .MC = CorrectStringSyntax(Reader_gys.Item("MC").ToString, 251)
                        .PostID = CorrectStringSyntax(Reader_gys.Item("PostID").ToString, 460)
                        .LY = CorrectStringSyntax(Reader_gys.Item("ly").ToString, 10)
                        .SH = CorrectStringSyntax(Reader_gys.Item("SH").ToString, 18)
                        .WebSite = CorrectStringSyntax(Reader_gys.Item("WebSite").ToString, 17)
                        .XCLXSJ = CorrectStringSyntax(Reader_gys.Item("XCLXSJ").ToString, 16)
                        .XYDJ = CorrectStringSyntax(Reader_gys.Item("XYDJ").ToString, 14)
                        .XZBM = CorrectStringSyntax(Reader_gys.Item("XZBM").ToString, 15)
                        .YHZH = CorrectStringSyntax(Reader_gys.Item("YHZH").ToString, 13)
                        .ZCZJ = CorrectStringSyntax(Reader_gys.Item("ZCZJ").ToString, 12)
                        .ZYYW = CorrectStringSyntax(Reader_gys.Item("ZYYW").ToString, 11)

                        colGYS.Add(.Self)
                    End With
                Loop
                Reader_gys.Close()
                ' The reader is closed here before the collection is handed back, which frees the
                ' shared connection for the next command.
                Return colGYS
            Else

            End If
        End With
    End Function
    ''' <summary>
    ''' Runs a complete query text supplied by the caller and maps each result row to a GYS object.
    ''' The query must return the columns read below, such as GYSID, MC and gsxz. The result is an
    ''' empty collection if the query fails, and Nothing when DB_Cn_Suss is False.
    ''' </summary>
    Public Function ShowGYSByWN(ByVal sStr As String) As Microsoft.VisualBasic.Collection
        Dim Conn_gys As New OleDbConnection
        Dim CMD_gys As New OleDbCommand
        Dim Reader_gys As OleDbDataReader
        ' With Resume Next, a column the caller's query does not return makes only that one
        ' assignment fail. The property is left unset and the row is still added to the
        ' collection.
        On Error Resume Next
        With CMD_gys
            .CommandType = CommandType.Text
            ' The caller's string is used verbatim as the SQL to execute, so its WHERE and ORDER
            ' BY decide which rows appear and in what order.
            .CommandText = sStr

            If DB_Cn_Suss = True Then
                CMD_gys = New OleDbCommand(.CommandText, DBConn.DBConnect)

                CMD_gys.Parameters.Add("sstr", OleDbType.Char, 215, sStr)

                Reader_gys = CMD_gys.ExecuteReader
                ' A query that cannot be executed leaves Reader_gys as Nothing under Resume Next,
                ' and this line turns that into an empty collection.
                If Reader_gys Is Nothing Then Return New Collection

                Dim colGYS As Collection = New Collection

                ' One GYS object is built per returned row, using the same column-to-property
                ' mapping as ShowGYS.
                Do While Reader_gys.Read
                    With New GYS
                        .ID = CorrectStringSyntax(Reader_gys.Item("GYSID").ToString, 419)
                        .JLSJ = CorrectStringSyntax(Reader_gys.Item("JLSJ").ToString, 24)
                        .Address = CorrectStringSyntax(Reader_gys.Item("Address").ToString, 440)
                        .DJ = CorrectStringSyntax(Reader_gys.Item("DJ").ToString, 285)
                        .Email = CorrectStringSyntax(Reader_gys.Item("Email").ToString, 442)
                        .Phone = CorrectStringSyntax(Reader_gys.Item("Phone").ToString, 426)
                        .Employee = CorrectStringSyntax(Reader_gys.Item("Employee").ToString, 276)
                        .Fax = CorrectStringSyntax(Reader_gys.Item("Fax").ToString, 405)
                        .FR = CorrectStringSyntax(Reader_gys.Item("FR").ToString, 23)
                        .GSGM = CorrectStringSyntax(Reader_gys.Item("GSGM").ToString, 22)
                        .HY = CorrectStringSyntax(Reader_gys.Item("HY").ToString, 21)
                        .Descri = CorrectStringSyntax(Reader_gys.Item("Descri").ToString, 404)
                        .KHYH = CorrectStringSyntax(Reader_gys.Item("KHYH").ToString, 20)
                        .KYSJ = CorrectStringSyntax(Reader_gys.Item("KYSJ").ToString, 19)
                        .GSXZ = CorrectStringSyntax(Reader_gys.Item("gsxz").ToString, 9)

                        .LX = CorrectStringSyntax(Reader_gys.Item("LX").ToString, 222)
                        .MC = CorrectStringSyntax(Reader_gys.Item("MC").ToString, 251)
                        .PostID = CorrectStringSyntax(Reader_gys.Item("PostID").ToString, 460)
                        .LY = CorrectStringSyntax(Reader_gys.Item("ly").ToString, 10)
                        .SH = CorrectStringSyntax(Reader_gys.Item("SH").ToString, 18)
                        .WebSite = CorrectStringSyntax(Reader_gys.Item("WebSite").ToString, 17)
                        .XCLXSJ = CorrectStringSyntax(Reader_gys.Item("XCLXSJ").ToString, 16)
                        .XYDJ = CorrectStringSyntax(Reader_gys.Item("XYDJ").ToString, 14)
                        .XZBM = CorrectStringSyntax(Reader_gys.Item("XZBM").ToString, 15)
                        .YHZH = CorrectStringSyntax(Reader_gys.Item("YHZH").ToString, 13)
                        .ZCZJ = CorrectStringSyntax(Reader_gys.Item("ZCZJ").ToString, 12)
                        .ZYYW = CorrectStringSyntax(Reader_gys.Item("ZYYW").ToString, 11)

                        colGYS.Add(.Self)
                    End With
                Loop
                Reader_gys.Close()
                Return colGYS
            Else

            End If
        End With
    End Function

    ''' <summary>
    ''' Removes the gys row or rows whose GYSID equals the given integer. An id that matches nothing
    ''' deletes nothing and raises no error.
    ''' </summary>
    Public Sub DeleteGYS(ByVal sGYSID As Integer)

        Dim strSQL As String

        Dim CMD_MdGYS As New OleDbCommand
        strSQL = "delete gys"


        ' The integer id is appended unquoted. For example, 15 yields "delete gys WHERE GYSID =
        ' 15".
        strSQL = strSQL & " WHERE GYSID = " & sGYSID

        If DB_Cn_Suss = True Then
            With CMD_MdGYS
                .CommandType = CommandType.Text
                .CommandText = strSQL
            End With
            CMD_MdGYS = New OleDbCommand(CMD_MdGYS.CommandText, DBConn.DBConnect)

            CMD_MdGYS.Parameters.Add("GYSID", OleDbType.Char, 30, sGYSID)

            ' Executes the delete on the shared connection. Database errors propagate to the
            ' caller, since no error handler is set in this method.
            CMD_MdGYS.ExecuteNonQuery()
            Dim TheValue As OleDbParameter
            TheValue = Nothing
            CMD_MdGYS = Nothing
        End If

    End Sub
#End Region
#Region "CGSQ"
    ''' <summary>
    ''' Inserts one row into cgsq with the seven given values, each as an escaped, quoted text
    ''' literal. This happens only when DB_Cn_Suss is True.
    ''' </summary>
    Public Function AddCGSQ(ByVal sBH As String,
                           ByVal sDateOn As String,
                           ByVal sLX As String,
                           ByVal sCK As String,
                           ByVal sEmployee As String,
                           ByVal sBM As String,
                           ByVal sDescri As String)

        Dim strSQL As String
        Dim CMD_AddCGSQ As New OleDbCommand
        '-- first, insert the records into the master table
        strSQL = "insert into cgsq (bh,dateon,lx,ck,employee,bm,descri)"
        ' The seven values follow the column order bh, dateon, lx, ck, employee, bm, descri. Keep
        ' the two lists aligned when adding a column.
        strSQL = strSQL + " values ("
        strSQL = strSQL + "'" & SqlQuote(sBH) & "'"
        ' The date is inserted as quoted text like every other value, so how it is stored depends
        ' on the database converting that text for the dateon column.
        strSQL = strSQL + ",'" & SqlQuote(sDateOn) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sLX) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sCK) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sEmployee) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sBM) & "'"
        strSQL = strSQL + ",'" & SqlQuote(sDescri) & "'"
        strSQL = strSQL + ")"

        ' When not connected, the method returns without inserting anything or reporting it.
        If DB_Cn_Suss = True Then
            With CMD_AddCGSQ
                .CommandType = CommandType.Text
                .CommandText = strSQL
            End With
            CMD_AddCGSQ = New OleDbCommand(CMD_AddCGSQ.CommandText, DBConn.DBConnect)
            CMD_AddCGSQ.Parameters.Add("bh", OleDbType.Char, 30, sBH)
            CMD_AddCGSQ.Parameters.Add("dateon", OleDbType.Char, 50, sDateOn)
            CMD_AddCGSQ.Parameters.Add("lx", OleDbType.Char, 30, sLX)
            CMD_AddCGSQ.Parameters.Add("ck", OleDbType.Char, 50, sCK)
            CMD_AddCGSQ.Parameters.Add("employee", OleDbType.Char, 50, sEmployee)
            CMD_AddCGSQ.Parameters.Add("bm", OleDbType.Char, 50, sBM)
            CMD_AddCGSQ.Parameters.Add("descri", OleDbType.Char, 50, sDescri)

            CMD_AddCGSQ.ExecuteNonQuery()
            Dim TheValue As OleDbParameter
            TheValue = Nothing
            CMD_AddCGSQ = Nothing
        End If

    End Function

    ''' <summary>
    ''' Updates the dateon, lx, ck, employee, bm and descri columns of one cgsq row. The bh value
    ''' set by AddCGSQ is not part of this update, so it cannot be changed through this method.
    ''' </summary>
    Public Sub ModifyCGSQ(ByVal sCGSQID As String,
                               ByVal sDateOn As String,
                               ByVal sLX As String,
                               ByVal sCK As String,
                               ByVal sEmployee As String,
                               ByVal sBM As String,
                               ByVal sDescri As String)

        Dim strSQL As String

        Dim CMD_MdCGSQ As New OleDbCommand
        strSQL = "update cgsq"
        strSQL = strSQL & " set "
        ' All six assigned values are escaped with SqlQuote, so an apostrophe inside a description
        ' is stored as written.
        strSQL = strSQL & "dateon = '" & SqlQuote(sDateOn) & "'"
        strSQL = strSQL & ",lx = '" & SqlQuote(sLX) & "'"
        strSQL = strSQL & ",ck = '" & SqlQuote(sCK) & "'"
        strSQL = strSQL & ",employee = '" & SqlQuote(sEmployee) & "'"
        strSQL = strSQL & ",bm = '" & SqlQuote(sBM) & "'"
        strSQL = strSQL & ",descri = '" & SqlQuote(sDescri) & "'"

        ' Val turns the id text into a number. For example, "8" gives 8 and a non-numeric id gives
        ' 0, so the update then targets cgsqID = 0.
        strSQL = strSQL & " WHERE cgsqID = " & Val(sCGSQID)

        If DB_Cn_Suss = True Then
            With CMD_MdCGSQ
                .CommandType = CommandType.Text
                .CommandText = strSQL
            End With
            CMD_MdCGSQ = New OleDbCommand(CMD_MdCGSQ.CommandText, DBConn.DBConnect)
            CMD_MdCGSQ.Parameters.Add("cgsqID", OleDbType.Char, 10, sCGSQID)
            CMD_MdCGSQ.Parameters.Add("dateon", OleDbType.Char, 50, sDateOn)
            CMD_MdCGSQ.Parameters.Add("lx", OleDbType.Char, 30, sLX)
            CMD_MdCGSQ.Parameters.Add("ck", OleDbType.Char, 50, sCK)
            CMD_MdCGSQ.Parameters.Add("employee", OleDbType.Char, 50, sEmployee)
            CMD_MdCGSQ.Parameters.Add("bm", OleDbType.Char, 50, sBM)
            CMD_MdCGSQ.Parameters.Add("descri", OleDbType.Char, 50, sDescri)

            ' Executes the update on the shared connection. The number of rows changed is not
            ' reported, and errors propagate to the caller.
            CMD_MdCGSQ.ExecuteNonQuery()
            Dim TheValue As OleDbParameter
            TheValue = Nothing
            CMD_MdCGSQ = Nothing
        End If

    End Sub
#End Region
#End Region
End Class
