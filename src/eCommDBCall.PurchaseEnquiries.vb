Partial Public Class eCommDBCall


#Region "合同"

#Region "采购询价单"

    ''' <summary>
    ''' Inserts one cgxjd row from nine string arguments, each written to the column of the same
    ''' position in the column list below. It never assigns a return value, so a caller always gets
    ''' Nothing back. Status is not among the inserted columns, so a new row keeps whatever Status
    ''' the table gives it until CGXJDSH sets one.
    ''' </summary>
    Public Function AddCGXJ(ByVal sBH As String, ByVal sDateOn As String, _
                            ByVal sBM As String, ByVal sGLDD As String, _
                            ByVal sDateOff As String, ByVal sGYS As String, _
                            ByVal sEmployee As String, ByVal sSHR As String, _
                            ByVal sDescri As String)
        ' Nine columns and nine placeholders must stay matched. OleDb binds text-command
        ' parameters by position, not by name, so the first parameter added fills the first ?, the
        ' second fills the second, and so on.
        Dim sSQL As String = "insert into cgxjd (bh,DateOn,bm,gldd,DateOff,GYS,Employee,shr,descri)"
        sSQL = sSQL + " values ("
        sSQL = sSQL + "?"
        sSQL = sSQL + ",?"
        sSQL = sSQL + ",?"
        sSQL = sSQL + ",?"
        sSQL = sSQL + ",?"
        sSQL = sSQL + ",?"
        sSQL = sSQL + ",?"
        sSQL = sSQL + ",?"
        sSQL = sSQL + ",?"
        sSQL = sSQL + ")"

        ' Writes the SQL text to the debug output. System.Diagnostics.Debug calls only run in
        ' builds that define DEBUG.
        Debug.Print(sSQL)
        Dim cmd As New OleDb.OleDbCommand


        ' When DB_Cn_Suss is False, nothing is sent to the database and no error is raised, so the
        ' insert is silently skipped.
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            ' The command is rebuilt on the shared DBConn.DBConnect connection, and only its
            ' CommandText carries over. The new command's CommandType defaults to Text anyway, so
            ' the earlier assignments have no other effect.
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            ' If(x, "") turns a Nothing argument into an empty string, so the column receives ""
            ' rather than a database null. For example, passing Nothing for sGYS binds "" to the
            ' sixth placeholder. The names given here are labels only; the order of these nine
            ' calls is what decides which column gets which value.
            cmd.Parameters.AddWithValue("bh", If(sBH, ""))
            cmd.Parameters.AddWithValue("DateOn", If(sDateOn, ""))
            cmd.Parameters.AddWithValue("bm", If(sBM, ""))
            cmd.Parameters.AddWithValue("GLDD", If(sGLDD, ""))
            cmd.Parameters.AddWithValue("DateOff", If(sDateOff, ""))
            cmd.Parameters.AddWithValue("GYS", If(sGYS, ""))
            cmd.Parameters.AddWithValue("Employee", If(sEmployee, ""))
            cmd.Parameters.AddWithValue("shr", If(sSHR, ""))
            cmd.Parameters.AddWithValue("descri", If(sDescri, ""))
            ' The affected-row count is discarded. Any database error is not caught here, so it
            ' propagates to the caller.
            cmd.ExecuteNonQuery()

            Dim myparameter As OleDb.OleDbParameter = Nothing
            cmd = Nothing
        End If
    End Function


    '删除采购询价借单信息表
    Public Sub DeleteCGXJ(ByVal sCGXJDID As String)

        ' Deletes the cgxjd row whose cgxjdID equals the argument. It does not touch cgxjnr rows;
        ' DeleteCGXJNRByGLDD or DeleteCGXJNR remove those separately.
        Dim sSQL As String = "delete  from cgxjd"
        sSQL = sSQL + " WHERE cgxjdID = ?"

        Dim cmd As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            ' Unlike the text columns, the ID is passed as given, without the empty-string
            ' substitution.
            cmd.Parameters.AddWithValue("cgxjdID", sCGXJDID)
            cmd.ExecuteNonQuery()
            Dim myparameter As OleDb.OleDbParameter = Nothing
            cmd = Nothing
        End If

    End Sub

    '删除采购询价库存内容表
    Public Sub DeleteCGXJNRByGLDD(ByVal sGLDD As String)

        ' Removes every cgxjnr row whose bh column equals the passed value, even though the
        ' parameter is called sGLDD. Zero matches is not an error, because the row count from
        ' ExecuteNonQuery is ignored.
        Dim sSQL As String = "delete  from cgxjnr"
        sSQL = sSQL + " WHERE bh = ?"

        Dim cmd As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            ' The parameter label "gldd" is ignored by OleDb's positional binding, so this value
            ' fills the single bh placeholder.
            cmd.Parameters.AddWithValue("gldd", If(sGLDD, ""))
            cmd.ExecuteNonQuery()
            Dim myparameter As OleDb.OleDbParameter = Nothing
            cmd = Nothing
        End If

    End Sub

    '删除采购询价库存内容表
    Public Sub DeleteCGXJNR(ByVal sCGXJNRID As String)

        ' Deletes the single cgxjnr row identified by cgxjnrID. A missing ID simply affects no
        ' rows.
        Dim sSQL As String = "delete  from cgxjnr"
        sSQL = sSQL + " WHERE cgxjnrID = ?"

        Dim cmd As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.AddWithValue("cgxjnrID", sCGXJNRID)
            cmd.ExecuteNonQuery()
            Dim myparameter As OleDb.OleDbParameter = Nothing
            cmd = Nothing
        End If

    End Sub

    '修改采购询价借单信息表
    Public Sub ModifyCGXJ(ByVal sCGXJDID As String, ByVal sBH As String, ByVal sDateOn As String, _
                          ByVal sBM As String, ByVal sGLDD As String, _
                          ByVal sDateOff As String, ByVal sGYS As String, _
                          ByVal sEmployee As String, ByVal sSHR As String, _
                          ByVal sDescri As String)

        ' Overwrites all nine editable columns of one cgxjd row, so a caller must pass every
        ' current value, not only the changed ones. A Nothing argument blanks its column to "".
        ' Status is left alone here and is changed only through CGXJDSH.
        Dim sSQL As String = "update cgxjd"
        sSQL = sSQL + " set "
        sSQL = sSQL + "bh = ?"
        sSQL = sSQL + ",dateon = ?"
        sSQL = sSQL + ",bm = ?"
        sSQL = sSQL + ",gldd = ?"
        sSQL = sSQL + ",dateoff = ?"
        sSQL = sSQL + ",gys = ?"
        sSQL = sSQL + ",employee = ?"
        sSQL = sSQL + ",shr = ?"
        sSQL = sSQL + ",descri = ?"
        sSQL = sSQL + " WHERE cgxjdID = ?"

        Dim cmd As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.AddWithValue("bh", If(sBH, ""))
            cmd.Parameters.AddWithValue("DateOn", If(sDateOn, ""))
            cmd.Parameters.AddWithValue("bm", If(sBM, ""))
            cmd.Parameters.AddWithValue("GLDD", If(sGLDD, ""))
            cmd.Parameters.AddWithValue("DateOff", If(sDateOff, ""))
            cmd.Parameters.AddWithValue("GYS", If(sGYS, ""))
            cmd.Parameters.AddWithValue("Employee", If(sEmployee, ""))
            cmd.Parameters.AddWithValue("shr", If(sSHR, ""))
            cmd.Parameters.AddWithValue("descri", If(sDescri, ""))
            ' Added last because the WHERE placeholder comes after the nine SET placeholders.
            ' Moving this call earlier would shift every value into the wrong column.
            cmd.Parameters.AddWithValue("cgxjdID", sCGXJDID)
            cmd.ExecuteNonQuery()
            Dim myparameter As OleDb.OleDbParameter = Nothing
            cmd = Nothing
        End If

    End Sub

    '修改采购询价库存内容表
    Public Sub ModifyCGXJNR(ByVal sCGXJNRID As String, ByVal sBH As String, _
                          ByVal sMC As String, _
                          ByVal sBM As String, ByVal sGLDD As String, _
                          ByVal sGuiG As String, ByVal sPrice As String, _
                          ByVal sShuiL As String, ByVal sZongE As String, _
                          ByVal sDescri As String)

        ' Updates all nine data columns of one cgxjnr row, identified by cgxjnrID. Price, ShuiL
        ' and ZongE arrive as strings and are written as given. No value is computed from another
        ' here, so any total the caller passes is stored unchanged.
        Dim sSQL As String = "update cgxjNR"
        sSQL = sSQL + " set "
        sSQL = sSQL + "bh = ?"
        sSQL = sSQL + ",mc = ?"
        sSQL = sSQL + ",bm = ?"
        sSQL = sSQL + ",gldd = ?"
        sSQL = sSQL + ",guig = ?"
        sSQL = sSQL + ",price = ?"
        sSQL = sSQL + ",shuil = ?"
        sSQL = sSQL + ",zonge = ?"
        sSQL = sSQL + ",descri = ?"
        sSQL = sSQL + " WHERE cgxjnrID = ?"

        Dim cmd As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            ' The order of these ten calls must mirror the SET list (bh, mc, bm, gldd, guig,
            ' price, shuil, zonge, descri) followed by the WHERE ID, because binding is
            ' positional.
            cmd.Parameters.AddWithValue("bh", If(sBH, ""))
            cmd.Parameters.AddWithValue("mc", If(sMC, ""))
            cmd.Parameters.AddWithValue("bm", If(sBM, ""))
            cmd.Parameters.AddWithValue("GLDD", If(sGLDD, ""))
            cmd.Parameters.AddWithValue("GuiG", If(sGuiG, ""))
            cmd.Parameters.AddWithValue("Price", If(sPrice, ""))
            cmd.Parameters.AddWithValue("ShuiL", If(sShuiL, ""))
            cmd.Parameters.AddWithValue("ZongE", If(sZongE, ""))
            cmd.Parameters.AddWithValue("descri", If(sDescri, ""))
            cmd.Parameters.AddWithValue("cgxjnrID", sCGXJNRID)
            cmd.ExecuteNonQuery()
            Dim myparameter As OleDb.OleDbParameter = Nothing
            cmd = Nothing
        End If

    End Sub

    '查询采购询价借单信息表
    Public Function ShowCGXJ() As Collection
        '交易transaction对象

        Dim CGXJcmd As New OleDb.OleDbCommand
        ' The reader stays Nothing if ExecuteReader fails, which the check after execution relies
        ' on.
        Dim CGXJDatareader As OleDb.OleDbDataReader

        ' From here on, any runtime error is skipped and execution continues with the next
        ' statement. A failed ExecuteReader therefore leaves the reader Nothing, and a missing
        ' column only leaves that one property unset instead of aborting the load.
        On Error Resume Next

        ' Built before the connection check, but it is only handed back when DB_Cn_Suss is True.
        ' Otherwise the function returns Nothing, not an empty collection.
        Dim CGXJCollection As New Collection

        ' Reads every cgxjd row with no ORDER BY, so the order of items in the result is whatever
        ' order the database returns.
        CGXJcmd.CommandText = "Select * from cgxjd"

        If DB_Cn_Suss = True Then

            CGXJcmd = New OleDb.OleDbCommand(CGXJcmd.CommandText, DBConn.DBConnect)
            CGXJDatareader = CGXJcmd.ExecuteReader()
            ' This is the only path that returns an empty, non-Nothing collection on failure. A
            ' query that simply matches no rows reaches the same result through the loop below.
            If CGXJDatareader Is Nothing Then Return New Collection
            Dim CGXJInstance As CGXJD
            ' Each row becomes one new CGXJD object. Every column is converted with ToString
            ' before CorrectStringSyntax, so a database null arrives as an empty string.
            While CGXJDatareader.Read()
                CGXJInstance = New CGXJD
                With CGXJInstance
                    .ID = CorrectStringSyntax(CGXJDatareader("cgxjdID").ToString, 419)
                    .BH = CorrectStringSyntax(CGXJDatareader("bh").ToString, 205)
                    .BM = CorrectStringSyntax(CGXJDatareader("BM").ToString, 8)
                    .SHR = CorrectStringSyntax(CGXJDatareader("SHR").ToString, 7)
                    .GYS = CorrectStringSyntax(CGXJDatareader("GYS").ToString, 6)
                    .DateOn = CorrectStringSyntax(CGXJDatareader("DateOn").ToString, 450)
                    .DateOff = CorrectStringSyntax(CGXJDatareader("DateOff").ToString, 448)
                    .Descri = CorrectStringSyntax(CGXJDatareader("Descri").ToString, 404)
                    .Employee = CorrectStringSyntax(CGXJDatareader("Employee").ToString, 276)
                    .GLDD = CorrectStringSyntax(CGXJDatareader("GLDD").ToString, 5)
                    .Status = CorrectStringSyntax(CGXJDatareader("Status").ToString, 445)
                End With
                ' Added without a key, so duplicate rows are kept. The Visual Basic Collection is
                ' indexed from 1 in reader order.
                CGXJCollection.Add(CGXJInstance, , , )
            End While
            CGXJDatareader.Close()
            CGXJInstance = Nothing
            ' Assigning the function name sets the return value. Clearing the local reference two
            ' lines later does not affect the collection already returned.
            ShowCGXJ = CGXJCollection

            CGXJcmd = Nothing
            CGXJCollection = Nothing
        Else

        End If

    End Function

    '根据序列查询采购询价借单
    Public Function ShowCGXJByID(ByVal sCGXJDID) As Collection
        '交易transaction对象
        Dim cn As New OleDb.OleDbConnection
        Dim CGXJcmd As New OleDb.OleDbCommand
        Dim CGXJDatareader As OleDb.OleDbDataReader

        ' With Resume Next active, a Nothing or unmatched ID produces an empty collection rather
        ' than an error.
        On Error Resume Next

        With CGXJcmd    'command对象
            .CommandType = CommandType.Text
            ' cgxjdID is expected to be unique, so the result normally holds zero or one item, but
            ' every matching row is added.
            .CommandText = "Select * From CGXJD WHERE [CGXJDID] = ?"
        End With

        If DB_Cn_Suss = True Then

            CGXJcmd = New OleDb.OleDbCommand(CGXJcmd.CommandText, DBConn.DBConnect)
            ' The ID is bound without Nothing-to-empty conversion, unlike the text parameters
            ' elsewhere.
            CGXJcmd.Parameters.AddWithValue("CGXJDID", sCGXJDID)
            CGXJDatareader = CGXJcmd.ExecuteReader()
            If CGXJDatareader Is Nothing Then Return New Collection
            Dim CGXJCollection As New Collection
            Dim CGXJInstance As CGXJD
            While CGXJDatareader.Read()
                CGXJInstance = New CGXJD
                With CGXJInstance
                    .ID = CorrectStringSyntax(CGXJDatareader("cgxjdID").ToString, 419)
                    .BH = CorrectStringSyntax(CGXJDatareader("bh").ToString, 205)
                    .BM = CorrectStringSyntax(CGXJDatareader("BM").ToString, 8)
                    .SHR = CorrectStringSyntax(CGXJDatareader("SHR").ToString, 7)
                    .GYS = CorrectStringSyntax(CGXJDatareader("GYS").ToString, 6)
                    .DateOn = CorrectStringSyntax(CGXJDatareader("DateOn").ToString, 450)
                    .DateOff = CorrectStringSyntax(CGXJDatareader("DateOff").ToString, 448)
                    .Descri = CorrectStringSyntax(CGXJDatareader("Descri").ToString, 404)
                    .Employee = CorrectStringSyntax(CGXJDatareader("Employee").ToString, 276)
                    .GLDD = CorrectStringSyntax(CGXJDatareader("GLDD").ToString, 5)
                    .Status = CorrectStringSyntax(CGXJDatareader("Status").ToString, 445)
                End With
                CGXJCollection.Add(CGXJInstance, , , )
            End While
            CGXJDatareader.Close()
            CGXJInstance = Nothing
            ' Callers read the single record as item 1 of this collection.
            ShowCGXJByID = CGXJCollection

            CGXJcmd = Nothing
            CGXJCollection = Nothing
        Else

        End If

    End Function


    '根据条件查询采购询价借单
    Public Function ShowCGXJByWN(ByVal sStr) As Collection
        '交易transaction对象
        Dim cn As New OleDb.OleDbConnection
        Dim CGXJcmd As New OleDb.OleDbCommand
        Dim CGXJDatareader As OleDb.OleDbDataReader

        On Error Resume Next

        With CGXJcmd    'command对象
            .CommandType = CommandType.Text
            ' The argument is the entire SQL statement, executed as written. It must return every
            ' column read below (cgxjdID, bh, BM, SHR, GYS, DateOn, DateOff, Descri, Employee,
            ' GLDD, Status); any absent column leaves that property unset because of Resume Next.
            .CommandText = sStr
        End With

        If DB_Cn_Suss = True Then

            CGXJcmd = New OleDb.OleDbCommand(CGXJcmd.CommandText, DBConn.DBConnect)
            ' Appends one fixed-length Char parameter, size 215, whose value is the same SQL
            ' string. Because binding is positional, it fills the first ? in the statement if
            ' there is one.
            CGXJcmd.Parameters.Add("str", OleDb.OleDbType.Char, 215, sStr)
            CGXJDatareader = CGXJcmd.ExecuteReader()
            If CGXJDatareader Is Nothing Then Return New Collection
            Dim CGXJCollection As New Collection
            Dim CGXJInstance As CGXJD
            While CGXJDatareader.Read()
                CGXJInstance = New CGXJD
                With CGXJInstance
                    .ID = CorrectStringSyntax(CGXJDatareader("cgxjdID").ToString, 419)
                    .BH = CorrectStringSyntax(CGXJDatareader("bh").ToString, 205)
                    .BM = CorrectStringSyntax(CGXJDatareader("BM").ToString, 8)
                    .SHR = CorrectStringSyntax(CGXJDatareader("SHR").ToString, 7)
                    .GYS = CorrectStringSyntax(CGXJDatareader("GYS").ToString, 6)
                    .DateOn = CorrectStringSyntax(CGXJDatareader("DateOn").ToString, 450)
                    .DateOff = CorrectStringSyntax(CGXJDatareader("DateOff").ToString, 448)
                    .Descri = CorrectStringSyntax(CGXJDatareader("Descri").ToString, 404)
                    .Employee = CorrectStringSyntax(CGXJDatareader("Employee").ToString, 276)
                    .GLDD = CorrectStringSyntax(CGXJDatareader("GLDD").ToString, 5)
                    .Status = CorrectStringSyntax(CGXJDatareader("Status").ToString, 445)
                End With
                CGXJCollection.Add(CGXJInstance, , , )
            End While
            CGXJDatareader.Close()
            CGXJInstance = Nothing
            ShowCGXJByWN = CGXJCollection

            CGXJcmd = Nothing
            CGXJCollection = Nothing
        Else

        End If

    End Function

    '查询采购询价库存内容表
    Public Function ShowCGXNR() As Collection
        '交易transaction对象
        Dim cn As New OleDb.OleDbConnection
        Dim CGXJNRcmd As New OleDb.OleDbCommand
        Dim CGXJNRDatareader As OleDb.OleDbDataReader

        On Error Resume Next

        Dim CGXJNRCollection As New Collection

        ' Reads every cgxjnr line item without a filter or ORDER BY.
        CGXJNRcmd.CommandText = "Select * from cgxjnr"

        If DB_Cn_Suss = True Then

            CGXJNRcmd = New OleDb.OleDbCommand(CGXJNRcmd.CommandText, DBConn.DBConnect)
            CGXJNRDatareader = CGXJNRcmd.ExecuteReader()
            If CGXJNRDatareader Is Nothing Then Return New Collection
            Dim CGXJNRInstance As CGXJNR
            While CGXJNRDatareader.Read()
                CGXJNRInstance = New CGXJNR
                With CGXJNRInstance
                    ' Every CGXJNR field, including Price, ShuiL and ZongE, is stored as the
                    ' string form of the column. No numeric conversion or calculation happens
                    ' while loading.
                    .ID = CorrectStringSyntax(CGXJNRDatareader("cgxjnrID").ToString, 419)
                    .BH = CorrectStringSyntax(CGXJNRDatareader("bh").ToString, 205)
                    .BM = CorrectStringSyntax(CGXJNRDatareader("BM").ToString, 8)
                    .GuiG = CorrectStringSyntax(CGXJNRDatareader("GuiG").ToString, 27)
                    .Price = CorrectStringSyntax(CGXJNRDatareader("Price").ToString, 408)
                    .ShuiL = CorrectStringSyntax(CGXJNRDatareader("ShuiL").ToString, 4)
                    .ZongE = CorrectStringSyntax(CGXJNRDatareader("ZongE").ToString, 399)
                    .Descri = CorrectStringSyntax(CGXJNRDatareader("Descri").ToString, 404)
                    .MC = CorrectStringSyntax(CGXJNRDatareader("MC").ToString, 251)
                    .GLDD = CorrectStringSyntax(CGXJNRDatareader("GLDD").ToString, 5)
                End With
                CGXJNRCollection.Add(CGXJNRInstance, , , )
            End While
            CGXJNRDatareader.Close()
            CGXJNRInstance = Nothing
            ShowCGXNR = CGXJNRCollection

            CGXJNRcmd = Nothing
            CGXJNRCollection = Nothing
        Else

        End If

    End Function

    '根据序列查询采购询价库存内容
    Public Function ShowCGXJNRByID(ByVal sCGXJNRID) As Collection
        '交易transaction对象
        Dim cn As New OleDb.OleDbConnection
        Dim CGXJNRcmd As New OleDb.OleDbCommand
        Dim CGXJNRDatareader As OleDb.OleDbDataReader

        On Error Resume Next

        With CGXJNRcmd    'command对象
            .CommandType = CommandType.Text
            ' Looks up one line item by its cgxjnrID. Like ShowCGXJByID, the result is a
            ' collection with zero or more items, not a single object.
            .CommandText = "Select * From CGXJnr WHERE [CGXJnrID] = ?"
        End With

        If DB_Cn_Suss = True Then

            CGXJNRcmd = New OleDb.OleDbCommand(CGXJNRcmd.CommandText, DBConn.DBConnect)
            CGXJNRcmd.Parameters.AddWithValue("CGXJnrID", sCGXJNRID)
            CGXJNRDatareader = CGXJNRcmd.ExecuteReader()
            If CGXJNRDatareader Is Nothing Then Return New Collection
            Dim CGXJNRCollection As New Collection
            Dim CGXJNRInstance As CGXJNR
            While CGXJNRDatareader.Read()
                CGXJNRInstance = New CGXJNR
                With CGXJNRInstance
                    .ID = CorrectStringSyntax(CGXJNRDatareader("cgxjnrID").ToString, 419)
                    .BH = CorrectStringSyntax(CGXJNRDatareader("bh").ToString, 205)
                    .BM = CorrectStringSyntax(CGXJNRDatareader("BM").ToString, 8)
                    .GuiG = CorrectStringSyntax(CGXJNRDatareader("GuiG").ToString, 27)
                    .Price = CorrectStringSyntax(CGXJNRDatareader("Price").ToString, 408)
                    .ShuiL = CorrectStringSyntax(CGXJNRDatareader("ShuiL").ToString, 4)
                    .ZongE = CorrectStringSyntax(CGXJNRDatareader("ZongE").ToString, 399)
                    .Descri = CorrectStringSyntax(CGXJNRDatareader("Descri").ToString, 404)
                    .MC = CorrectStringSyntax(CGXJNRDatareader("MC").ToString, 251)
                    .GLDD = CorrectStringSyntax(CGXJNRDatareader("GLDD").ToString, 5)
                End With
                CGXJNRCollection.Add(CGXJNRInstance, , , )
            End While
            CGXJNRDatareader.Close()
            CGXJNRInstance = Nothing
            ShowCGXJNRByID = CGXJNRCollection

            CGXJNRcmd = Nothing
            CGXJNRCollection = Nothing
        Else

        End If

    End Function

    '根据条件查询采购询价库存内容
    Public Function ShowCGXJNRByWN(ByVal sStr) As Collection
        '交易transaction对象
        Dim cn As New OleDb.OleDbConnection
        Dim CGXJNRcmd As New OleDb.OleDbCommand
        Dim CGXJNRDatareader As OleDb.OleDbDataReader

        On Error Resume Next

        With CGXJNRcmd    'command对象
            .CommandType = CommandType.Text
            .CommandText = sStr
        End With

        If DB_Cn_Suss = True Then

            CGXJNRcmd = New OleDb.OleDbCommand(CGXJNRcmd.CommandText, DBConn.DBConnect)
            ' As in ShowCGXJByWN, the caller's full SQL text is also bound as a 215-character Char
            ' parameter to the first placeholder, and the result rows must carry all ten cgxjnr
            ' columns read below.
            CGXJNRcmd.Parameters.Add("str", OleDb.OleDbType.Char, 215, sStr)
            CGXJNRDatareader = CGXJNRcmd.ExecuteReader()
            If CGXJNRDatareader Is Nothing Then Return New Collection
            Dim CGXJNRCollection As New Collection
            Dim CGXJNRInstance As CGXJNR
            While CGXJNRDatareader.Read()
                CGXJNRInstance = New CGXJNR
                With CGXJNRInstance
                    .ID = CorrectStringSyntax(CGXJNRDatareader("cgxjnrID").ToString, 419)
                    .BH = CorrectStringSyntax(CGXJNRDatareader("bh").ToString, 205)
                    .BM = CorrectStringSyntax(CGXJNRDatareader("BM").ToString, 8)
                    .GuiG = CorrectStringSyntax(CGXJNRDatareader("GuiG").ToString, 27)
                    .Price = CorrectStringSyntax(CGXJNRDatareader("Price").ToString, 408)
                    .ShuiL = CorrectStringSyntax(CGXJNRDatareader("ShuiL").ToString, 4)
                    .ZongE = CorrectStringSyntax(CGXJNRDatareader("ZongE").ToString, 399)
                    .Descri = CorrectStringSyntax(CGXJNRDatareader("Descri").ToString, 404)
                    .MC = CorrectStringSyntax(CGXJNRDatareader("MC").ToString, 251)
                    .GLDD = CorrectStringSyntax(CGXJNRDatareader("GLDD").ToString, 5)
                End With
                CGXJNRCollection.Add(CGXJNRInstance, , , )
            End While
            CGXJNRDatareader.Close()
            CGXJNRInstance = Nothing
            ShowCGXJNRByWN = CGXJNRCollection

            CGXJNRcmd = Nothing
            CGXJNRCollection = Nothing
        Else

        End If

    End Function

    '根据条件查询采购询价库存内容
    Public Function ShowCGXJNRByBH(ByVal sGLDD) As Collection
        '交易transaction对象
        Dim cn As New OleDb.OleDbConnection
        Dim CGXJNRcmd As New OleDb.OleDbCommand
        Dim CGXJNRDatareader As OleDb.OleDbDataReader

        On Error Resume Next

        With CGXJNRcmd    'command对象
            .CommandType = CommandType.Text
            ' Despite the method name, the filter is on the gldd column, returning every cgxjnr
            ' line whose gldd matches. DeleteCGXJNRByGLDD, by contrast, matches on bh.
            .CommandText = "Select * From CGXJnr WHERE [gldd] = ?"
        End With

        If DB_Cn_Suss = True Then

            CGXJNRcmd = New OleDb.OleDbCommand(CGXJNRcmd.CommandText, DBConn.DBConnect)
            ' A Nothing argument becomes "", so it matches rows whose gldd is an empty string
            ' rather than rows where gldd is null.
            CGXJNRcmd.Parameters.AddWithValue("gldd", If(sGLDD, ""))
            CGXJNRDatareader = CGXJNRcmd.ExecuteReader()
            If CGXJNRDatareader Is Nothing Then Return New Collection
            Dim CGXJNRCollection As New Collection
            Dim CGXJNRInstance As CGXJNR
            While CGXJNRDatareader.Read()
                CGXJNRInstance = New CGXJNR
                With CGXJNRInstance
                    .ID = CorrectStringSyntax(CGXJNRDatareader("cgxjnrID").ToString, 419)
                    .BH = CorrectStringSyntax(CGXJNRDatareader("bh").ToString, 205)
                    .BM = CorrectStringSyntax(CGXJNRDatareader("BM").ToString, 8)
                    .GuiG = CorrectStringSyntax(CGXJNRDatareader("GuiG").ToString, 27)
                    .Price = CorrectStringSyntax(CGXJNRDatareader("Price").ToString, 408)
                    .ShuiL = CorrectStringSyntax(CGXJNRDatareader("ShuiL").ToString, 4)
                    .ZongE = CorrectStringSyntax(CGXJNRDatareader("ZongE").ToString, 399)
                    .Descri = CorrectStringSyntax(CGXJNRDatareader("Descri").ToString, 404)
                    .MC = CorrectStringSyntax(CGXJNRDatareader("MC").ToString, 251)
                    .GLDD = CorrectStringSyntax(CGXJNRDatareader("GLDD").ToString, 5)
                End With
                CGXJNRCollection.Add(CGXJNRInstance, , , )
            End While
            CGXJNRDatareader.Close()
            CGXJNRInstance = Nothing
            ShowCGXJNRByBH = CGXJNRCollection

            CGXJNRcmd = Nothing
            CGXJNRCollection = Nothing
        Else

        End If

    End Function

    '采购询价借单审核
    Public Sub CGXJDSH(ByVal sCGXJDID As String, ByVal sStatus As String, ByVal sSHR As String)

        ' Sets only Status and Shr on one cgxjd row, leaving the other columns untouched. This is
        ' the path that gives a row a Status, since AddCGXJ and ModifyCGXJ never write it.
        Dim sSQL As String = "update cgxjd"
        sSQL = sSQL + " set "
        sSQL = sSQL + "Status = ?"
        sSQL = sSQL + ",Shr = ?"
        sSQL = sSQL + " WHERE cgxjdID = ?"

        Dim cmd As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            ' Status, Shr and cgxjdID are added in the order of their placeholders, so this order
            ' must be kept.
            cmd.Parameters.AddWithValue("Status", If(sStatus, ""))
            cmd.Parameters.AddWithValue("Shr", If(sSHR, ""))
            cmd.Parameters.AddWithValue("cgxjdID", sCGXJDID)
            cmd.ExecuteNonQuery()
            Dim myparameter As OleDb.OleDbParameter = Nothing
            cmd = Nothing
        End If
    End Sub

    '采购询价单作废回写
    Public Sub CGSQDZH(ByVal sBH As String, ByVal sStatus As String)

        ' Writes a status back to the cgsq table, not cgxjd. Every cgsq row whose bh equals the
        ' passed value is updated, so several rows can change at once.
        Dim sSQL As String = "update cgsq"
        sSQL = sSQL + " set "
        sSQL = sSQL + "Status = ?"
        sSQL = sSQL + " WHERE bh = ?"

        Dim cmd As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.AddWithValue("Status", If(sStatus, ""))
            ' bh is added after Status because its placeholder comes second, in the WHERE clause.
            ' A Nothing bh becomes "" and then matches only rows with an empty bh.
            cmd.Parameters.AddWithValue("bh", If(sBH, ""))
            cmd.ExecuteNonQuery()
            Dim myparameter As OleDb.OleDbParameter = Nothing
            cmd = Nothing
        End If
    End Sub

#End Region

#End Region

End Class
