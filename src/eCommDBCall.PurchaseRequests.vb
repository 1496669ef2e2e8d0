#Region "Imports"
Option Explicit On
Imports System.Data.OleDb
#End Region

Partial Public Class eCommDBCall
    '标识有没有成功打开数据库连接

#Region "采购申请审核"

    '采购申请审核
    Public Sub CGSQSH(ByVal sCGSQID As String, ByVal sStatus As String)
        ' Status is spliced into the SQL as a quoted literal with each single quote doubled, so
        ' "a'b" becomes 'a''b', while the ID is left to the one ? placeholder. With sStatus "审核"
        ' the text reads: update cgsq set Status = '审核' WHERE cgsqID = ?, and such rows are the
        ' ones ShowCGSQSH later lists.
        Dim strCreateSQL As String
        strCreateSQL = "update cgsq"
        strCreateSQL = strCreateSQL + " set "
        strCreateSQL = strCreateSQL + "Status = '" & Replace(sStatus, "'", "''") & "'"
        strCreateSQL = strCreateSQL + " WHERE cgsqID = ?"
        Dim myCmd As OleDbCommand
        Dim sngparameter As OleDbParameter
        myCmd = New OleDbCommand
        ' Nothing runs unless DB_Cn_Suss is True. On False the sub returns quietly with no row
        ' changed. There is no On Error here, so a failing statement raises to the caller.
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = strCreateSQL
            ' The command is rebuilt on DBConn's shared connection, and only its text carries
            ' over. The CommandType set above is also the default for the new command, so dropping
            ' those lines changes nothing.
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            ' OleDb fills ? placeholders by position, not by name, so this single parameter
            ' supplies the ID in the WHERE clause. It is sent as Char with size 10.
            myCmd.Parameters.Add("cgsqID", OleDbType.Char, 10).Value = sCGSQID
            myCmd.ExecuteNonQuery()
            sngparameter = Nothing
            myCmd = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The update matches on bh rather than on cgsqID, and both values are quoted into the text, so
    ''' every cgsq row sharing that bh gets the new status in one statement.
    ''' </summary>
    Public Sub CGSQSH1(ByVal sBH As String, ByVal sStatus As String)
        Dim strCreateSQL As String
        strCreateSQL = "update cgsq"
        strCreateSQL = strCreateSQL + " set "
        strCreateSQL = strCreateSQL + "Status = '" & Replace(sStatus, "'", "''") & "'"
        strCreateSQL = strCreateSQL + " WHERE bh ='" & Replace(sBH, "'", "''") & "'"
        Dim myCmd As OleDbCommand
        Dim sngparameter As OleDbParameter
        myCmd = New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = strCreateSQL
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.Add("bh", OleDbType.Char, 20, sBH)
            myCmd.Parameters.Add("Status", OleDbType.Char, 50, sStatus)
            myCmd.ExecuteNonQuery()
            sngparameter = Nothing
            myCmd = Nothing
        End If
    End Sub
#End Region

