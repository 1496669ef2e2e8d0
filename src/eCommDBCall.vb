Option Strict Off
Option Explicit On

Imports System.Data.OleDb


<System.Runtime.InteropServices.ProgId("eCommDBCall_NET.eCommDBCall")>
Partial Public Class eCommDBCall
    ''' <summary>
    ''' Connection wrapper shared by every method in the class. Each query or command is bound to
    ''' DBConn.DBConnect. ShowBZ and ShowCGLX close it through DBConnClose after reading, and ShowBM
    ''' closes and disposes DBConnect directly.
    ''' </summary>
    Private DBConn As ConnectDB
    ''' <summary>
    ''' Gate checked by every public method before it touches DBConn. When it is not True, the Add
    ''' and Delete methods run no SQL, and the Show functions return Nothing instead of an empty
    ''' Collection, so callers must allow for both.
    ''' </summary>
    Private DB_Cn_Suss As Boolean

    ''' <summary>
    ''' Inserts one row into bz with only its mc column filled. No return type is declared and no
    ''' result is assigned, so under Option Strict Off the function returns Nothing as Object.
    ''' Success cannot be read from the return value, and database errors surface as exceptions from
    ''' ExecuteNonQuery because no error handling is set.
    ''' </summary>
    Public Function AddBZ(ByVal sMC As String)
        Dim sSQLStr As String, cmd As System.Data.OleDb.OleDbCommand, myParam As OleDbParameter
        ' The pieces join to "insert into bz (mc) values (?)". The ? is an OLE DB positional
        ' placeholder, filled by the single parameter added below.
        sSQLStr = "insert into bz (mc)"
        sSQLStr = sSQLStr & " values ("
        sSQLStr = sSQLStr & "?"
        sSQLStr = sSQLStr & ")"
        ' This first command only carries the SQL text. Inside the If it is replaced by a new
        ' command built from that text and bound to the shared connection, so the CommandType set
        ' on it below is not carried over. A new OleDbCommand starts as Text anyway.
        cmd = New System.Data.OleDb.OleDbCommand
        If DB_Cn_Suss = True Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQLStr
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            ' OLE DB binds parameters by position, so the name "mc" is only a label. If() turns a
            ' Nothing argument into "", so a missing name is stored as an empty string.
            cmd.Parameters.AddWithValue("mc", If(sMC, ""))
            cmd.ExecuteNonQuery()

            myParam = Nothing
            cmd = Nothing
        End If

    End Function
    ''' <summary>
    ''' Same insert pattern as AddBZ, aimed at the cglx table. The one ? receives sMC, or "" when
    ''' sMC is Nothing.
    ''' </summary>
    Public Function AddCGLX(ByVal sMC As String)
        Dim sSQLStr As String, cmd As System.Data.OleDb.OleDbCommand, myParam As OleDbParameter
        sSQLStr = "insert into cglx (mc)"
        sSQLStr = sSQLStr & " values ("
        sSQLStr = sSQLStr & "?"
        sSQLStr = sSQLStr & ")"
        cmd = New System.Data.OleDb.OleDbCommand
        If DB_Cn_Suss = True Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQLStr
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)

            cmd.Parameters.AddWithValue("mc", If(sMC, ""))
            cmd.ExecuteNonQuery()

            myParam = Nothing
            cmd = Nothing
        End If

    End Function
    ''' <summary>
    ''' Same insert pattern as AddBZ, aimed at the thfs table, with one positional parameter for mc.
    ''' </summary>
    Public Function AddTHFS(ByVal sMC As String)
        Dim sSQLStr As String, cmd As System.Data.OleDb.OleDbCommand, myParam As OleDbParameter
        sSQLStr = "insert into thfs (mc)"
        sSQLStr = sSQLStr & " values ("
        sSQLStr = sSQLStr & "?"
        sSQLStr = sSQLStr & ")"
        cmd = New System.Data.OleDb.OleDbCommand
        If DB_Cn_Suss = True Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQLStr
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)

            cmd.Parameters.AddWithValue("mc", If(sMC, ""))
            cmd.ExecuteNonQuery()

            myParam = Nothing
            cmd = Nothing
        End If

    End Function
    ''' <summary>
    ''' Same insert pattern as AddBZ, aimed at the THYY table. ShowTHYY reads the rows back from
    ''' thyy.
    ''' </summary>
    Public Function AddTHYY(ByVal sMC As String)
        Dim sSQLStr As String, cmd As System.Data.OleDb.OleDbCommand, myParam As OleDbParameter
        sSQLStr = "insert into THYY (mc)"
        sSQLStr = sSQLStr & " values ("
        sSQLStr = sSQLStr & "?"
        sSQLStr = sSQLStr & ")"
        cmd = New System.Data.OleDb.OleDbCommand
        If DB_Cn_Suss = True Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQLStr
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)

            cmd.Parameters.AddWithValue("mc", If(sMC, ""))
            cmd.ExecuteNonQuery()

            myParam = Nothing
            cmd = Nothing
        End If

    End Function
    ''' <summary>
    ''' Deletes every bz row whose mc equals the argument. If names repeat, all copies go at once,
    ''' and no match is not an error. A Nothing argument becomes "", which matches rows with an
    ''' empty mc but not rows where mc is NULL, because NULL = '' is not true in SQL.
    ''' </summary>
    Public Sub DeleteBZ(ByVal sMC As String)
        Dim sSQLStr As String, cmd As System.Data.OleDb.OleDbCommand, myParam As OleDbParameter
        sSQLStr = "delete  from bz"
        sSQLStr = sSQLStr & " WHERE mc = ?"
        cmd = New System.Data.OleDb.OleDbCommand
        If DB_Cn_Suss = True Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQLStr
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)

            cmd.Parameters.AddWithValue("mc", If(sMC, ""))
            cmd.ExecuteNonQuery()

            myParam = Nothing
            cmd = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Same delete pattern as DeleteBZ for the CGLX table. All rows with an equal mc are removed in
    ''' one statement.
    ''' </summary>
    Public Sub DeleteCGLX(ByVal sMC As String)
        Dim sSQLStr As String, cmd As System.Data.OleDb.OleDbCommand, myParam As OleDbParameter
        sSQLStr = "delete  from CGLX"
        sSQLStr = sSQLStr & " WHERE mc = ?"
        cmd = New System.Data.OleDb.OleDbCommand
        If DB_Cn_Suss = True Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQLStr
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)

            cmd.Parameters.AddWithValue("mc", If(sMC, ""))
            cmd.ExecuteNonQuery()

            myParam = Nothing
            cmd = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Same delete pattern as DeleteBZ for the THFS table. The mc value is bound positionally to
    ''' the single ?.
    ''' </summary>
    Public Sub DeleteTHFS(ByVal sMC As String)
        Dim sSQLStr As String, cmd As System.Data.OleDb.OleDbCommand, myParam As OleDbParameter
        sSQLStr = "delete  from THFS"
        sSQLStr = sSQLStr & " WHERE mc = ?"
        cmd = New System.Data.OleDb.OleDbCommand
        If DB_Cn_Suss = True Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQLStr
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)

            cmd.Parameters.AddWithValue("mc", If(sMC, ""))
            cmd.ExecuteNonQuery()
            myParam = Nothing
            cmd = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Same delete pattern as DeleteBZ for the THYY table. Zero matching rows leaves the table
    ''' unchanged and raises nothing.
    ''' </summary>
    Public Sub DeleteTHYY(ByVal sMC As String)
        Dim sSQLStr As String, cmd As System.Data.OleDb.OleDbCommand, myParam As OleDbParameter
        sSQLStr = "delete  from THYY"
        sSQLStr = sSQLStr & " WHERE mc = ?"
        cmd = New System.Data.OleDb.OleDbCommand
        If DB_Cn_Suss = True Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQLStr
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)

            cmd.Parameters.AddWithValue("mc", If(sMC, ""))
            cmd.ExecuteNonQuery()

            myParam = Nothing
            cmd = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Same insert pattern as AddBZ for the zffs table. DeleteZFFS and ShowZFFS work on the same
    ''' table.
    ''' </summary>
    Public Function AddZFFS(ByVal sMC As String)
        Dim sSQLStr As String, cmd As System.Data.OleDb.OleDbCommand, myParam As OleDbParameter
        sSQLStr = "insert into zffs (mc)"
        sSQLStr = sSQLStr & " values ("
        sSQLStr = sSQLStr & "?"
        sSQLStr = sSQLStr & ")"
        cmd = New System.Data.OleDb.OleDbCommand
        If DB_Cn_Suss = True Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQLStr
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)

            cmd.Parameters.AddWithValue("mc", If(sMC, ""))
            cmd.ExecuteNonQuery()

            myParam = Nothing
            cmd = Nothing
        End If

    End Function
    ''' <summary>
    ''' Same delete pattern as DeleteBZ for the zffs table, matching on mc.
    ''' </summary>
    Public Sub DeleteZFFS(ByVal sMC As String)
        Dim sSQLStr As String, cmd As System.Data.OleDb.OleDbCommand, myParam As OleDbParameter
        sSQLStr = "delete  from zffs"
        sSQLStr = sSQLStr & " WHERE mc = ?"
        cmd = New System.Data.OleDb.OleDbCommand
        If DB_Cn_Suss = True Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQLStr
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)

            cmd.Parameters.AddWithValue("mc", If(sMC, ""))
            cmd.ExecuteNonQuery()

            myParam = Nothing
            cmd = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Same insert pattern as AddBZ for the ck table. ShowCK reads these rows back. No delete
    ''' method for ck appears in this class.
    ''' </summary>
    Public Function AddCK(ByVal sMC As String)
        Dim sSQLStr As String, cmd As System.Data.OleDb.OleDbCommand, myParam As OleDbParameter
        sSQLStr = "insert into ck (mc)"
        sSQLStr = sSQLStr & " values ("
        sSQLStr = sSQLStr & "?"
        sSQLStr = sSQLStr & ")"
        cmd = New System.Data.OleDb.OleDbCommand
        If DB_Cn_Suss = True Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQLStr
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)

            cmd.Parameters.AddWithValue("mc", If(sMC, ""))
            cmd.ExecuteNonQuery()

            myParam = Nothing
            cmd = Nothing
        End If

    End Function
    ''' <summary>
    ''' Reads every row of bz into a 1-based VB Collection of BZ objects. An empty table yields an
    ''' empty Collection, while a False DB_Cn_Suss yields Nothing. After reading, the shared
    ''' connection is closed through DBConn.DBConnClose, which the later Show functions do not do.
    ''' </summary>
    Public Function ShowBZ() As Collection
        Dim rs As System.Data.OleDb.OleDbDataReader, cmd As New System.Data.OleDb.OleDbCommand
        Dim oClients As Collection, oClient As BZ
        ' Errors do not jump out here. Each failing statement is skipped and recorded in Err,
        ' which is why Err.Number is checked right after ExecuteReader.
        On Error Resume Next
        oClients = New Collection
        cmd.CommandText = "Select * from bz"
        If DB_Cn_Suss = True Then
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            rs = cmd.ExecuteReader()
            ' A failed query is turned back into a real exception, with the handler switched off
            ' first so the Throw is not swallowed. On Error Resume Next is not restored after this
            ' point, so a failure later in the loop moves on to the next statement instead of
            ' stopping the function.
            If Err.Number <> 0 Then
                Dim ex As Exception = Err.GetException()
                On Error GoTo 0
                Throw ex
            End If
            'Loop through all the records and build a
            'collection of class objects

            'fill a client object with data
            Do While rs.Read()
                ' Column values are read by name, so renaming bzID or mc in the table breaks this
                ' mapping. ToString turns DBNull into "". Each value then passes through
                ' CorrectStringSyntax with its own numeric argument before being stored on the
                ' object.
                oClient = New BZ
                oClient.ID = CorrectStringSyntax(rs.Item("bzID").ToString, 419)
                oClient.MC = CorrectStringSyntax(rs.Item("mc").ToString, 251)
                'add the client object to the collection
                oClients.Add(oClient)
            Loop

            'Close out the table
            DBConn.DBConnClose()
            oClient = Nothing

            'return the collection
            ShowBZ = oClients
            ' The function result already holds the collection reference, so clearing the local
            ' variable does not empty what the caller receives.
            oClients = Nothing
        Else
        End If

    End Function
    ''' <summary>
    ''' Same flow as ShowBZ for the cglx table: cglxID and mc become a Collection of CGLX objects,
    ''' and the shared connection is closed through DBConnClose after the loop.
    ''' </summary>
    Public Function ShowCGLX() As Collection
        Dim rs As System.Data.OleDb.OleDbDataReader, cmd As New System.Data.OleDb.OleDbCommand
        Dim oClients As Collection, oClient As CGLX
        On Error Resume Next
        oClients = New Collection
        cmd.CommandText = "Select * from cglx"
        If DB_Cn_Suss = True Then
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            rs = cmd.ExecuteReader()
            If Err.Number <> 0 Then
                Dim ex As Exception = Err.GetException()
                On Error GoTo 0
                Throw ex
            End If
            'Loop through all the records and build a
            'collection of class objects

            'fill a client object with data
            Do While rs.Read()
                ' One new CGLX per row. The id column here is cglxID, not a generic ID column.
                oClient = New CGLX
                oClient.ID = CorrectStringSyntax(rs.Item("cglxID").ToString, 419)
                oClient.MC = CorrectStringSyntax(rs.Item("mc").ToString, 251)
                'add the client object to the collection
                oClients.Add(oClient)
            Loop

            'Close out the table
            DBConn.DBConnClose()
            oClient = Nothing

            'return the collection
            ShowCGLX = oClients
            oClients = Nothing
        Else
        End If

    End Function
    ''' <summary>
    ''' Same flow as ShowBZ for thfs, except that only the reader is closed afterwards. DBConn's
    ''' connection is left as it was.
    ''' </summary>
    Public Function ShowTHFS() As Collection
        Dim rs As System.Data.OleDb.OleDbDataReader, cmd As New System.Data.OleDb.OleDbCommand
        Dim oClients As Collection, oClient As THFS
        On Error Resume Next
        oClients = New Collection
        cmd.CommandText = "Select * from thfs"
        If DB_Cn_Suss = True Then
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            rs = cmd.ExecuteReader()
            If Err.Number <> 0 Then
                Dim ex As Exception = Err.GetException()
                On Error GoTo 0
                Throw ex
            End If
            'Loop through all the records and build a
            'collection of class objects

            'fill a client object with data
            Do While rs.Read()
                oClient = New THFS
                oClient.ID = CorrectStringSyntax(rs.Item("thfsID").ToString, 419)
                oClient.MC = CorrectStringSyntax(rs.Item("mc").ToString, 251)
                'add the client object to the collection
                oClients.Add(oClient)
            Loop
            ' Closing the reader releases the connection for the next command. OLE DB allows only
            ' one open reader per connection.
            rs.Close()

            oClient = Nothing

            'return the collection
            ShowTHFS = oClients
            oClients = Nothing
        Else
        End If

    End Function
    ''' <summary>
    ''' Same flow as ShowTHFS for thyy: thyyID and mc become THYY objects, and only the reader is
    ''' closed.
    ''' </summary>
    Public Function ShowTHYY() As Collection
        Dim rs As System.Data.OleDb.OleDbDataReader, cmd As New System.Data.OleDb.OleDbCommand
        Dim oClients As Collection, oClient As THYY
        On Error Resume Next
        oClients = New Collection
        cmd.CommandText = "Select * from thyy"
        If DB_Cn_Suss = True Then
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            rs = cmd.ExecuteReader()
            If Err.Number <> 0 Then
                Dim ex As Exception = Err.GetException()
                On Error GoTo 0
                Throw ex
            End If
            'Loop through all the records and build a
            'collection of class objects

            'fill a client object with data
            Do While rs.Read()
                ' thyyID and mc are the only columns copied, even though the query selects all
                ' columns.
                oClient = New THYY
                oClient.ID = CorrectStringSyntax(rs.Item("thyyID").ToString, 419)
                oClient.MC = CorrectStringSyntax(rs.Item("mc").ToString, 251)
                'add the client object to the collection
                oClients.Add(oClient)
            Loop
            rs.Close()

            oClient = Nothing

            'return the collection
            ShowTHYY = oClients
            oClients = Nothing
        Else
        End If

    End Function
    ''' <summary>
    ''' Same flow as ShowTHFS for the ck table, producing CK objects keyed by ckID.
    ''' </summary>
    Public Function ShowCK() As Collection
        Dim rs As System.Data.OleDb.OleDbDataReader, cmd As New System.Data.OleDb.OleDbCommand
        Dim oClients As Collection, oClient As CK
        On Error Resume Next
        oClients = New Collection
        cmd.CommandText = "Select * from ck"
        If DB_Cn_Suss = True Then
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            rs = cmd.ExecuteReader()
            If Err.Number <> 0 Then
                Dim ex As Exception = Err.GetException()
                On Error GoTo 0
                Throw ex
            End If
            'Loop through all the records and build a
            'collection of class objects

            'fill a client object with data
            Do While rs.Read()
                oClient = New CK
                oClient.ID = CorrectStringSyntax(rs.Item("ckID").ToString, 419)
                oClient.MC = CorrectStringSyntax(rs.Item("mc").ToString, 251)
                'add the client object to the collection
                oClients.Add(oClient)
            Loop
            ' The reader is closed but the connection is not, so the caller may issue further
            ' commands on DBConn.
            rs.Close()

            oClient = Nothing

            'return the collection
            ShowCK = oClients
            oClients = Nothing
        Else
        End If

    End Function
    ''' <summary>
    ''' Same flow as ShowTHFS for zffs, producing ZFFS objects from zffsID and mc.
    ''' </summary>
    Public Function ShowZFFS() As Collection
        Dim rs As System.Data.OleDb.OleDbDataReader, cmd As New System.Data.OleDb.OleDbCommand
        Dim oClients As Collection, oClient As ZFFS
        On Error Resume Next
        oClients = New Collection
        cmd.CommandText = "Select * from zffs"
        If DB_Cn_Suss = True Then
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            rs = cmd.ExecuteReader()
            If Err.Number <> 0 Then
                Dim ex As Exception = Err.GetException()
                On Error GoTo 0
                Throw ex
            End If
            'Loop through all the records and build a
            'collection of class objects

            'fill a client object with data
            Do While rs.Read()
                oClient = New ZFFS
                oClient.ID = CorrectStringSyntax(rs.Item("zffsID").ToString, 419)
                oClient.MC = CorrectStringSyntax(rs.Item("mc").ToString, 251)
                'add the client object to the collection
                oClients.Add(oClient)
            Loop
            rs.Close()

            oClient = Nothing

            'return the collection
            ShowZFFS = oClients
            oClients = Nothing
        Else
        End If

    End Function
    ''' <summary>
    ''' Reads all bm rows into BM objects. Unlike the other Show functions, there is no On Error
    ''' here, so a failing ExecuteReader throws straight to the caller before the Try is entered.
    ''' Once reading starts, the Finally block closes the reader and the shared connection even if
    ''' the loop throws.
    ''' </summary>
    Public Function ShowBM() As Collection
        Dim rs As OleDbDataReader, cmd As New System.Data.OleDb.OleDbCommand
        Dim oClients As Collection, oClient As BM

        oClients = New Collection
        cmd.CommandText = "Select * from bm"
        If DB_Cn_Suss = True Then
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            rs = cmd.ExecuteReader

            'Loop through all the records and build a 
            'collection of class objects
            Try
                'fill a client object with data
                Do While rs.Read()
                    oClient = New BM
                    ' Five columns map to five properties: bmID, bh, mc, fzr and Phone. ShowBMByID
                    ' repeats this same mapping, so a column change must be made in both places.
                    oClient.ID = CorrectStringSyntax(rs.Item("bmID").ToString, 419)
                    oClient.BH = CorrectStringSyntax(rs.Item("bh").ToString, 205)
                    oClient.MC = CorrectStringSyntax(rs.Item("mc").ToString, 251)
                    oClient.FZR = CorrectStringSyntax(rs.Item("fzr").ToString, 470)
                    oClient.Phone = CorrectStringSyntax(rs.Item("Phone").ToString, 426)
                    'add the client object to the collection
                    oClients.Add(oClient)
                Loop
                oClient = Nothing
                ' The result is assigned inside the Try, so if the loop throws, the exception
                ' propagates and no collection is returned.
                ShowBM = oClients
                oClients = Nothing
            Finally
                ' The reader is closed before the connection it depends on. After this block the
                ' shared DBConn.DBConnect has been closed and disposed.
                rs.Close()
                cmd = Nothing
                DBConn.DBConnect.Close()
                If DBConn.DBConnect IsNot Nothing Then
                    DBConn.DBConnect.Dispose()
                End If
            End Try
        Else
        End If

    End Function
    ''' <summary>
    ''' Returns the bm rows whose bmID equals the given Short, normally zero or one. Short limits
    ''' the id to -32768 through 32767, and larger values fail at the caller's conversion before
    ''' this runs. A False DB_Cn_Suss returns Nothing.
    ''' </summary>
    Public Function ShowBMByID(ByVal sBMID As Short) As Collection
        Dim oConnectionBMs As New OleDbConnection, rsBM As OleDbDataReader, cmdBM As New System.Data.OleDb.OleDbCommand
        Dim oClients As Collection, oClient As BM
        On Error Resume Next
        cmdBM.CommandType = CommandType.Text
        ' The id is written into the SQL text itself. For example, sBMID = 12 gives "Select * From
        ' bm WHERE [bmID] = 12", and because the value is a Short only digits and a sign can
        ' appear.
        cmdBM.CommandText = "Select * From bm WHERE [bmID] = " & sBMID
        If DB_Cn_Suss = True Then
            cmdBM = New System.Data.OleDb.OleDbCommand(cmdBM.CommandText, DBConn.DBConnect)
            cmdBM.Parameters.Add("bmID", OleDbType.Char, 15, sBMID)
            rsBM = cmdBM.ExecuteReader()
            If Err.Number <> 0 Then
                Dim ex As Exception = Err.GetException()
                On Error GoTo 0
                Throw ex
            End If
            'Loop through all the records and build a
            'collection of class objects
            oClients = New Collection

            'fill a client object with data
            Do While rsBM.Read()
                ' Same five-column mapping as ShowBM, applied to the filtered rows.
                oClient = New BM
                oClient.ID = CorrectStringSyntax(rsBM.Item("bmID").ToString, 419)
                oClient.BH = CorrectStringSyntax(rsBM.Item("bh").ToString, 205)
                oClient.MC = CorrectStringSyntax(rsBM.Item("mc").ToString, 251)
                oClient.FZR = CorrectStringSyntax(rsBM.Item("fzr").ToString, 470)
                oClient.Phone = CorrectStringSyntax(rsBM.Item("Phone").ToString, 426)
                'add the client object to the collection
                oClients.Add(oClient)
            Loop

            ' Only the reader is closed here. The shared connection stays open, unlike in ShowBM.
            rsBM.Close()
            oClient = Nothing
            ShowBMByID = oClients
            oClients = Nothing
        Else
        End If
    End Function

    ''' <summary>
    ''' Inserts one bm row. The argument order (bh, mc, phone, fzr) differs from the
    ''' constructor-style order callers might expect, so check the call sites. Each Nothing argument
    ''' is stored as "", and no result is returned.
    ''' </summary>
    Public Function AddBM(ByVal sBH As String, ByVal sMC As String, ByVal sPhone As String, ByVal sFZR As String)
        Dim sSQLStr As String, cmd As System.Data.OleDb.OleDbCommand, myParam As OleDbParameter
        ' The column list fixes the order bh, mc, Phone, fzr. The four ? markers are filled in
        ' that order.
        sSQLStr = "insert into bm (bh,mc,Phone,fzr)"
        sSQLStr = sSQLStr & " values ("
        sSQLStr = sSQLStr & "?"
        sSQLStr = sSQLStr & ",?"
        sSQLStr = sSQLStr & ",?"
        sSQLStr = sSQLStr & ",?"
        sSQLStr = sSQLStr & ")"
        cmd = New System.Data.OleDb.OleDbCommand
        If DB_Cn_Suss = True Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQLStr
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)

            ' OLE DB ignores these names and binds by position. Reordering these four lines
            ' without also reordering the column list would write values into the wrong columns.
            cmd.Parameters.AddWithValue("bh", If(sBH, ""))
            cmd.Parameters.AddWithValue("mc", If(sMC, ""))
            cmd.Parameters.AddWithValue("Phone", If(sPhone, ""))
            cmd.Parameters.AddWithValue("fzr", If(sFZR, ""))
            cmd.ExecuteNonQuery()

            myParam = Nothing
            cmd = Nothing
        End If

    End Function

    ''' <summary>
    ''' Updates the bh, mc, Phone and fzr columns of the bm row with the given id. A non-matching id
    ''' changes no rows and raises no error.
    ''' </summary>
    Public Sub ModifyBM(ByVal sBMID As String, ByVal sBH As String, ByVal sMC As String, ByVal sPhone As String, ByVal sFZR As String)
        Dim sSQLStr As String, cmd As System.Data.OleDb.OleDbCommand, myParam As OleDbParameter
        sSQLStr = "update bm"
        sSQLStr = sSQLStr & " set "
        sSQLStr = sSQLStr & "bh = ?"
        sSQLStr = sSQLStr & ",mc = ?"
        sSQLStr = sSQLStr & ",Phone = ?"
        sSQLStr = sSQLStr & ",fzr = ?"
        ' The id placeholder comes last, so its parameter must also be added last.
        sSQLStr = sSQLStr & " WHERE bmID = ?"
        cmd = New System.Data.OleDb.OleDbCommand
        If DB_Cn_Suss = True Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sSQLStr
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)

            cmd.Parameters.AddWithValue("bh", If(sBH, ""))
            cmd.Parameters.AddWithValue("mc", If(sMC, ""))
            cmd.Parameters.AddWithValue("Phone", If(sPhone, ""))
            cmd.Parameters.AddWithValue("fzr", If(sFZR, ""))
            ' CInt turns the text id into an Integer before binding. For example, "12" becomes 12,
            ' while a non-numeric string such as "" throws InvalidCastException before any SQL
            ' runs.
            cmd.Parameters.AddWithValue("bmID", CInt(sBMID))
            cmd.ExecuteNonQuery()

            myParam = Nothing
            cmd = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Reads every Employee row into Employee objects. It follows the ShowTHFS pattern: On Error
    ''' Resume Next, a rethrow if ExecuteReader fails, and closing only the reader.
    ''' </summary>
    Public Function ShowEmployee() As Collection
        Dim rs As System.Data.OleDb.OleDbDataReader, cmd As New System.Data.OleDb.OleDbCommand
        Dim oClients As Collection, oClient As Employee
        On Error Resume Next
        oClients = New Collection
        cmd.CommandText = "Select * from Employee"
        If DB_Cn_Suss = True Then
            cmd = New System.Data.OleDb.OleDbCommand(cmd.CommandText, DBConn.DBConnect)
            rs = cmd.ExecuteReader()
            If Err.Number <> 0 Then
                Dim ex As Exception = Err.GetException()
                On Error GoTo 0
                Throw ex
            End If
            'Loop through all the records and build a
            'collection of class objects

            'fill a client object with data
            Do While rs.Read()
                ' Seventeen columns are copied by name, each through CorrectStringSyntax with its
                ' own numeric argument. ShowEmployeeByID and ShowEmployeeByWN repeat this exact
                ' list, so a schema change must be mirrored in all three.
                oClient = New Employee
                oClient.ID = CorrectStringSyntax(rs.Item("EmployeeID").ToString, 419)
                oClient.EmployeeName = CorrectStringSyntax(rs.Item("EmployeeName").ToString, 418)
                oClient.Address = CorrectStringSyntax(rs.Item("Address").ToString, 440)
                oClient.License = CorrectStringSyntax(rs.Item("License").ToString, 417)
                oClient.Card = CorrectStringSyntax(rs.Item("Card").ToString, 423)
                oClient.Phone = CorrectStringSyntax(rs.Item("Phone").ToString, 426)
                oClient.Sex = CorrectStringSyntax(rs.Item("Sex").ToString, 457)
                oClient.PyTime = CorrectStringSyntax(rs.Item("PyTime").ToString, 456)
                oClient.Age = CorrectStringSyntax(rs.Item("Age").ToString, 415)
                oClient.Degreen = CorrectStringSyntax(rs.Item("Degreen").ToString, 357)
                oClient.EType = CorrectStringSyntax(rs.Item("EType").ToString, 355)
                oClient.Descri = CorrectStringSyntax(rs.Item("Descri").ToString, 404)
                oClient.Posi = CorrectStringSyntax(rs.Item("Posi").ToString, 331)
                oClient.Status = CorrectStringSyntax(rs.Item("Status").ToString, 445)
                oClient.Logo = CorrectStringSyntax(rs.Item("Logo").ToString, 358)
                ' The Password column is copied onto the object like any other field.
                oClient.Password = CorrectStringSyntax(rs.Item("Password").ToString, 428)
                oClient.PMiaoShu = CorrectStringSyntax(rs.Item("PMiaoShu").ToString, 360)
                'add the client object to the collection
                oClients.Add(oClient)
            Loop
            ' Closing the reader leaves DBConn's connection open for later commands.
            rs.Close()

            oClient = Nothing

            'return the collection
            ShowEmployee = oClients
            oClients = Nothing
        Else
        End If

    End Function

    ''' <summary>
    ''' Returns the Employee rows whose EmployeeID equals the given Short, normally zero or one. It
    ''' returns Nothing when DB_Cn_Suss is not True.
    ''' </summary>
    Public Function ShowEmployeeByID(ByVal sEmployeeID As Short) As Collection
        Dim oConnectionEmployees As New OleDbConnection, rsEmployee As OleDbDataReader, cmdEmployee As New System.Data.OleDb.OleDbCommand
        Dim oClients As Collection, oClient As Employee
        On Error Resume Next
        cmdEmployee.CommandType = CommandType.Text
        ' The id is written into the text. For example, sEmployeeID = 5 gives "Select * From
        ' Employee WHERE [EmployeeID] = 5".
        cmdEmployee.CommandText = "Select * From Employee WHERE [EmployeeID] = " & sEmployeeID
        If DB_Cn_Suss = True Then
            cmdEmployee = New System.Data.OleDb.OleDbCommand(cmdEmployee.CommandText, DBConn.DBConnect)
            cmdEmployee.Parameters.Add("EmployeeID", OleDbType.Char, 15, sEmployeeID)
            rsEmployee = cmdEmployee.ExecuteReader()
            If Err.Number <> 0 Then
                Dim ex As Exception = Err.GetException()
                On Error GoTo 0
                Throw ex
            End If
            'Loop through all the records and build a
            'collection of class objects
            oClients = New Collection

            'fill a client object with data
            Do While rsEmployee.Read()
                ' Same seventeen-column mapping as ShowEmployee.
                oClient = New Employee
                oClient.ID = CorrectStringSyntax(rsEmployee.Item("EmployeeID").ToString, 419)
                oClient.EmployeeName = CorrectStringSyntax(rsEmployee.Item("EmployeeName").ToString, 418)
                oClient.Address = CorrectStringSyntax(rsEmployee.Item("Address").ToString, 440)
                oClient.License = CorrectStringSyntax(rsEmployee.Item("License").ToString, 417)
                oClient.Card = CorrectStringSyntax(rsEmployee.Item("Card").ToString, 423)
                oClient.Phone = CorrectStringSyntax(rsEmployee.Item("Phone").ToString, 426)
                oClient.Sex = CorrectStringSyntax(rsEmployee.Item("Sex").ToString, 457)
                oClient.PyTime = CorrectStringSyntax(rsEmployee.Item("PyTime").ToString, 456)
                oClient.Age = CorrectStringSyntax(rsEmployee.Item("Age").ToString, 415)
                oClient.Degreen = CorrectStringSyntax(rsEmployee.Item("Degreen").ToString, 357)
                oClient.EType = CorrectStringSyntax(rsEmployee.Item("EType").ToString, 355)
                oClient.Descri = CorrectStringSyntax(rsEmployee.Item("Descri").ToString, 404)
                oClient.Posi = CorrectStringSyntax(rsEmployee.Item("Posi").ToString, 331)
                oClient.Status = CorrectStringSyntax(rsEmployee.Item("Status").ToString, 445)
                oClient.Logo = CorrectStringSyntax(rsEmployee.Item("Logo").ToString, 358)
                oClient.Password = CorrectStringSyntax(rsEmployee.Item("Password").ToString, 428)
                oClient.PMiaoShu = CorrectStringSyntax(rsEmployee.Item("PMiaoShu").ToString, 360)
                'add the client object to the collection
                oClients.Add(oClient)
            Loop

            ' Only the reader is closed, and the connection stays open.
            rsEmployee.Close()
            oClient = Nothing
            ShowEmployeeByID = oClients
            oClients = Nothing
        Else
        End If
    End Function
    ''' <summary>
    ''' Runs the caller's sStr as a complete SQL statement and turns its rows into Employee objects.
    ''' The statement must return every column read below, because a missing column makes Item fail.
    ''' With On Error Resume Next still active during the loop, that failure does not stop the
    ''' function.
    ''' </summary>
    Public Function ShowEmployeeByWN(ByVal sStr As String) As Collection
        Dim oConnectionEmployees As New OleDbConnection, rsEmployee As OleDbDataReader, cmdEmployee As New System.Data.OleDb.OleDbCommand
        Dim oClients As Collection, oClient As Employee
        On Error Resume Next
        cmdEmployee.CommandType = CommandType.Text
        ' No SQL is built here. Whatever text the caller supplies is executed exactly as given
        ' against DBConn.
        cmdEmployee.CommandText = sStr
        If DB_Cn_Suss = True Then
            cmdEmployee = New System.Data.OleDb.OleDbCommand(cmdEmployee.CommandText, DBConn.DBConnect)
            cmdEmployee.Parameters.Add("sstr", OleDbType.Char, 515, sStr)
            rsEmployee = cmdEmployee.ExecuteReader()
            If Err.Number <> 0 Then
                Dim ex As Exception = Err.GetException()
                On Error GoTo 0
                Throw ex
            End If
            ' The collection is created only after a successful ExecuteReader, so a failed query
            ' throws rather than returning an empty collection.
            oClients = New Collection
            Do While rsEmployee.Read()
                ' Same seventeen-column mapping as ShowEmployee. The caller's statement decides
                ' which rows arrive here.
                oClient = New Employee
                oClient.ID = CorrectStringSyntax(rsEmployee.Item("EmployeeID").ToString, 419)
                oClient.EmployeeName = CorrectStringSyntax(rsEmployee.Item("EmployeeName").ToString, 418)
                oClient.Address = CorrectStringSyntax(rsEmployee.Item("Address").ToString, 440)
                oClient.License = CorrectStringSyntax(rsEmployee.Item("License").ToString, 417)
                oClient.Card = CorrectStringSyntax(rsEmployee.Item("Card").ToString, 423)
                oClient.Phone = CorrectStringSyntax(rsEmployee.Item("Phone").ToString, 426)
                oClient.Sex = CorrectStringSyntax(rsEmployee.Item("Sex").ToString, 457)
                oClient.PyTime = CorrectStringSyntax(rsEmployee.Item("PyTime").ToString, 456)
                oClient.Age = CorrectStringSyntax(rsEmployee.Item("Age").ToString, 415)
                oClient.Degreen = CorrectStringSyntax(rsEmployee.Item("Degreen").ToString, 357)
                oClient.EType = CorrectStringSyntax(rsEmployee.Item("EType").ToString, 355)
                oClient.Descri = CorrectStringSyntax(rsEmployee.Item("Descri").ToString, 404)
                oClient.Posi = CorrectStringSyntax(rsEmployee.Item("Posi").ToString, 331)
                oClient.Status = CorrectStringSyntax(rsEmployee.Item("Status").ToString, 445)
                oClient.Logo = CorrectStringSyntax(rsEmployee.Item("Logo").ToString, 358)
                oClient.Password = CorrectStringSyntax(rsEmployee.Item("Password").ToString, 428)
                oClient.PMiaoShu = CorrectStringSyntax(rsEmployee.Item("PMiaoShu").ToString, 360)
                'add the client object to the collection
                oClients.Add(oClient)
            Loop
            ' The reader is closed so DBConn's connection can run its next command.
            rsEmployee.Close()

            oClient = Nothing
            ' The caller receives a 1-based VB Collection. A statement that matches no rows gives
            ' an empty collection, not Nothing.
            ShowEmployeeByWN = oClients
            oClients = Nothing
        Else
        End If
    End Function

End Class
