Partial Public Class eCommDBCall


#Region "合同"

#Region "采购询价单"

    Public Function AddCGXJ(ByVal sBH As String, ByVal sDateOn As String, _
                            ByVal sBM As String, ByVal sGLDD As String, _
                            ByVal sDateOff As String, ByVal sGYS As String, _
                            ByVal sEmployee As String, ByVal sSHR As String, _
                            ByVal sDescri As String)
        Dim sSQL As String = "insert into cgxjd (bh,DateOn,bm,gldd,DateOff,GYS,Employee,shr,descri)"
        sSQL = sSQL + " values ("
        sSQL = sSQL + "'" + sBH + "'"
        sSQL = sSQL + ",'" + sDateOn + "'"
        sSQL = sSQL + ",'" + sBM + "'"
        sSQL = sSQL + ",'" + sGLDD + "'"
        sSQL = sSQL + ",'" + sDateOff + "'"
        sSQL = sSQL + ",'" + sGYS + "'"
        sSQL = sSQL + ",'" + sEmployee + "'"
        sSQL = sSQL + ",'" + sSHR + "'"
        sSQL = sSQL + ",'" + sDescri + "'"
        sSQL = sSQL + ")"

        Debug.Print(sSQL)
        Dim cmd As New OleDb.OleDbCommand


        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("bh", OleDb.OleDbType.Char, 30, sBH)
            cmd.Parameters.Add("DateOn", OleDb.OleDbType.Char, 50, sDateOn)
            cmd.Parameters.Add("bm", OleDb.OleDbType.Char, 50, sBM)
            cmd.Parameters.Add("GLDD", OleDb.OleDbType.Char, 50, sGLDD)
            cmd.Parameters.Add("DateOff", OleDb.OleDbType.Char, 50, sDateOff)
            cmd.Parameters.Add("GYS", OleDb.OleDbType.Char, 50, sGYS)
            cmd.Parameters.Add("Employee", OleDb.OleDbType.Char, 50, sEmployee)
            cmd.Parameters.Add("shr", OleDb.OleDbType.Char, 50, sSHR)
            cmd.Parameters.Add("descri", OleDb.OleDbType.Char, 30, sDescri)
            cmd.ExecuteNonQuery()

            Dim myparameter As OleDb.OleDbParameter = Nothing
            cmd = Nothing
        End If
    End Function


    '删除采购询价借单信息表
    Public Sub DeleteCGXJ(ByVal sCGXJDID As String)

        Dim sSQL As String = "delete  from cgxjd"
        sSQL = sSQL + " WHERE cgxjdID = " + sCGXJDID

        Dim cmd As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("cgxjdID", OleDb.OleDbType.Char, 10, sCGXJDID)
            cmd.ExecuteNonQuery()
            Dim myparameter As OleDb.OleDbParameter = Nothing
            cmd = Nothing
        End If

    End Sub

    '删除采购询价库存内容表
    Public Sub DeleteCGXJNRByGLDD(ByVal sGLDD As String)

        Dim sSQL As String = "delete  from cgxjnr"
        sSQL = sSQL + " WHERE bh ='" + sGLDD + "'"

        Dim cmd As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("gldd", OleDb.OleDbType.Char, 20, sGLDD)
            cmd.ExecuteNonQuery()
            Dim myparameter As OleDb.OleDbParameter = Nothing
            cmd = Nothing
        End If

    End Sub

    '删除采购询价库存内容表
    Public Sub DeleteCGXJNR(ByVal sCGXJNRID As String)

        Dim sSQL As String = "delete  from cgxjnr"
        sSQL = sSQL + " WHERE cgxjnrID = " + sCGXJNRID

        Dim cmd As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("cgxjnrID", OleDb.OleDbType.Char, 10, sCGXJNRID)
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

        Dim sSQL As String = "update cgxjd"
        sSQL = sSQL + " set "
        sSQL = sSQL + "bh = '" + sBH + "'"
        sSQL = sSQL + ",dateon = '" + sDateOn + "'"
        sSQL = sSQL + ",bm = '" + sBM + "'"
        sSQL = sSQL + ",gldd = '" + sGLDD + "'"
        sSQL = sSQL + ",dateoff = '" + sDateOff + "'"
        sSQL = sSQL + ",gys = '" + sGYS + "'"
        sSQL = sSQL + ",employee = '" + sEmployee + "'"
        sSQL = sSQL + ",shr = '" + sSHR + "'"
        sSQL = sSQL + ",descri = '" + sDescri + "'"
        sSQL = sSQL + " WHERE cgxjdID = " + sCGXJDID

        Dim cmd As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("cgxjdID", OleDb.OleDbType.Char, 10, sCGXJDID)
            cmd.Parameters.Add("bh", OleDb.OleDbType.Char, 30, sBH)
            cmd.Parameters.Add("DateOn", OleDb.OleDbType.Char, 50, sDateOn)
            cmd.Parameters.Add("bm", OleDb.OleDbType.Char, 50, sBM)
            cmd.Parameters.Add("GLDD", OleDb.OleDbType.Char, 50, sGLDD)
            cmd.Parameters.Add("DateOff", OleDb.OleDbType.Char, 50, sDateOff)
            cmd.Parameters.Add("GYS", OleDb.OleDbType.Char, 50, sGYS)
            cmd.Parameters.Add("Employee", OleDb.OleDbType.Char, 50, sEmployee)
            cmd.Parameters.Add("shr", OleDb.OleDbType.Char, 50, sSHR)
            cmd.Parameters.Add("descri", OleDb.OleDbType.Char, 30, sDescri)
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

        Dim sSQL As String = "update cgxjNR"
        sSQL = sSQL + " set "
        sSQL = sSQL + "bh = '" + sBH + "'"
        sSQL = sSQL + ",mc = '" + sMC + "'"
        sSQL = sSQL + ",bm = '" + sBM + "'"
        sSQL = sSQL + ",gldd = '" + sGLDD + "'"
        sSQL = sSQL + ",guig = '" + sGuiG + "'"
        sSQL = sSQL + ",price = '" + sPrice + "'"
        sSQL = sSQL + ",shuil = '" + sShuiL + "'"
        sSQL = sSQL + ",zonge = '" + sZongE + "'"
        sSQL = sSQL + ",descri = '" + sDescri + "'"
        sSQL = sSQL + " WHERE cgxjnrID = " + sCGXJNRID

        Dim cmd As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("cgxjnrID", OleDb.OleDbType.Char, 10, sCGXJNRID)
            cmd.Parameters.Add("bh", OleDb.OleDbType.Char, 30, sBH)
            cmd.Parameters.Add("mc", OleDb.OleDbType.Char, 50, sMC)
            cmd.Parameters.Add("bm", OleDb.OleDbType.Char, 50, sBM)
            cmd.Parameters.Add("GLDD", OleDb.OleDbType.Char, 50, sGLDD)
            cmd.Parameters.Add("GuiG", OleDb.OleDbType.Char, 50, sGuiG)
            cmd.Parameters.Add("Price", OleDb.OleDbType.Char, 50, sPrice)
            cmd.Parameters.Add("ShuiL", OleDb.OleDbType.Char, 50, sShuiL)
            cmd.Parameters.Add("ZongE", OleDb.OleDbType.Char, 50, sZongE)
            cmd.Parameters.Add("descri", OleDb.OleDbType.Char, 30, sDescri)
            cmd.ExecuteNonQuery()
            Dim myparameter As OleDb.OleDbParameter = Nothing
            cmd = Nothing
        End If

    End Sub

    '查询采购询价借单信息表
    Public Function ShowCGXJ() As Collection
        '交易transaction对象

        Dim CGXJcmd As New OleDb.OleDbCommand
        Dim CGXJDatareader As OleDb.OleDbDataReader

        On Error Resume Next

        Dim CGXJCollection As New Collection

        CGXJcmd.CommandText = "Select * from cgxjd"

        If DB_Cn_Suss = True Then

            CGXJcmd = New OleDb.OleDbCommand(CGXJcmd.CommandText, DBConn.DBConnect)
            CGXJDatareader = CGXJcmd.ExecuteReader()
            If CGXJDatareader Is Nothing Then Return New Collection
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

        On Error Resume Next

        With CGXJcmd    'command对象
            .CommandType = CommandType.Text
            .CommandText = "Select * From CGXJD WHERE [CGXJDID] = " & sCGXJDID
        End With

        If DB_Cn_Suss = True Then

            CGXJcmd = New OleDb.OleDbCommand(CGXJcmd.CommandText, DBConn.DBConnect)
            CGXJcmd.Parameters.Add("CGXJDID", OleDb.OleDbType.Char, 15, sCGXJDID)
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
            .CommandText = sStr
        End With

        If DB_Cn_Suss = True Then

            CGXJcmd = New OleDb.OleDbCommand(CGXJcmd.CommandText, DBConn.DBConnect)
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

        CGXJNRcmd.CommandText = "Select * from cgxjnr"

        If DB_Cn_Suss = True Then

            CGXJNRcmd = New OleDb.OleDbCommand(CGXJNRcmd.CommandText, DBConn.DBConnect)
            CGXJNRDatareader = CGXJNRcmd.ExecuteReader()
            If CGXJNRDatareader Is Nothing Then Return New Collection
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
            .CommandText = "Select * From CGXJnr WHERE [CGXJnrID] = " & sCGXJNRID
        End With

        If DB_Cn_Suss = True Then

            CGXJNRcmd = New OleDb.OleDbCommand(CGXJNRcmd.CommandText, DBConn.DBConnect)
            CGXJNRcmd.Parameters.Add("CGXJnrID", OleDb.OleDbType.Char, 15, sCGXJNRID)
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
            .CommandText = "Select * From CGXJnr WHERE [gldd] = '" & sGLDD & "'"
        End With

        If DB_Cn_Suss = True Then

            CGXJNRcmd = New OleDb.OleDbCommand(CGXJNRcmd.CommandText, DBConn.DBConnect)
            CGXJNRcmd.Parameters.Add("gldd", OleDb.OleDbType.Char, 15, sGLDD)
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

        Dim sSQL As String = "update cgxjd"
        sSQL = sSQL + " set "
        sSQL = sSQL + "Status = '" + sStatus + "'"
        sSQL = sSQL + ",Shr = '" + sSHR + "'"
        sSQL = sSQL + " WHERE cgxjdID = " + sCGXJDID

        Dim cmd As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("cgxjdID", OleDb.OleDbType.Char, 10, sCGXJDID)
            cmd.Parameters.Add("Status", OleDb.OleDbType.Char, 50, sStatus)
            cmd.Parameters.Add("Shr", OleDb.OleDbType.Char, 50, sSHR)
            cmd.ExecuteNonQuery()
            Dim myparameter As OleDb.OleDbParameter = Nothing
            cmd = Nothing
        End If
    End Sub

    '采购询价单作废回写
    Public Sub CGSQDZH(ByVal sBH As String, ByVal sStatus As String)

        Dim sSQL As String = "update cgsq"
        sSQL = sSQL + " set "
        sSQL = sSQL + "Status = '" + sStatus + "'"
        sSQL = sSQL + " WHERE bh = '" + sBH + "'"

        Dim cmd As New OleDb.OleDbCommand
        If DB_Cn_Suss Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQL
            cmd = New OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            cmd.Parameters.Add("bh", OleDb.OleDbType.Char, 30, sBH)
            cmd.Parameters.Add("Status", OleDb.OleDbType.Char, 50, sStatus)
            cmd.ExecuteNonQuery()
            Dim myparameter As OleDb.OleDbParameter = Nothing
            cmd = Nothing
        End If
    End Sub

#End Region

#End Region

End Class
