' Provides the data-access members of eCommDBCall for employee records, zhxx records, the
' single-name lookup tables gysly, gysdj, gyslx, jldw and cplx, and deletes on bm and ck. Each
' write builds one SQL string by concatenation, passing text through SqlText and ids through Val,
' and runs it on DBConn.DBConnect only when DB_Cn_Suss is true. Each Show method runs a SELECT,
' copies each row's columns through CorrectStringSyntax into a new entity object, and returns
' those objects in a Collection. No method here opens or closes the connection. Only the Show
' methods use On Error Resume Next, so exceptions from the write methods reach the caller.
Imports PublicFuncs.PublicFuncs
Imports System.Data.OleDb
Imports pBaseClass.pBaseClass
Partial Public Class eCommDBCall

    ''' <summary>
    ''' Doubles every single quote so that a value stays inside a quoted SQL literal. For example,
    ''' O'Hara becomes O''Hara, and the database stores it as O'Hara. Every text value spliced into
    ''' the SQL in this file passes through here, except the Date in AddEmployee.
    ''' </summary>
    Private Shared Function SqlText(ByVal sValue As String) As String
        Return Replace(sValue, "'", "''")
    End Function

#Region "Show List"
    Public Function ShowEmployeeByNM(ByVal sEmployeeName As String) As Collection
        Dim DB_Obj As New OleDb.OleDbConnection
        Dim DBReader As OleDb.OleDbDataReader
        Dim DB_Comm As New OleDb.OleDbCommand
        ' From here on, any runtime error makes execution continue at the next statement. If
        ' ExecuteReader throws, DBReader is never assigned and stays Nothing, so the check below
        ' returns an empty collection instead of raising.
        On Error Resume Next

        DB_Comm.CommandType = CommandType.Text
        ' The name is embedded as a quoted literal and the match is exact. For example, "Li"
        ' produces WHERE [EmployeeName] ='Li', which matches neither "li " nor "Lin".
        DB_Comm.CommandText = "Select * From Employee WHERE [EmployeeName] ='" & SqlText(sEmployeeName) & "'"
        ' When the flag is false, nothing is assigned to the function's result, so the caller gets
        ' Nothing rather than an empty collection. Callers must handle both outcomes.
        If DB_Cn_Suss Then
            ' This builds a fresh command bound to the connection, reusing only the text prepared
            ' above. The CommandType set earlier is not carried over, but Text is an
            ' OleDbCommand's default anyway.
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            ' The filter comes from the literal already in the command text. With this Add
            ' overload, the fourth argument sets the parameter's SourceColumn. Every Add call in
            ' this file follows the same pattern.
            DB_Comm.Parameters.Add("EmployeeName", OleDbType.Char, 15, sEmployeeName)
            DBReader = DB_Comm.ExecuteReader
            If DBReader Is Nothing Then Return New Collection
            Dim sRetcolection As New Collection
            Dim se As Employee
            ' Each row becomes one new Employee. Zero matching rows leave the collection empty.
            ' Duplicated names yield several objects, in the order the reader returns them.
            While DBReader.Read
                se = New Employee
                ' Columns are read by name and turned to text with ToString, so a DBNull column
                ' becomes an empty string before CorrectStringSyntax receives it with that field's
                ' number.
                se.ID = CorrectStringSyntax(DBReader.Item("EmployeeID").ToString(), 419)
                se.EmployeeName = CorrectStringSyntax(DBReader.Item("EmployeeName").ToString(), 418)
                se.Powers = CorrectStringSyntax(DBReader.Item("Powers").ToString(), 0)
                se.Status = CorrectStringSyntax(DBReader.Item("Status").ToString(), 445)
                se.UserN = CorrectStringSyntax(DBReader.Item("UserN").ToString(), 1)
                se.Password = CorrectStringSyntax(DBReader.Item("Password").ToString(), 428)
                sRetcolection.Add(se)
            End While
            ' The reader must be closed, because an OleDb connection allows only one open reader
            ' at a time. A reader left open would make the next command on the same connection
            ' fail.
            DBReader.Close()
            se = Nothing
            ShowEmployeeByNM = sRetcolection
            ' Clearing the local variable does not affect the result, which already holds its own
            ' reference to the collection.
            sRetcolection = Nothing
        Else

        End If
    End Function

    ''' <summary>
    ''' Inserts one employee row from twelve values. Status, Powers, UserN and Password are not
    ''' written by this insert. The method is declared as a Function without a type and never
    ''' assigns a result, so it returns Nothing. The other Add methods here behave the same way.
    ''' </summary>
    Public Function AddEmployee(ByVal sEmployeeName As String, ByVal sAddress As String,
                          ByVal sLicense As String, ByVal sCard As String, ByVal sPhone As String,
                      ByVal sSex As String, ByVal sAge As String,
                          ByVal sPyTime As Date, ByVal sDegreen As String, ByVal sDescri As String,
                          ByVal sEType As String, ByVal sPosi As String)
        Dim sSQL As String
        ' The column list and the values appended below are positional. A new column must be added
        ' to both, at the same position, or values land in the wrong columns.
        sSQL = "insert into employee (EmployeeName,address,License,Card,Phone,Sex,Age,PyTime,Degreen,Descri,EType,Posi)"
        sSQL = sSQL & " values ("
        sSQL = sSQL & "'" & SqlText(sEmployeeName) & "'"
        sSQL = sSQL & ",'" & SqlText(sAddress) & "'"
        sSQL = sSQL & ",'" & SqlText(sLicense) & "'"
        sSQL = sSQL & ",'" & SqlText(sCard) & "'"
        sSQL = sSQL & ",'" & SqlText(sPhone) & "'"
        sSQL = sSQL & ",'" & SqlText(sSex) & "'"
        sSQL = sSQL & ",'" & SqlText(sAge) & "'"
        ' The Date is concatenated directly, without SqlText. It is converted to text in the
        ' current culture's date format, so the database must be able to parse that format.
        sSQL = sSQL & ",'" & sPyTime & "'"
        sSQL = sSQL & ",'" & SqlText(sDegreen) & "'"
        sSQL = sSQL & ",'" & SqlText(sDescri) & "'"
        sSQL = sSQL & ",'" & SqlText(sEType) & "'"
        sSQL = sSQL & ",'" & SqlText(sPosi) & "'"

        sSQL = sSQL & ")"
        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("EmployeeName", OleDbType.Char, 30, sEmployeeName)
            DB_Comm.Parameters.Add("Address", OleDbType.Char, 50, sAddress)

            DB_Comm.Parameters.Add("License", OleDbType.Char, 50, sLicense)
            DB_Comm.Parameters.Add("Card", OleDbType.Char, 30, sCard)
            DB_Comm.Parameters.Add("Phone", OleDbType.Char, 30, sPhone)

            DB_Comm.Parameters.Add("Sex", OleDbType.Char, 50, sSex)
            DB_Comm.Parameters.Add("Age", OleDbType.Char, 30, sAge)
            DB_Comm.Parameters.Add("PyTime", OleDbType.Char, 50, sPyTime)
            DB_Comm.Parameters.Add("Degreen", OleDbType.Char, 10, sDegreen)
            DB_Comm.Parameters.Add("Descri", OleDbType.WChar, 100, sDescri)
            DB_Comm.Parameters.Add("EType", OleDbType.Char, 100, sEType)
            DB_Comm.Parameters.Add("Posi", OleDbType.Char, 30, sPosi)

            ' There is no error handler in this method, so a rejected statement surfaces as an
            ' exception to the caller. The affected-row count is discarded, so a caller cannot
            ' tell whether a row was inserted.
            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Function

    ''' <summary>
    ''' Overwrites every listed column of the row whose EmployeeID matches, including Status, which
    ''' AddEmployee never sets. PyTime arrives here as a String and passes through SqlText, unlike
    ''' the Date taken by AddEmployee.
    ''' </summary>
    Public Sub ModifyEmployee(ByVal sEmployeeID As String, ByVal sEmployeeName As String, ByVal sAddress As String, ByVal sLicense As String,
                              ByVal sCard As String, ByVal sPhone As String, ByVal sAge As String, ByVal sSex As String,
                              ByVal sPyTime As String, ByVal sDegreen As String,
                              ByVal sDescri As String, ByVal sEType As String, ByVal sStatus As String, ByVal sPosi As String)
        Dim sSQL As String

        sSQL = "update employee"
        sSQL = sSQL & " set "
        sSQL = sSQL & "EmployeeName = '" & SqlText(sEmployeeName) & "'"
        sSQL = sSQL & ",address = '" & SqlText(sAddress) & "'"
        sSQL = sSQL & ",License = '" & SqlText(sLicense) & "'"
        sSQL = sSQL & ",Card = '" & SqlText(sCard) & "'"
        sSQL = sSQL & ",Phone = '" & SqlText(sPhone) & "'"
        sSQL = sSQL & ",Age = '" & SqlText(sAge) & "'"
        sSQL = sSQL & ",Sex = '" & SqlText(sSex) & "'"
        sSQL = sSQL & ",PyTime = '" & SqlText(sPyTime) & "'"
        sSQL = sSQL & ",Degreen = '" & SqlText(sDegreen) & "'"
        sSQL = sSQL & ",Descri = '" & SqlText(sDescri) & "'"
        sSQL = sSQL & ",EType = '" & SqlText(sEType) & "'"
        sSQL = sSQL & ",Status = '" & SqlText(sStatus) & "'"
        sSQL = sSQL & ",Posi = '" & SqlText(sPosi) & "'"
        ' Val reads only a leading number, which also means the id needs no quotes. "42" and "42x"
        ' both give 42, while "" or "abc" give 0, so the update then targets EmployeeID = 0. If no
        ' row matches, the update changes nothing and raises no error.
        sSQL = sSQL & " WHERE EmployeeID = " & Val(sEmployeeID)

        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("EmployeeID", OleDbType.Char, 10, sEmployeeID)
            DB_Comm.Parameters.Add("EmployeeName", OleDbType.Char, 30, sEmployeeName)
            DB_Comm.Parameters.Add("Address", OleDbType.Char, 50, sAddress)

            DB_Comm.Parameters.Add("License", OleDbType.Char, 50, sLicense)
            DB_Comm.Parameters.Add("Card", OleDbType.Char, 30, sCard)
            DB_Comm.Parameters.Add("Phone", OleDbType.Char, 30, sPhone)
            DB_Comm.Parameters.Add("Age", OleDbType.Char, 30, sAge)

            DB_Comm.Parameters.Add("Sex", OleDbType.Char, 50, sSex)
            DB_Comm.Parameters.Add("PyTime", OleDbType.Char, 50, sPyTime)
            DB_Comm.Parameters.Add("Degreen", OleDbType.Char, 50, sDegreen)
            DB_Comm.Parameters.Add("Descri", OleDbType.Char, 100, sDescri)
            DB_Comm.Parameters.Add("EType", OleDbType.Char, 100, sEType)
            DB_Comm.Parameters.Add("Status", OleDbType.Char, 10, sStatus)
            DB_Comm.Parameters.Add("Posi", OleDbType.Char, 30, sPosi)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Removes the bm rows whose bmID equals Val(sBMID). An id that matches nothing deletes nothing
    ''' and raises no error.
    ''' </summary>
    Public Sub DeleteBM(ByVal sBMID As String)
        Dim sSQL As String

        sSQL = "delete  from bm"
        sSQL = sSQL & " WHERE bmID = " & Val(sBMID)

        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("bmID", OleDbType.Char, 10, sBMID)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Removes the employee row selected by Val(sEmployeeID), with the same numeric conversion
    ''' rules as ModifyEmployee.
    ''' </summary>
    Public Sub DeleteEmployee(ByVal sEmployeeID As String)
        Dim sSQL As String

        sSQL = "delete  from employee"
        sSQL = sSQL & " WHERE EmployeeID = " & Val(sEmployeeID)

        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("EmployeeID", OleDbType.Char, 10, sEmployeeID)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Deletes by name, not by id. Every ck row whose mc equals sMC is removed, so duplicated names
    ''' all go at once.
    ''' </summary>
    Public Sub DeleteCK(ByVal sMC As String)
        Dim sSQL As String

        sSQL = "delete from ck"
        sSQL = sSQL & " WHERE mc = '" & SqlText(sMC) & "'"

        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("mc", OleDbType.Char, 30, sMC)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Returns every zhxx row, unfiltered and in reader order, including the YE column.
    ''' </summary>
    Public Function ShowZHXX() As Collection
        Dim DB_Obj As New OleDb.OleDbConnection
        Dim DBReader As OleDb.OleDbDataReader
        Dim DB_Comm As New OleDb.OleDbCommand
        On Error Resume Next

        ' The collection is created before the flag check but assigned to the result only inside
        ' the branch. A disconnected call therefore returns Nothing, while a reader failure
        ' returns this empty collection.
        Dim sRetcolection As New Collection
        DB_Comm.CommandText = "Select * from zhxx"
        If DB_Cn_Suss Then
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DBReader = DB_Comm.ExecuteReader
            If DBReader Is Nothing Then Return sRetcolection
            Dim zg As ZHXX
            While DBReader.Read
                zg = New ZHXX
                zg.ID = CorrectStringSyntax(DBReader.Item("zhxxID").ToString(), 419)
                zg.BH = CorrectStringSyntax(DBReader.Item("bh").ToString(), 205)
                zg.MC = CorrectStringSyntax(DBReader.Item("mc").ToString(), 251)
                zg.ZH = CorrectStringSyntax(DBReader.Item("zh").ToString(), 252)
                zg.Descri = CorrectStringSyntax(DBReader.Item("Descri").ToString(), 404)
                zg.YE = CorrectStringSyntax(DBReader.Item("YE").ToString(), 253)
                sRetcolection.Add(zg)
            End While
            DBReader.Close()
            zg = Nothing
            ShowZHXX = sRetcolection
            sRetcolection = Nothing
        Else

        End If
    End Function

    ''' <summary>
    ''' The id is an Int16, limited to -32768 through 32767. Being numeric, it is concatenated
    ''' without quotes, so 7 gives WHERE [zhxxID] = 7.
    ''' </summary>
    Public Function ShowZHXXByID(ByVal sZHXXID As Int16) As Collection
        Dim DB_Obj As New OleDb.OleDbConnection
        Dim DBReader As OleDb.OleDbDataReader
        Dim DB_Comm As New OleDb.OleDbCommand
        On Error Resume Next

        DB_Comm.CommandType = CommandType.Text
        DB_Comm.CommandText = "Select * From zhxx WHERE [zhxxID] = " & sZHXXID
        If DB_Cn_Suss Then
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("zhxxID", OleDbType.Char, 15, sZHXXID)
            DBReader = DB_Comm.ExecuteReader
            If DBReader Is Nothing Then Return New Collection
            Dim sRetcolection As New Collection
            Dim zg As ZHXX
            ' YE is not read in this loop, unlike ShowZHXX and ShowZHXXByMC. Each object here
            ' keeps whatever YE a new ZHXX starts with.
            While DBReader.Read
                zg = New ZHXX
                zg.ID = CorrectStringSyntax(DBReader.Item("zhxxID").ToString(), 419)
                zg.BH = CorrectStringSyntax(DBReader.Item("bh").ToString(), 205)
                zg.MC = CorrectStringSyntax(DBReader.Item("mc").ToString(), 251)
                zg.ZH = CorrectStringSyntax(DBReader.Item("zh").ToString(), 252)
                zg.Descri = CorrectStringSyntax(DBReader.Item("Descri").ToString(), 404)

                sRetcolection.Add(zg)
            End While
            DBReader.Close()
            zg = Nothing
            ShowZHXXByID = sRetcolection

            sRetcolection = Nothing
        Else

        End If
    End Function
    ''' <summary>
    ''' Filters on an exact, escaped match of mc. Since mc is not the key, several records can come
    ''' back for one name.
    ''' </summary>
    Public Function ShowZHXXByMC(ByVal sMC As String) As Collection
        Dim DB_Obj As New OleDb.OleDbConnection
        Dim DBReader As OleDb.OleDbDataReader
        Dim DB_Comm As New OleDb.OleDbCommand
        On Error Resume Next

        DB_Comm.CommandType = CommandType.Text
        DB_Comm.CommandText = "Select * From zhxx WHERE [mc] = '" & SqlText(sMC) & "'"
        If DB_Cn_Suss Then
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("mc", OleDbType.Char, 35, sMC)
            DBReader = DB_Comm.ExecuteReader
            If DBReader Is Nothing Then Return New Collection
            Dim sRetcolection As New Collection
            Dim zb As ZHXX
            While DBReader.Read
                zb = New ZHXX
                zb.ID = CorrectStringSyntax(DBReader.Item("zhxxID").ToString(), 419)
                zb.BH = CorrectStringSyntax(DBReader.Item("bh").ToString(), 205)
                zb.MC = CorrectStringSyntax(DBReader.Item("mc").ToString(), 251)
                zb.ZH = CorrectStringSyntax(DBReader.Item("zh").ToString(), 252)
                zb.Descri = CorrectStringSyntax(DBReader.Item("Descri").ToString(), 404)
                zb.YE = CorrectStringSyntax(DBReader.Item("YE").ToString(), 253)
                sRetcolection.Add(zb)
            End While
            DBReader.Close()
            zb = Nothing
            ShowZHXXByMC = sRetcolection

            sRetcolection = Nothing
        Else

        End If
    End Function

    ''' <summary>
    ''' Updates bh, mc, zh and Descri of the row selected by Val(sZHXXID). YE is left untouched, so
    ''' no balance is changed by an edit.
    ''' </summary>
    Public Sub ModifyZHXX(ByVal sZHXXID As String, ByVal sBH As String, ByVal sMC As String, ByVal sZH As String, ByVal sDescri As String)
        Dim sSQL As String

        sSQL = "update zhxx"
        sSQL = sSQL & " set "
        sSQL = sSQL & "bh = '" & SqlText(sBH) & "'"
        sSQL = sSQL & ",mc = '" & SqlText(sMC) & "'"
        sSQL = sSQL & ",zh = '" & SqlText(sZH) & "'"
        sSQL = sSQL & ",Descri = '" & SqlText(sDescri) & "'"
        sSQL = sSQL & " WHERE zhxxID = " & Val(sZHXXID)
        ' Writes the final SQL to the debug output. Debug.Print has no effect in builds without
        ' the DEBUG constant.
        Debug.Print(sSQL)

        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("zhxxID", OleDbType.Char, 10, sZHXXID)
            DB_Comm.Parameters.Add("bh", OleDbType.Char, 30, sBH)
            DB_Comm.Parameters.Add("mc", OleDbType.Char, 50, sMC)
            DB_Comm.Parameters.Add("zh", OleDbType.Char, 50, sZH)
            DB_Comm.Parameters.Add("descri", OleDbType.Char, 30, sDescri)
            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Inserts a zhxx row with only bh, mc, zh and descri. zhxxID and YE are not supplied by this
    ''' statement. It returns Nothing, like the other Add methods.
    ''' </summary>
    Public Function AddZHXX(ByVal sBH As String, ByVal sMC As String, ByVal sZH As String, ByVal sDescri As String)
        Dim sSQL As String
        sSQL = "insert into zhxx (bh,mc,zh,descri)"
        sSQL = sSQL & " values ("
        sSQL = sSQL & "'" & SqlText(sBH) & "'"
        sSQL = sSQL & ",'" & SqlText(sMC) & "'"
        sSQL = sSQL & ",'" & SqlText(sZH) & "'"
        sSQL = sSQL & ",'" & SqlText(sDescri) & "'"

        sSQL = sSQL & ")"
        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("bh", OleDbType.Char, 30, sBH)
            DB_Comm.Parameters.Add("mc", OleDbType.Char, 50, sMC)
            DB_Comm.Parameters.Add("zh", OleDbType.Char, 50, sZH)
            DB_Comm.Parameters.Add("descri", OleDbType.Char, 30, sDescri)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Function
    ''' <summary>
    ''' Targets the zhxx row whose zhxxID equals Val(sZHXXID), so an empty or non-numeric id becomes
    ''' 0.
    ''' </summary>
    Public Sub DeleteZHXX(ByVal sZHXXID As String)
        Dim sSQL As String

        sSQL = "delete zhxx"
        sSQL = sSQL & " WHERE zhxxID = " & Val(sZHXXID)

        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("zhxxID", OleDbType.Char, 10, sZHXXID)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Returns every gysly row as a GYSLaiY holding only ID and MC. ShowGYSDJ, ShowGYSLX, ShowJLDW
    ''' and ShowCPLX share this shape and differ only in table, id column and entity type.
    ''' </summary>
    Public Function ShowGYSLY() As Collection
        Dim DB_Obj As New OleDb.OleDbConnection
        Dim DBReader As OleDb.OleDbDataReader
        Dim DB_Comm As New OleDb.OleDbCommand
        On Error Resume Next

        Dim sRetcolection As New Collection
        DB_Comm.CommandText = "Select * from gysly"
        If DB_Cn_Suss Then
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DBReader = DB_Comm.ExecuteReader
            If DBReader Is Nothing Then Return sRetcolection
            Dim M As GYSLaiY
            While DBReader.Read
                M = New GYSLaiY
                M.ID = CorrectStringSyntax(DBReader.Item("gyslyID").ToString(), 419)
                M.MC = CorrectStringSyntax(DBReader.Item("mc").ToString(), 251)
                sRetcolection.Add(M)
            End While
            DBReader.Close()
            M = Nothing
            ShowGYSLY = sRetcolection
            sRetcolection = Nothing
        Else

        End If
    End Function
    ''' <summary>
    ''' Reads every gysdj row into GYSDJ objects, using the same rules as ShowGYSLY: Nothing when
    ''' disconnected, an empty collection on reader failure.
    ''' </summary>
    Public Function ShowGYSDJ() As Collection
        Dim DB_Obj As New OleDb.OleDbConnection
        Dim DBReader As OleDb.OleDbDataReader
        Dim DB_Comm As New OleDb.OleDbCommand
        On Error Resume Next

        Dim sRetcolection As New Collection
        DB_Comm.CommandText = "Select * from gysdj"
        If DB_Cn_Suss Then
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DBReader = DB_Comm.ExecuteReader
            If DBReader Is Nothing Then Return sRetcolection
            Dim M As GYSDJ
            While DBReader.Read
                M = New GYSDJ
                M.ID = CorrectStringSyntax(DBReader.Item("gysdjID").ToString(), 419)
                M.MC = CorrectStringSyntax(DBReader.Item("mc").ToString(), 251)
                sRetcolection.Add(M)
            End While
            DBReader.Close()
            M = Nothing
            ShowGYSDJ = sRetcolection
            sRetcolection = Nothing
        Else

        End If
    End Function
    ''' <summary>
    ''' Reads every gyslx row into GYSLX objects with only ID and MC filled.
    ''' </summary>
    Public Function ShowGYSLX() As Collection
        Dim DB_Obj As New OleDb.OleDbConnection
        Dim DBReader As OleDb.OleDbDataReader
        Dim DB_Comm As New OleDb.OleDbCommand
        On Error Resume Next

        Dim sRetcolection As New Collection
        DB_Comm.CommandText = "Select * from gyslx"
        If DB_Cn_Suss Then
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DBReader = DB_Comm.ExecuteReader
            If DBReader Is Nothing Then Return sRetcolection
            Dim M As GYSLX
            While DBReader.Read
                M = New GYSLX
                M.ID = CorrectStringSyntax(DBReader.Item("gyslxID").ToString(), 419)
                M.MC = CorrectStringSyntax(DBReader.Item("mc").ToString(), 251)
                sRetcolection.Add(M)
            End While
            DBReader.Close()
            M = Nothing
            ShowGYSLX = sRetcolection
            sRetcolection = Nothing
        Else

        End If
    End Function

    ''' <summary>
    ''' Inserts one gysly name with no duplicate check. Adding the same name twice creates two rows,
    ''' and DeleteGYSLY later removes both, because it deletes by name.
    ''' </summary>
    Public Function AddGYSLY(ByVal sMC As String)
        Dim sSQL As String
        sSQL = "insert into gysly (mc)"
        sSQL = sSQL & " values ("
        sSQL = sSQL & "'" & SqlText(sMC) & "'"

        sSQL = sSQL & ")"
        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("mc", OleDbType.Char, 50, sMC)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Function
    ''' <summary>
    ''' Inserts one gysdj name, with the same lack of a duplicate check as AddGYSLY.
    ''' </summary>
    Public Function AddGYSDJ(ByVal sMC As String)
        Dim sSQL As String
        sSQL = "insert into gysdj (mc)"
        sSQL = sSQL & " values ("
        sSQL = sSQL & "'" & SqlText(sMC) & "'"

        sSQL = sSQL & ")"
        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("mc", OleDbType.Char, 50, sMC)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Function

    ''' <summary>
    ''' Inserts one gyslx name, with the same lack of a duplicate check as AddGYSLY.
    ''' </summary>
    Public Function AddGYSLX(ByVal sMC As String)
        Dim sSQL As String
        sSQL = "insert into gyslx (mc)"
        sSQL = sSQL & " values ("
        sSQL = sSQL & "'" & SqlText(sMC) & "'"

        sSQL = sSQL & ")"
        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("mc", OleDbType.Char, 50, sMC)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Function

    ''' <summary>
    ''' Removes every gysly row whose mc equals the escaped name. A name with no match deletes
    ''' nothing.
    ''' </summary>
    Public Sub DeleteGYSLY(ByVal sMC As String)
        Dim sSQL As String

        sSQL = "delete  from gysly"
        sSQL = sSQL & " WHERE mc = '" & SqlText(sMC) & "'"

        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("mc", OleDbType.Char, 30, sMC)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Removes every gysdj row whose mc equals the escaped name.
    ''' </summary>
    Public Sub DeleteGYSDJ(ByVal sMC As String)
        Dim sSQL As String

        sSQL = "delete  from gysdj"
        sSQL = sSQL & " WHERE mc = '" & SqlText(sMC) & "'"

        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("mc", OleDbType.Char, 30, sMC)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Removes every gyslx row whose mc equals the escaped name.
    ''' </summary>
    Public Sub DeleteGYSLX(ByVal sMC As String)
        Dim sSQL As String

        sSQL = "delete  from gyslx"
        sSQL = sSQL & " WHERE mc = '" & SqlText(sMC) & "'"

        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("mc", OleDbType.Char, 30, sMC)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Removes every jldw row whose mc equals the escaped name. The row id returned by ShowJLDW is
    ''' not used for deletion.
    ''' </summary>
    Public Sub DeleteJLDW(ByVal sMC As String)
        Dim sSQL As String

        sSQL = "delete  from jldw"
        sSQL = sSQL & " WHERE mc = '" & SqlText(sMC) & "'"

        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("mc", OleDbType.Char, 30, sMC)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Inserts one jldw name. Nothing prevents duplicates, and deleting that name later removes all
    ''' copies together.
    ''' </summary>
    Public Function AddJLDW(ByVal sMC As String)
        Dim sSQL As String
        sSQL = "insert into jldw (mc)"
        sSQL = sSQL & " values ("
        sSQL = sSQL & "'" & SqlText(sMC) & "'"

        sSQL = sSQL & ")"
        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("mc", OleDbType.Char, 50, sMC)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Function
    ''' <summary>
    ''' Reads every jldw row into JLDW objects with ID and MC.
    ''' </summary>
    Public Function ShowJLDW() As Collection
        Dim DB_Obj As New OleDb.OleDbConnection
        Dim DBReader As OleDb.OleDbDataReader
        Dim DB_Comm As New OleDb.OleDbCommand
        On Error Resume Next

        Dim sRetcolection As New Collection
        DB_Comm.CommandText = "Select * from jldw"
        If DB_Cn_Suss Then
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DBReader = DB_Comm.ExecuteReader
            If DBReader Is Nothing Then Return sRetcolection
            Dim M As JLDW
            While DBReader.Read
                M = New JLDW
                M.ID = CorrectStringSyntax(DBReader.Item("jldwID").ToString(), 419)
                M.MC = CorrectStringSyntax(DBReader.Item("mc").ToString(), 251)
                sRetcolection.Add(M)
            End While
            DBReader.Close()
            M = Nothing
            ShowJLDW = sRetcolection
            sRetcolection = Nothing
        Else

        End If
    End Function
    ''' <summary>
    ''' Reads every cplx row into CPLX objects with ID and MC.
    ''' </summary>
    Public Function ShowCPLX() As Collection
        Dim DB_Obj As New OleDb.OleDbConnection
        Dim DBReader As OleDb.OleDbDataReader
        Dim DB_Comm As New OleDb.OleDbCommand
        On Error Resume Next

        Dim sRetcolection As New Collection
        DB_Comm.CommandText = "Select * from cplx"
        If DB_Cn_Suss Then
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DBReader = DB_Comm.ExecuteReader
            If DBReader Is Nothing Then Return sRetcolection
            Dim M As CPLX
            While DBReader.Read
                M = New CPLX
                M.ID = CorrectStringSyntax(DBReader.Item("cplxID").ToString(), 419)
                M.MC = CorrectStringSyntax(DBReader.Item("mc").ToString(), 251)
                sRetcolection.Add(M)
            End While
            DBReader.Close()
            M = Nothing
            ShowCPLX = sRetcolection
            sRetcolection = Nothing
        Else

        End If
    End Function
    ''' <summary>
    ''' Targets every cplx row whose mc equals the escaped name. The table is written as CPLX here,
    ''' while ShowCPLX reads cplx.
    ''' </summary>
    Public Sub DeleteCPLX(ByVal sMC As String)
        Dim sSQL As String

        sSQL = "delete CPLX"
        sSQL = sSQL & " WHERE mc = '" & SqlText(sMC) & "'"

        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("mc", OleDbType.Char, 30, sMC)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Inserts one cplx name from the escaped value, returning Nothing like the other Add methods.
    ''' </summary>
    Public Function AddCPLX(ByVal sMC As String)
        Dim sSQL As String
        sSQL = "insert into CPLX (mc)"
        sSQL = sSQL & " values ("
        sSQL = sSQL & "'" & SqlText(sMC) & "'"

        sSQL = sSQL & ")"
        Dim DB_Comm As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            DB_Comm.CommandType = CommandType.Text
            DB_Comm.CommandText = sSQL
            DB_Comm = New OleDb.OleDbCommand(DB_Comm.CommandText, DBConn.DBConnect)
            DB_Comm.Parameters.Add("mc", OleDbType.Char, 50, sMC)

            DB_Comm.ExecuteNonQuery()
            Dim p As OleDbParameter = Nothing
            DB_Comm = Nothing
        End If
    End Function
#End Region
    
End Class