#Region "采购申请"

    ''' <summary>
    ''' Each cgsq row becomes a CGSQ object, in reader order, in a 1-based Collection. There is no
    ''' On Error Resume Next, so a failing query throws to the caller. When DB_Cn_Suss is False the
    ''' result is never assigned and the function returns Nothing, not an empty collection.
    ''' </summary>
    Public Function ShowCGSQ() As Collection
        Dim CGSQ_Item As CGSQ
        Dim CGSQ_Col As Collection

        Dim myCmd As OleDbCommand
        Dim myDataReader As OleDbDataReader
        myCmd = New OleDbCommand
        CGSQ_Col = New Collection
        myCmd.CommandText = "Select * from cgsq"
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myDataReader = myCmd.ExecuteReader
            ' The Finally closes the reader even when reading or mapping a row throws. The
            ' exception still reaches the caller after the close.
            Try
            While myDataReader.Read
                CGSQ_Item = New CGSQ
                With CGSQ_Item
                    ' A DBNull column turns into an empty string through ToString before
                    ' CorrectStringSyntax sees it. The same column-to-code pairs recur in every
                    ' cgsq reader below, so keep them in step when one changes.
                    .ID = CorrectStringSyntax(myDataReader("cgsqID").ToString, 419)
                    .BH = CorrectStringSyntax(myDataReader("bh").ToString, 205)
                    .BM = CorrectStringSyntax(myDataReader("BM").ToString, 8)
                    .CK = CorrectStringSyntax(myDataReader("CK").ToString, 105)
                    .DateOn = CorrectStringSyntax(myDataReader("DateOn").ToString, 450)
                    .Descri = CorrectStringSyntax(myDataReader("Descri").ToString, 404)
                    .Employee = CorrectStringSyntax(myDataReader("Employee").ToString, 276)
                    .LX = CorrectStringSyntax(myDataReader("lx").ToString, 222)
                    .Status = CorrectStringSyntax(myDataReader("Status").ToString, 445)
                    CGSQ_Col.Add(CGSQ_Item)
                End With
            End While
            Finally
                myDataReader.Close()
            End Try
            CGSQ_Item = Nothing
            ShowCGSQ = CGSQ_Col
            CGSQ_Col = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Mapping is identical to ShowCGSQ, but only rows whose status is exactly 审核 are returned, the
    ''' value CGSQSH and CGSQSH1 can write. Rows with any other status, including an empty one, are
    ''' left out.
    ''' </summary>
    Public Function ShowCGSQSH() As Collection
        Dim CGSQ_Item As CGSQ
        Dim CGSQ_Col As Collection

        Dim myCmd As OleDbCommand
        Dim myDataReader As OleDbDataReader
        myCmd = New OleDbCommand
        ' From here any failing statement is skipped. If ExecuteReader fails, myDataReader keeps
        ' its initial Nothing and the check below hands back an empty collection instead of an
        ' exception.
        On Error Resume Next
        CGSQ_Col = New Collection
        myCmd.CommandText = "Select * from cgsq where status='审核'"

        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myDataReader = myCmd.ExecuteReader
            ' A failed query gives an empty Collection, while a False DB_Cn_Suss gives Nothing, so
            ' callers that loop over the result need to handle both.
            If myDataReader Is Nothing Then Return New Collection
            While myDataReader.Read
                CGSQ_Item = New CGSQ
                With CGSQ_Item
                    .ID = CorrectStringSyntax(myDataReader("cgsqID").ToString, 419)
                    .BH = CorrectStringSyntax(myDataReader("bh").ToString, 205)
                    .BM = CorrectStringSyntax(myDataReader("BM").ToString, 8)
                    .CK = CorrectStringSyntax(myDataReader("CK").ToString, 105)
                    .DateOn = CorrectStringSyntax(myDataReader("DateOn").ToString, 450)
                    .Descri = CorrectStringSyntax(myDataReader("Descri").ToString, 404)
                    .Employee = CorrectStringSyntax(myDataReader("Employee").ToString, 276)
                    .LX = CorrectStringSyntax(myDataReader("lx").ToString, 222)
                    .Status = CorrectStringSyntax(myDataReader("Status").ToString, 445)
                    CGSQ_Col.Add(CGSQ_Item)
                End With
            End While
            myDataReader.Close()
            CGSQ_Item = Nothing
            ShowCGSQSH = CGSQ_Col
            CGSQ_Col = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' sCGSQID has no declared type, so it arrives as Object and is bound to the ? placeholder as
    ''' Char with size 15. Every matching row is added, and an unknown ID gives an empty collection.
    ''' </summary>
    Public Function ShowCGSQByID(ByVal sCGSQID) As Collection
        Dim CGSQ_Item As CGSQ
        Dim CGSQ_Col As Collection
        Dim myConnect As New OleDbConnection
        Dim myCmd As OleDbCommand
        Dim myDataReader As OleDbDataReader
        myCmd = New OleDbCommand
        On Error Resume Next
        myCmd.CommandType = CommandType.Text
        myCmd.CommandText = "Select * From cgsq WHERE [cgsqID] = ?"
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.Add("cgsqID", OleDbType.Char, 15).Value = sCGSQID
            myDataReader = myCmd.ExecuteReader
            If myDataReader Is Nothing Then Return New Collection
            ' The collection is created only after the reader check, so the early return above
            ' uses a fresh empty one.
            CGSQ_Col = New Collection
            While myDataReader.Read
                CGSQ_Item = New CGSQ
                With CGSQ_Item
                    .ID = CorrectStringSyntax(myDataReader("cgsqID").ToString, 419)
                    .BH = CorrectStringSyntax(myDataReader("bh").ToString, 205)
                    .BM = CorrectStringSyntax(myDataReader("BM").ToString, 8)
                    .CK = CorrectStringSyntax(myDataReader("CK").ToString, 105)
                    .DateOn = CorrectStringSyntax(myDataReader("DateOn").ToString, 450)
                    .Descri = CorrectStringSyntax(myDataReader("Descri").ToString, 404)
                    .Employee = CorrectStringSyntax(myDataReader("Employee").ToString, 276)
                    .LX = CorrectStringSyntax(myDataReader("lx").ToString, 222)
                    .Status = CorrectStringSyntax(myDataReader("Status").ToString, 445)
                    CGSQ_Col.Add(CGSQ_Item)
                End With
            End While
            myDataReader.Close()
            CGSQ_Item = Nothing
            ShowCGSQByID = CGSQ_Col
            CGSQ_Col = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' sStr is the whole SQL text, so the caller supplies a complete query. Its rows need cgsqID,
    ''' bh, BM, CK, DateOn, Descri, Employee, lx and Status. Under On Error Resume Next a missing
    ''' column makes that assignment be skipped, and the property keeps its default.
    ''' </summary>
    Public Function ShowCGSQByWN(ByVal sStr) As Collection
        Dim CGSQ_Item As CGSQ
        Dim CGSQ_Col As Collection
        Dim myConnect As New OleDbConnection
        Dim myCmd As OleDbCommand
        Dim myDataReader As OleDbDataReader
        myCmd = New OleDbCommand
        On Error Resume Next
        myCmd.CommandType = CommandType.Text
        myCmd.CommandText = sStr
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.Add("str", OleDbType.Char, 215, sStr)
            myDataReader = myCmd.ExecuteReader
            If myDataReader Is Nothing Then Return New Collection
            CGSQ_Col = New Collection
            While myDataReader.Read
                CGSQ_Item = New CGSQ
                With CGSQ_Item
                    .ID = CorrectStringSyntax(myDataReader("cgsqID").ToString, 419)
                    .BH = CorrectStringSyntax(myDataReader("bh").ToString, 205)
                    .BM = CorrectStringSyntax(myDataReader("BM").ToString, 8)
                    .CK = CorrectStringSyntax(myDataReader("CK").ToString, 105)
                    .DateOn = CorrectStringSyntax(myDataReader("DateOn").ToString, 450)
                    .Descri = CorrectStringSyntax(myDataReader("Descri").ToString, 404)
                    .Employee = CorrectStringSyntax(myDataReader("Employee").ToString, 276)
                    .LX = CorrectStringSyntax(myDataReader("lx").ToString, 222)
                    .Status = CorrectStringSyntax(myDataReader("Status").ToString, 445)
                    CGSQ_Col.Add(CGSQ_Item)
                End With
            End While
            myDataReader.Close()
            CGSQ_Item = Nothing
            ShowCGSQByWN = CGSQ_Col
            CGSQ_Col = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Only the cgsq row with this ID is deleted. Rows in cgsqnr are not touched here, and
    ''' DeleteCGSQNRByBH is the method that removes those by bh.
    ''' </summary>
    Public Sub DeleteCGSQ(ByVal sCGSQID As String)
        Dim strCreateSQL As String
        strCreateSQL = "delete from cgsq"
        strCreateSQL = strCreateSQL & " WHERE CGSQID = ?"
        Dim myCmd As OleDbCommand
        Dim sngparameter As OleDbParameter
        myCmd = New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = strCreateSQL
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.Add("CGSQID", OleDbType.Char, 10).Value = sCGSQID
            myCmd.ExecuteNonQuery()
            sngparameter = Nothing
            myCmd = Nothing
        End If
    End Sub

    ''' <summary>
    ''' This delete matches on bh, so every cgsq row with that bh goes at once. Afterwards, cgsqnr
    ''' rows with the same bh still exist and still appear in ShowCGSQNR. They no longer come back
    ''' from ShowCGSQNRByBH, whose join needs a cgsq row with a matching bh.
    ''' </summary>
    Public Sub DeleteCGSQ1(ByVal sBH As String)
        Dim strCreateSQL As String
        strCreateSQL = "delete from cgsq"
        strCreateSQL = strCreateSQL & " WHERE BH ='" & Replace(sBH, "'", "''") & "'"
        Dim myCmd As OleDbCommand
        Dim sngparameter As OleDbParameter
        myCmd = New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = strCreateSQL
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.Add("BH", OleDbType.Char, 20, sBH)
            myCmd.ExecuteNonQuery()
            sngparameter = Nothing
            myCmd = Nothing
        End If
    End Sub
#End Region

#Region "采购申请内容"

    ''' <summary>
    ''' Declared without a return type, so it returns Object and the result is always Nothing. One
    ''' cgsqnr row is inserted under bh, with all seven values, sl included, written as quoted text.
    ''' cgsqnrID is not in the column list, so the table supplies it.
    ''' </summary>
    Public Function AddCGSQNR(ByVal sBH As String, ByVal sMC As String, ByVal sGuiG As String, ByVal sJLDW As String, ByVal sSL As String, ByVal sBM As String, ByVal sDescri As String)
        Dim strCreateSQL As String
        strCreateSQL = "insert into cgsqnr (bh,mc,guig,jldw,sl,bm,descri)"
        strCreateSQL += " values ("
        strCreateSQL += "'" & Replace(sBH, "'", "''") & "'"
        strCreateSQL += ",'" & Replace(sMC, "'", "''") & "'"
        strCreateSQL += ",'" & Replace(sGuiG, "'", "''") & "'"
        strCreateSQL += ",'" & Replace(sJLDW, "'", "''") & "'"
        strCreateSQL += ",'" & Replace(sSL, "'", "''") & "'"
        strCreateSQL += ",'" & Replace(sBM, "'", "''") & "'"
        strCreateSQL += ",'" & Replace(sDescri, "'", "''") & "'"
        strCreateSQL += ")"

        Dim myCmd As OleDbCommand
        Dim sngparameter As OleDbParameter
        myCmd = New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = strCreateSQL
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.Add("bh", OleDbType.Char, 10, sBH)
            myCmd.Parameters.Add("mc", OleDbType.Char, 50, sMC)
            myCmd.Parameters.Add("guig", OleDbType.Char, 30, sGuiG)
            myCmd.Parameters.Add("jldw", OleDbType.Char, 50, sJLDW)
            myCmd.Parameters.Add("sl", OleDbType.Char, 50, sSL)
            myCmd.Parameters.Add("bm", OleDbType.Char, 50, sBM)
            myCmd.Parameters.Add("descri", OleDbType.Char, 50, sDescri)
            myCmd.ExecuteNonQuery()
            sngparameter = Nothing
            myCmd = Nothing
        End If
    End Function

    ''' <summary>
    ''' Every column except bh is rewritten, so a row cannot be moved to another bh through this
    ''' method. Only cgsqnrID goes through the placeholder; the other values are quoted into the
    ''' text.
    ''' </summary>
    Public Sub ModifyCGSQNR(ByVal sCGSQNRID As String, ByVal sMC As String, ByVal sGuiG As String, ByVal sJLDW As String, ByVal sSL As String, ByVal sBM As String, ByVal sDescri As String)
        Dim strCreateSQL As String
        strCreateSQL = "update cgsqnr"
        strCreateSQL = strCreateSQL + " set "
        strCreateSQL = strCreateSQL + "mc = '" & Replace(sMC, "'", "''") & "'"
        strCreateSQL = strCreateSQL + ",guig = '" & Replace(sGuiG, "'", "''") & "'"
        strCreateSQL = strCreateSQL + ",jldw = '" & Replace(sJLDW, "'", "''") & "'"
        strCreateSQL = strCreateSQL + ",sl = '" & Replace(sSL, "'", "''") & "'"
        strCreateSQL = strCreateSQL + ",bm = '" & Replace(sBM, "'", "''") & "'"
        strCreateSQL = strCreateSQL + ",descri = '" & Replace(sDescri, "'", "''") & "'"
        strCreateSQL = strCreateSQL + " WHERE cgsqnrID = ?"
        Dim myCmd As OleDbCommand
        Dim sngparameter As OleDbParameter
        myCmd = New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = strCreateSQL
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.Add("cgsqnrID", OleDbType.Char, 10).Value = sCGSQNRID
            myCmd.ExecuteNonQuery()
            sngparameter = Nothing
            myCmd = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Each cgsqnr row becomes a CGSQNR object. As in ShowCGSQ, errors throw to the caller, the
    ''' Finally closes the reader, and a False DB_Cn_Suss yields Nothing.
    ''' </summary>
    Public Function ShowCGSQNR() As Collection
        Dim CGSQNR_Item As CGSQNR
        Dim CGSQNR_Col As Collection

        Dim myCmd As OleDbCommand
        Dim myDataReader As OleDbDataReader
        myCmd = New OleDbCommand
        CGSQNR_Col = New Collection
        Debug.Print("数据库连接不成功")
        myCmd.CommandText = "Select * from cgsqnr"
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myDataReader = myCmd.ExecuteReader
            Try
            While myDataReader.Read
                CGSQNR_Item = New CGSQNR
                With CGSQNR_Item
                    .ID = CorrectStringSyntax(myDataReader("cgsqnrID").ToString, 419)
                    .BH = CorrectStringSyntax(myDataReader("bh").ToString, 205)
                    .BM = CorrectStringSyntax(myDataReader("BM").ToString, 8)
                    .MC = CorrectStringSyntax(myDataReader("mc").ToString, 251)
                    .GuiG = CorrectStringSyntax(myDataReader("GuiG").ToString, 27)
                    .Descri = CorrectStringSyntax(myDataReader("Descri").ToString, 404)
                    .JLDW = CorrectStringSyntax(myDataReader("JLDW").ToString, 28)
                    .SL = CorrectStringSyntax(myDataReader("sl").ToString, 109)
                    CGSQNR_Col.Add(CGSQNR_Item)
                End With
            End While
            Finally
                myDataReader.Close()
            End Try
            CGSQNR_Item = Nothing
            ShowCGSQNR = CGSQNR_Col
            CGSQNR_Col = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' The ID goes to the ? placeholder as Char with size 15. On a failing query the function
    ''' returns an empty collection, and when DB_Cn_Suss is False it returns Nothing.
    ''' </summary>
    Public Function ShowCGSQNRByID(ByVal sCGSQNRID) As Collection
        Dim CGSQNR_Item As CGSQNR
        Dim CGSQNR_Col As Collection
        Dim myConnect As New OleDbConnection
        Dim myCmd As OleDbCommand
        Dim myDataReader As OleDbDataReader
        myCmd = New OleDbCommand
        On Error Resume Next
        myCmd.CommandType = CommandType.Text
        myCmd.CommandText = "Select * From cgsqnr WHERE [cgsqnrID] = ?"
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.Add("cgsqnrID", OleDbType.Char, 15).Value = sCGSQNRID
            myDataReader = myCmd.ExecuteReader
            If myDataReader Is Nothing Then Return New Collection
            CGSQNR_Col = New Collection
            While myDataReader.Read
                CGSQNR_Item = New CGSQNR
                With CGSQNR_Item
                    .ID = CorrectStringSyntax(myDataReader("cgsqnrID").ToString, 419)
                    .BH = CorrectStringSyntax(myDataReader("bh").ToString, 205)
                    .BM = CorrectStringSyntax(myDataReader("BM").ToString, 8)
                    .MC = CorrectStringSyntax(myDataReader("mc").ToString, 251)
                    .GuiG = CorrectStringSyntax(myDataReader("GuiG").ToString, 27)
                    .Descri = CorrectStringSyntax(myDataReader("Descri").ToString, 404)
                    .JLDW = CorrectStringSyntax(myDataReader("JLDW").ToString, 28)
                    .SL = CorrectStringSyntax(myDataReader("sl").ToString, 109)
                    CGSQNR_Col.Add(CGSQNR_Item)
                End With
            End While
            myDataReader.Close()
            CGSQNR_Item = Nothing
            ShowCGSQNRByID = CGSQNR_Col
            CGSQNR_Col = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Rows come from an inner join of cgsqnr and cgsq on bh, filtered to the given bh. A cgsqnr
    ''' row appears only if some cgsq row has that bh. If two cgsq rows share the bh, each cgsqnr
    ''' row appears twice: for example, 3 rows in cgsqnr and 2 in cgsq give 6 items.
    ''' </summary>
    Public Function ShowCGSQNRByBH(ByVal sBH) As Collection
        Dim CGSQNR_Item As CGSQNR
        Dim CGSQNR_Col As Collection
        Dim myConnect As New OleDbConnection
        Dim myCmd As OleDbCommand
        Dim myDataReader As OleDbDataReader
        myCmd = New OleDbCommand
        On Error Resume Next
        myCmd.CommandType = CommandType.Text
        ' Columns are prefixed with cgsqnr because the other joined table also has bm and descri.
        ' cgsqnrid exists only in cgsqnr, so it needs no prefix.
        myCmd.CommandText = "Select cgsqnrid,cgsqnr.bm,cgsqnr.mc,cgsqnr.guig,cgsqnr.descri,cgsqnr.jldw,cgsqnr.sl From cgsqnr,cgsq WHERE cgsqnr.bh = cgsq.bh and cgsqnr.bh='" & Replace(sBH, "'", "''") & "'"
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.Add("bh", OleDbType.Char, 15, sBH)
            myDataReader = myCmd.ExecuteReader
            If myDataReader Is Nothing Then Return New Collection
            CGSQNR_Col = New Collection
            While myDataReader.Read
                CGSQNR_Item = New CGSQNR
                With CGSQNR_Item
                    ' bh is not in the select list, so BH is never set on the items this lookup
                    ' returns.
                    .ID = CorrectStringSyntax(myDataReader("cgsqnrID").ToString, 419)
                    .BM = CorrectStringSyntax(myDataReader("BM").ToString, 8)
                    .MC = CorrectStringSyntax(myDataReader("mc").ToString, 251)
                    .GuiG = CorrectStringSyntax(myDataReader("GuiG").ToString, 27)
                    .Descri = CorrectStringSyntax(myDataReader("Descri").ToString, 404)
                    .JLDW = CorrectStringSyntax(myDataReader("JLDW").ToString, 28)
                    .SL = CorrectStringSyntax(myDataReader("sl").ToString, 109)
                    CGSQNR_Col.Add(CGSQNR_Item)
                End With
            End While
            myDataReader.Close()
            CGSQNR_Item = Nothing
            ShowCGSQNRByBH = CGSQNR_Col
            CGSQNR_Col = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' sStr is the full query text. Its rows need cgsqnrID, BM, mc, GuiG, Descri, JLDW and sl. bh
    ''' is not read even when the query returns it, so BH stays unset, as in ShowCGSQNRByBH.
    ''' </summary>
    Public Function ShowCGSQNRByWN(ByVal sStr) As Collection
        Dim CGSQNR_Item As CGSQNR
        Dim CGSQNR_Col As Collection
        Dim myConnect As New OleDbConnection
        Dim myCmd As OleDbCommand
        Dim myDataReader As OleDbDataReader
        myCmd = New OleDbCommand
        On Error Resume Next
        myCmd.CommandType = CommandType.Text
        myCmd.CommandText = sStr
        If DB_Cn_Suss = True Then
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.Add("str", OleDbType.Char, 215, sStr)
            myDataReader = myCmd.ExecuteReader
            If myDataReader Is Nothing Then Return New Collection
            CGSQNR_Col = New Collection
            While myDataReader.Read
                CGSQNR_Item = New CGSQNR
                With CGSQNR_Item
                    .ID = CorrectStringSyntax(myDataReader("cgsqnrID").ToString, 419)
                    .BM = CorrectStringSyntax(myDataReader("BM").ToString, 8)
                    .MC = CorrectStringSyntax(myDataReader("mc").ToString, 251)
                    .GuiG = CorrectStringSyntax(myDataReader("GuiG").ToString, 27)
                    .Descri = CorrectStringSyntax(myDataReader("Descri").ToString, 404)
                    .JLDW = CorrectStringSyntax(myDataReader("JLDW").ToString, 28)
                    .SL = CorrectStringSyntax(myDataReader("sl").ToString, 109)
                    CGSQNR_Col.Add(CGSQNR_Item)
                End With
            End While
            myDataReader.Close()
            CGSQNR_Item = Nothing
            ShowCGSQNRByWN = CGSQNR_Col
            CGSQNR_Col = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' One cgsqnr row is removed by its ID, bound through the placeholder as Char with size 10. An
    ''' ID that matches nothing deletes nothing and raises no error.
    ''' </summary>
    Public Sub DeleteCGSQNR(ByVal sCGSQNRID As String)
        Dim strCreateSQL As String
        strCreateSQL = "delete  from cgsqnr"
        strCreateSQL = strCreateSQL & " WHERE CGSQnrID = ?"
        Dim myCmd As OleDbCommand
        Dim sngparameter As OleDbParameter
        myCmd = New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = strCreateSQL
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.Add("CGSQnrID", OleDbType.Char, 10).Value = sCGSQNRID
            myCmd.ExecuteNonQuery()
            sngparameter = Nothing
            myCmd = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Every cgsqnr row with this bh is removed. Run with DeleteCGSQ1 on the same bh, it clears
    ''' both tables for that bh; the two statements do not depend on each other's order.
    ''' </summary>
    Public Sub DeleteCGSQNRByBH(ByVal sBH As String)
        Dim strCreateSQL As String
        strCreateSQL = "delete  from cgsqnr"
        strCreateSQL = strCreateSQL & " WHERE bh ='" & Replace(sBH, "'", "''") & "'"
        Dim myCmd As OleDbCommand
        Dim sngparameter As OleDbParameter
        myCmd = New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = strCreateSQL
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            myCmd.Parameters.Add("bh", OleDbType.Char, 15, sBH)
            myCmd.ExecuteNonQuery()
            sngparameter = Nothing
            myCmd = Nothing
        End If
    End Sub
#End Region

#Region "采购询价内容"

    ''' <summary>
    ''' Declared without a return type, so the result is always Nothing. Eight values are quoted
    ''' into the text, while price is the only ? placeholder and is bound by the single parameter
    ''' added below.
    ''' </summary>
    Public Function AddCGXJNR(ByVal sBH As String, ByVal sMC As String, ByVal sBM As String, ByVal sGuiG As String, ByVal sPrice As String, ByVal sShuiL As String, ByVal sJLDW As String, ByVal sGYS As String, ByVal sGLDD As String)
        Dim strCreateSQL As String
        strCreateSQL = "insert into cgxjnr (bh,mc,bm,guig,price,shuil,jldw,gys,gldd)"
        strCreateSQL += " values ("
        strCreateSQL += "'" & Replace(sBH, "'", "''") & "'"
        strCreateSQL += ",'" & Replace(sMC, "'", "''") & "'"
        strCreateSQL += ",'" & Replace(sBM, "'", "''") & "'"
        strCreateSQL += ",'" & Replace(sGuiG, "'", "''") & "'"
        strCreateSQL += ",?"
        strCreateSQL += ",'" & Replace(sShuiL, "'", "''") & "'"
        strCreateSQL += ",'" & Replace(sJLDW, "'", "''") & "'"
        strCreateSQL += ",'" & Replace(sGYS, "'", "''") & "'"
        strCreateSQL += ",'" & Replace(sGLDD, "'", "''") & "'"
        strCreateSQL += ")"
        ' The printed text still shows ? where the price goes, because the value is bound only
        ' when the command runs. Debug.Print writes only in builds with DEBUG defined.
        Debug.Print(strCreateSQL)
        Dim myCmd As OleDbCommand
        Dim sngparameter As OleDbParameter
        myCmd = New OleDbCommand
        If DB_Cn_Suss = True Then
            myCmd.CommandType = CommandType.Text
            myCmd.CommandText = strCreateSQL
            myCmd = New OleDbCommand(myCmd.CommandText, DBConn.DBConnect)
            ' The price string is sent as Char with size 50, so it reaches the database as text,
            ' the same form as the quoted columns around it.
            myCmd.Parameters.Add("Price", OleDbType.Char, 50).Value = sPrice
            myCmd.ExecuteNonQuery()
            sngparameter = Nothing
            myCmd = Nothing
        End If
    End Function

#End Region

End Class
