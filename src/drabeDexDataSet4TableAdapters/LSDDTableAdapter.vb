Option Strict Off
Option Explicit On

Namespace drabeDexDataSet4TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class LSDDTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Reads and writes the LSDD table. The adapter's insert, update and delete commands do the
        ''' all-columns concurrency check. The extra queries in CommandCollection work by key alone.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' One connection object is shared by every command of this instance. An instance should
        ''' not be used from several threads at once.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Stays Nothing unless a caller assigns it. Commands then run in autocommit mode, each
        ''' statement on its own.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        ''' <summary>
        ''' Nothing until CommandCollection is first read. InitCommandCollection then fills it with
        ''' five commands, and nothing in this class sets it back to Nothing, so the same command
        ''' objects live as long as the instance. Each query method writes every parameter value of
        ''' its command before running it, so a value left by an earlier call never reaches the
        ''' database.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        ''' <summary>
        ''' Backs ClearBeforeFill. The constructor sets it to True.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' Creating an instance touches no database and reads no settings. The connection, the
        ''' adapter with its insert, update and delete commands, and the five extra commands are all
        ''' built later, on the first read of Connection, Adapter or CommandCollection. So a caller
        ''' can assign a non-Nothing Connection right after construction and no connection is ever
        ''' created from settings. The adapter and the extra commands then start out wired to that
        ''' connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' Fill clears the target table by default. Callers set ClearBeforeFill to False to
            ' merge instead.
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Protected Friend, so subclasses and code in the same assembly can reach the
        ''' SqlDataAdapter directly, for example to set ContinueUpdateOnError or to handle its
        ''' RowUpdated event. The first read runs InitAdapter, which reads Connection. That first
        ''' read can therefore also create the connection from the application settings as a side
        ''' effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The adapter and its three commands are built on first use and then reused.
                ' Parameter values set by one call stay on the command until the next call
                ' overwrites them.
                If (Me._adapter Is Nothing) Then
                    ' The test is on the field, so the build runs once per instance. Assigning
                    ' Connection later rewires these same commands instead of building new ones,
                    ' and their parameter lists stay as InitAdapter created them.
                    Me.InitAdapter()
                End If
                ' Every caller gets the same SqlDataAdapter. Parameter values and the Transaction
                ' on its three commands are therefore shared by the Update overloads, Delete and
                ' Insert.
                Return Me._adapter
            End Get
        End Property

        ''' <summary>
        ''' Friend, so only code in this assembly can swap the connection, for example to share one
        ''' SqlConnection among several adapters. Reading it never opens the connection. Fill and
        ''' GetData let the adapter open it when needed, and each direct command method opens it
        ''' itself and closes it again only if it opened it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Created on first read from the application settings. All commands built later
                ' receive this same connection object.
                If (Me._connection Is Nothing) Then
                    ' InitConnection creates the SqlConnection and gives it the connection string,
                    ' but does not open it. A server that cannot be reached shows up only when a
                    ' command or Fill first opens the connection.
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(value As Global.System.Data.SqlClient.SqlConnection)
                ' The field is assigned before Adapter is touched. If the adapter does not exist
                ' yet, InitAdapter reads Me.Connection and must see the new value. With the order
                ' reversed, InitAdapter would build a default connection from settings and the
                ' commands would be wired to the wrong one.
                Me._connection = value
                ' Reading Me.Adapter here creates the adapter if it does not exist yet. In that
                ' case its three commands were just built with value, and these assignments repeat
                ' it. When the adapter existed before, these lines move its commands off the old
                ' connection. The old connection is neither closed nor disposed here, so whoever
                ' created it still owns it.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection in the loop condition builds the five extra commands
                ' if they do not exist, wired to value through Me.Connection. One Connection
                ' assignment therefore leaves the adapter and all five commands created and
                ' pointing at the same connection object.
                Dim i As Integer = 0
                ' Assigning a new connection walks every command so all of them move together. The
                ' adapter's three commands are handled separately above.
                Do While (i < Me.CommandCollection.Length)
                    ' The check skips an empty slot instead of failing on it. With the array
                    ' exactly as InitCommandCollection fills it, all five slots hold a command,
                    ' and each one is rewired.
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        ' The CType converts to the type the array already holds, so it changes
                        ' nothing at run time.
                        CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        ''' <summary>
        ''' The getter returns only the stored field and does not read the commands back. The setter
        ''' pushes one transaction onto every command. After it runs, Fill, GetData, all Update
        ''' overloads and each direct query method execute inside that transaction until it is
        ''' replaced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                ' Nothing until a caller assigns one. Assigning Nothing later detaches every
                ' command from the earlier transaction, because the setter writes the new value,
                ' Nothing included, to each of them.
                Return Me._transaction
            End Get
            Set(value As Global.System.Data.SqlClient.SqlTransaction)
                ' Applies one transaction to every command this instance owns, including the
                ' adapter's insert, update and delete. Set Connection first, then a transaction
                ' begun on that same connection. A command whose Transaction belongs to another
                ' connection fails when it executes. Changing Connection later does not clear this
                ' transaction from the commands.
                Me._transaction = value
                ' Reading CommandCollection in the loop below builds the five commands if they do
                ' not exist yet. They take Me.Connection, which creates a connection from settings
                ' when none was assigned. A connection created that way is a new object, not the
                ' one the transaction was begun on.
                Dim i As Integer = 0
                ' There is no Nothing check here because InitCommandCollection fills all five
                ' slots.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Adapter creates itself on first read, so the Adapter test is always true. Only
                ' the command checks matter.
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    ' All three adapter commands receive the same transaction, so
                    ' Update(dataTable) sends its inserts, updates and deletes inside it. Nothing
                    ' here commits or rolls back. That is left to the caller that began the
                    ' transaction.
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        ''' <summary>
        ''' Protected, so subclasses can read the array and reach a command by its fixed index. The
        ''' getter returns the field itself, so a change made to a command through it is seen by
        ''' every method of this instance that uses that command.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built on first access. Its commands take whatever Me.Connection is at that
                ' moment.
                If (Me._commandCollection Is Nothing) Then
                    ' The build happens on the first read, whether that comes from Fill, GetData,
                    ' a query method, or the Connection or Transaction setter.
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        ''' <summary>
        ''' Read only by Fill(dataTable). The Update overloads and the direct query methods never
        ''' consult it. It is a plain flag, so changing it has no side effect until the next Fill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Called once, from the Adapter getter. It registers one table mapping and then builds
        ''' DeleteCommand, InsertCommand and UpdateCommand, in that order. Update(dataTable),
        ''' Update(dataSet) and the DataRow overloads use all three through the adapter. Delete,
        ''' Insert and the multi-argument Update each fill one of them directly, by parameter index.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Private Sub InitAdapter()
            ' Builds the adapter once. It needs Me.Connection, which creates the connection if
            ' none has been assigned.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' Fill, GetData and the Update overloads all work through this mapping. A column
            ' returned by the select but missing from the list below is handled by the adapter's
            ' MissingMappingAction. By default that passes the column through under its own name.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' A SqlDataAdapter names the first result set "Table". This mapping sends it to the
            ' LSDD DataTable. The column mappings are one-to-one, so a renamed database column
            ' needs both sides changed.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "LSDD"
            tableMapping.ColumnMappings.Add("LSDDID", "LSDDID")
            tableMapping.ColumnMappings.Add("BH", "BH")
            tableMapping.ColumnMappings.Add("MC", "MC")
            tableMapping.ColumnMappings.Add("CK", "CK")
            tableMapping.ColumnMappings.Add("DateOn", "DateOn")
            tableMapping.ColumnMappings.Add("Employee", "Employee")
            tableMapping.ColumnMappings.Add("Descri", "Descri")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("SKFS", "SKFS")
            tableMapping.ColumnMappings.Add("FPBH", "FPBH")
            tableMapping.ColumnMappings.Add("Phone", "Phone")
            tableMapping.ColumnMappings.Add("Address", "Address")
            tableMapping.ColumnMappings.Add("Price", "Price")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Built first of the three. Its parameters name a SourceColumn and use
            ' DataRowVersion.Original. During Adapter.Update each value comes from the deleted
            ' row's original version. Delete sets the same parameters by index instead.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Optimistic concurrency check. The row is deleted only if every column still equals
            ' the value originally read. Each nullable column is tested in two ways because "[X] =
            ' NULL" is never true in SQL. When @IsNull_X is 1, the clause matches a NULL column.
            ' When it is 0, the plain equality must hold. If another user changed or removed the
            ' row after it was read, no row matches and 0 rows are affected.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [LSDD] WHERE (([LSDDID] = @Original_LSDDID) AND ((@IsNull_BH = 1 AND [B"& _ 
                "H] IS NULL) OR ([BH] = @Original_BH)) AND ((@IsNull_MC = 1 AND [MC] IS NULL) OR "& _ 
                "([MC] = @Original_MC)) AND ((@IsNull_CK = 1 AND [CK] IS NULL) OR ([CK] = @Origina"& _ 
                "l_CK)) AND ((@IsNull_DateOn = 1 AND [DateOn] IS NULL) OR ([DateOn] = @Original_D"& _ 
                "ateOn)) AND ((@IsNull_Employee = 1 AND [Employee] IS NULL) OR ([Employee] = @Ori"& _ 
                "ginal_Employee)) AND ((@IsNull_Descri = 1 AND [Descri] IS NULL) OR ([Descri] = @"& _ 
                "Original_Descri)) AND ((@IsNull_Status = 1 AND [Status] IS NULL) OR ([Status] = "& _ 
                "@Original_Status)) AND ((@IsNull_SKFS = 1 AND [SKFS] IS NULL) OR ([SKFS] = @Orig"& _ 
                "inal_SKFS)) AND ((@IsNull_FPBH = 1 AND [FPBH] IS NULL) OR ([FPBH] = @Original_FP"& _ 
                "BH)) AND ((@IsNull_Phone = 1 AND [Phone] IS NULL) OR ([Phone] = @Original_Phone)"& _ 
                ") AND ((@IsNull_Address = 1 AND [Address] IS NULL) OR ([Address] = @Original_Add"& _ 
                "ress)) AND ((@IsNull_Price = 1 AND [Price] IS NULL) OR ([Price] = @Original_Pric"& _ 
                "e)))"
            ' Text means the batch above is sent as SQL and its parameters are bound by name. Each
            ' @IsNull_X and @Original_X name in the SQL must match a parameter name here exactly.
            ' The positions of those parameters matter only to the methods of this class that set
            ' values by index.
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The key takes the row's original version, which is the only version a deleted
            ' DataRow still has. The row is matched under the key it had when it was read.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LSDDID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LSDDID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Every @IsNull_X parameter has SourceColumnNullMapping set to True. During
            ' Adapter.Update the adapter fills it from the row's original version: 1 when that
            ' value is DBNull, 0 otherwise. It is typed Int because the SQL compares it with the
            ' literal 1. Each flag must sit directly before its @Original_X partner, because
            ' Delete sets values by position.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BH", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' Example: an original BH of "A1" sets @IsNull_BH to 0 and @Original_BH to "A1". The
            ' clause becomes (0 = 1 AND ...) OR [BH] = "A1", which is true only for a stored "A1".
            ' An original DBNull sets the flag to 1, and the clause reduces to [BH] IS NULL,
            ' because [BH] = NULL is never true.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BH", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BH", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MC", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MC", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MC", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CK", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CK", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' For the column in position k of the list BH, MC, CK, DateOn, Employee, Descri,
            ' Status, SKFS, FPBH, Phone, Address, Price, counting k from 0, the flag sits at index
            ' 1 + 2k and the value at 2 + 2k. DateOn is k = 3, which gives indexes 7 and 8.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DateOn", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' SmallDateTime stores dates from 1900-01-01 to 2079-06-06, to the minute. A Date
            ' outside that range makes the command fail. For the concurrency match, pass the
            ' original value exactly as read back from the database.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DateOn", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Employee", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Employee", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Employee", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Employee", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Descri", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descri", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Status", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Status", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SKFS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKFS", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SKFS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKFS", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_FPBH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FPBH", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FPBH", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FPBH", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Phone", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Address", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Price", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            ' Money stores four decimal places. The original price must equal the stored amount
            ' exactly for the row to match, for example 12.5000 and not a value computed with more
            ' digits.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Price", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Built second. Its parameters use DataRowVersion.Current and carry no IsNull flags,
            ' because an insert has no original row to compare against.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' LSDDID is not in the column list, so the database must generate it. The second
            ' statement reads the new row back by SCOPE_IDENTITY(), which returns the identity
            ' created in this batch and not one created by a trigger. That lets Adapter.Update
            ' copy the generated key and stored values into the new DataRow. Both statements run
            ' as one command text, so they must stay in this order.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [LSDD] ([BH], [MC], [CK], [DateOn], [Employee], [Descri], [Status], [S"& _ 
                "KFS], [FPBH], [Phone], [Address], [Price]) VALUES (@BH, @MC, @CK, @DateOn, @Empl"& _ 
                "oyee, @Descri, @Status, @SKFS, @FPBH, @Phone, @Address, @Price);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT LSDDID, BH, M"& _ 
                "C, CK, DateOn, Employee, Descri, Status, SKFS, FPBH, Phone, Address, Price FROM "& _ 
                "LSDD WHERE (LSDDID = SCOPE_IDENTITY())"
            ' Because the text ends with a SELECT, Adapter.Update copies the returned row into the
            ' DataRow according to the command's UpdatedRowSource. For a new SqlCommand that
            ' defaults to Both. Setting it to None would leave the DataRow without its generated
            ' LSDDID.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 to 11 follow the column order of the INSERT, so BH is 0 and Price is 11.
            ' Insert sets them by these indexes. A parameter added in the middle shifts every
            ' later index that Insert uses.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BH", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BH", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CK", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' SmallDateTime rounds to the minute. A DateOn of 10:15:40 is stored as 10:16, and the
            ' read-back SELECT puts that rounded value into the DataRow. After the row is
            ' accepted, a later concurrency check compares against the stored minute, so the
            ' original-value match still holds.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateOn", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Employee", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Employee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descri", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SKFS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKFS", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FPBH", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FPBH", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Price", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Built last. Its 38 parameters come in three groups: the twelve new values, then the
            ' key plus twelve flag and original-value pairs for the WHERE clause, then @LSDDID for
            ' the read-back.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Updates every column, guarded by the same all-columns original-value check as the
            ' delete. The trailing SELECT reads the row back by @LSDDID so the adapter can refresh
            ' the DataRow with the stored values. When the WHERE clause matches nothing, the
            ' UPDATE affects 0 rows. Adapter.Update then reports a concurrency violation instead
            ' of silently skipping the row.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [LSDD] SET [BH] = @BH, [MC] = @MC, [CK] = @CK, [DateOn] = @DateOn, [Employ"& _ 
                "ee] = @Employee, [Descri] = @Descri, [Status] = @Status, [SKFS] = @SKFS, [FPBH] "& _ 
                "= @FPBH, [Phone] = @Phone, [Address] = @Address, [Price] = @Price WHERE (([LSDD"& _ 
                "ID] = @Original_LSDDID) AND ((@IsNull_BH = 1 AND [BH] IS NULL) OR ([BH] = @Origi"& _ 
                "nal_BH)) AND ((@IsNull_MC = 1 AND [MC] IS NULL) OR ([MC] = @Original_MC)) AND (("& _ 
                "@IsNull_CK = 1 AND [CK] IS NULL) OR ([CK] = @Original_CK)) AND ((@IsNull_DateOn "& _ 
                "= 1 AND [DateOn] IS NULL) OR ([DateOn] = @Original_DateOn)) AND ((@IsNull_Employ"& _ 
                "ee = 1 AND [Employee] IS NULL) OR ([Employee] = @Original_Employee)) AND ((@IsNu"& _ 
                "ll_Descri = 1 AND [Descri] IS NULL) OR ([Descri] = @Original_Descri)) AND ((@IsNu"& _ 
                "ll_Status = 1 AND [Status] IS NULL) OR ([Status] = @Original_Status)) AND ((@IsNu"& _ 
                "ll_SKFS = 1 AND [SKFS] IS NULL) OR ([SKFS] = @Original_SKFS)) AND ((@IsNull_FPBH "& _ 
                "= 1 AND [FPBH] IS NULL) OR ([FPBH] = @Original_FPBH)) AND ((@IsNull_Phone = 1 AN"& _ 
                "D [Phone] IS NULL) OR ([Phone] = @Original_Phone)) AND ((@IsNull_Address = 1 AND"& _ 
                " [Address] IS NULL) OR ([Address] = @Original_Address)) AND ((@IsNull_Price = 1 A"& _ 
                "ND [Price] IS NULL) OR ([Price] = @Original_Price)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT LSDDID, BH, MC, CK,"& _ 
                " DateOn, Employee, Descri, Status, SKFS, FPBH, Phone, Address, Price FROM LSDD W"& _ 
                "HERE (LSDDID = @LSDDID)"
            ' The UPDATE and the SELECT run as one batch. If the UPDATE matches nothing, the
            ' SELECT can still return a row under @LSDDID. The affected count of 0 from the UPDATE
            ' is what marks the concurrency failure.
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BH", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BH", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CK", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateOn", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Employee", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Employee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descri", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SKFS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKFS", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FPBH", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FPBH", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Price", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' The WHERE group starts here at index 12. With k counted as in the delete command, a
            ' column's flag is at 13 + 2k and its original value at 14 + 2k. DateOn (k = 3) uses
            ' 19 and 20, and Price (k = 11) uses 35 and 36.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LSDDID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LSDDID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BH", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BH", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BH", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MC", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MC", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MC", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CK", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CK", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DateOn", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DateOn", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Employee", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Employee", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Employee", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Employee", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Descri", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descri", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Status", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Status", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SKFS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKFS", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SKFS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SKFS", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_FPBH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FPBH", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FPBH", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FPBH", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Phone", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Address", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Price", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Original, True, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Price", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Unlike @Original_LSDDID, this parameter takes the Current version of LSDDID. The
            ' read-back SELECT therefore finds the row under its key after the update. The direct
            ' Update overload puts it at index 37.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LSDDID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LSDDID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        ''' <summary>
        ''' Called only from the Connection getter when the field is Nothing. The new SqlConnection
        ''' is left closed. Whichever method first runs a command opens it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string is read once, when the connection is created. Later changes to
            ' the setting do not reach an existing instance.
            Me._connection.ConnectionString = My.MySettings.Default.drabeDexConnectionString
        End Sub

        ''' <summary>
        ''' Called once, from the CommandCollection getter. The commands start without a
        ''' transaction. The Transaction setter reads CommandCollection before assigning, so it
        ''' builds this array first if needed. No command is ever left out, whichever of the two is
        ''' used first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
        Private Sub InitCommandCollection()
            ' Five commands, index 0 to 4. 0 is the select used by Fill and GetData. 1 is
            ' DeleteQuery, 2 is InsertQuery, 3 is SHENHE and 4 is UpdateQuery. Each method fetches
            ' its command by index, so the positions must not move.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' The column list comes from the live table, not from a fixed list. The result set
            ' follows the database schema, and the mappings in InitAdapter expect the thirteen
            ' columns named there.
            Me._commandCollection(0).CommandText = "SELECT   LSDD.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      LSDD"
            ' The command has no parameters, so every Fill and GetData loads the whole table.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Deletes by key only, with no comparison of the other columns. It returns 0 when the
            ' key does not exist.
            Me._commandCollection(1).CommandText = "DELETE FROM LSDD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (LSDDID = @Original_LSDDID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Size 4 is the byte width of Int and has no effect on a fixed-size type. SourceColumn
            ' and the Original version are set, but no method of this class hands this command to
            ' the adapter. Only the value that DeleteQuery assigns is ever used.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LSDDID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LSDDID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Writes only nine columns. SKFS, FPBH and Address have no parameters here, so a row
            ' added this way gets whatever the table assigns to omitted columns. No read-back
            ' follows, so the generated LSDDID is not returned to the caller.
            Me._commandCollection(2).CommandText = "INSERT INTO LSDD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                (BH, MC, CK, DateOn, Employee, Descri, Status"& _ 
                ", Phone, Price)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES   (@BH,@MC,@CK,@DateOn,@Employee,@Descri,@Status,@Phone,"& _ 
                "@Price)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' These parameters have fixed sizes: 30 characters for most text, 10 for Employee, 210
            ' for Descri and 110 for Address. A longer string is cut to that size before it is
            ' sent. The adapter's own commands use size 0, which takes the size from the value, so
            ' the same input behaves differently there.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BH", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "BH", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MC", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "MC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "CK", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' The 4 here and the 8 on Price are the byte widths of SmallDateTime and Money. For
            ' these fixed-size types the size cuts nothing. Only the NVarChar sizes shorten a
            ' value.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateOn", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Employee", Global.System.Data.SqlDbType.NVarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "Employee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descri", Global.System.Data.SqlDbType.NVarChar, 210, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Phone", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Price", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Changes Status alone, matched by key only. Other columns are untouched, and a
            ' concurrent edit of the row is not detected.
            Me._commandCollection(3).CommandText = "UPDATE [LSDD] SET [Status] = @Status WHERE ([LSDDID] = @Original_LSDDID)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            ' Status keeps a size of 30, as in command 2, so SHENHE sends at most the first 30
            ' characters of a new status.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LSDDID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LSDDID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' Overwrites all twelve data columns by key, with no original-value check. The last
            ' writer's values replace any change made since the row was read.
            Me._commandCollection(4).CommandText = "UPDATE [LSDD] SET [BH] = @BH, [MC] = @MC, [CK] = @CK, [DateOn] = @DateOn, [Employ"& _ 
                "ee] = @Employee, [Descri] = @Descri, [Status] = @Status, [SKFS] = @SKFS, [FPBH] "& _ 
                "= @FPBH, [Phone] = @Phone, [Address] = @Address, [Price] = @Price WHERE ([LSDDI"& _ 
                "D] = @Original_LSDDID) "
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BH", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "BH", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MC", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "MC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "CK", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateOn", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Employee", Global.System.Data.SqlDbType.NVarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "Employee", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descri", Global.System.Data.SqlDbType.NVarChar, 210, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SKFS", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "SKFS", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FPBH", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "FPBH", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Phone", Global.System.Data.SqlDbType.NVarChar, 30, Global.System.Data.ParameterDirection.Input, 0, 0, "Phone", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.NVarChar, 110, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Price", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LSDDID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "LSDDID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        ''' <summary>
        ''' Marked as the default Fill method for data-source tools that discover methods through
        ''' DataObjectMethodAttribute. The caller supplies the table, and the adapter fills it from
        ''' command 0. If the connection is closed, the adapter opens it for the fill and closes it
        ''' again. An open connection is left open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As drabeDexDataSet4.LSDDDataTable) As Integer
            ' SelectCommand is assigned on every call. The adapter has no select command until the
            ' first Fill or GetData.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill left True, every Fill replaces the table's contents. When it is
            ' False, the loaded rows are merged. Rows whose primary key already exists are
            ' refreshed only if the DataTable defines a key; otherwise they are appended as
            ' duplicates.
            If (Me.ClearBeforeFill = True) Then
                ' A Nothing dataTable fails here with a NullReferenceException before any database
                ' call. Clear removes the rows without marking them Deleted, so a later Update
                ' sends no deletes for them.
                dataTable.Clear()
            End If
            ' The number of rows loaded or refreshed, not the table's total row count after the
            ' call.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        ''' <summary>
        ''' Marked as the default select method for data-source tools. Returns a new LSDDDataTable
        ''' holding every row of the table, with the same connection handling by the adapter as in
        ''' Fill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As drabeDexDataSet4.LSDDDataTable
            ' A fresh table is created, so nothing needs clearing and ClearBeforeFill has no
            ' effect here.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As drabeDexDataSet4.LSDDDataTable = New drabeDexDataSet4.LSDDDataTable()
            ' The row count that Fill returns is dropped here. Callers can read the returned
            ' table's row count instead.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' An update or delete that affects 0 rows raises a DBConcurrencyException unless
        ''' ContinueUpdateOnError is set on the adapter. Rows processed before the failing one are
        ''' already written, and outside a Transaction nothing rolls them back. Each successful row
        ''' is accepted, so its current values become the originals for the next concurrency check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As drabeDexDataSet4.LSDDDataTable) As Integer
            ' Sends each Added, Modified and Deleted row in the table to the matching command.
            ' Unchanged rows are skipped. The return value counts the rows affected.
            Return Me.Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Only the LSDD table of the DataSet is processed. Any other table in the same DataSet is
        ''' left untouched, with its pending changes still pending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As drabeDexDataSet4) As Integer
            ' "LSDD" must match the DataSetTable name in the table mapping, or the adapter cannot
            ' find the table.
            Return Me.Adapter.Update(dataSet, "LSDD")
        End Function

        ''' <summary>
        ''' The commands read values from the row through the source column names, so the row needs
        ''' the LSDD columns. Its RowState decides whether it goes to the insert, update or delete
        ''' command.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps one row in an array so the single-row and multi-row paths share one code path.
            ' An Unchanged row makes no database call and returns 0.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        ''' <summary>
        ''' Rows in different states can be mixed in one array, and each goes to the command for its
        ''' state. An empty array makes no database call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Rows are sent in array order, so a deleted parent and an added child can conflict if
            ' constraints exist.
            Return Me.Adapter.Update(dataRows)
        End Function

        ''' <summary>
        ''' Deletes one row only if every stored value still equals the originals passed in. It uses
        ''' the adapter's DeleteCommand directly instead of going through a DataRow. Every one of
        ''' the 25 parameters is assigned, so nothing left over from Adapter.Update or an earlier
        ''' call reaches the database. The connection is opened if closed, and the count of deleted
        ''' rows is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overloads Overridable Function Delete(ByVal Original_LSDDID As Integer, ByVal Original_BH As String, ByVal Original_MC As String, ByVal Original_CK As String, ByVal Original_DateOn As Global.System.Nullable(Of Date), ByVal Original_Employee As String, ByVal Original_Descri As String, ByVal Original_Status As String, ByVal Original_SKFS As String, ByVal Original_FPBH As String, ByVal Original_Phone As String, ByVal Original_Address As String, ByVal Original_Price As Global.System.Nullable(Of Decimal)) As Integer
            ' Parameter indexes follow the order in which InitAdapter added the delete parameters.
            ' Index 0 is the key. Then comes one (IsNull flag, value) pair per column, from 1 and
            ' 2 for BH through 23 and 24 for Price. Adding or reordering a parameter there shifts
            ' every index used here.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_LSDDID, Integer)
            ' Nothing sets the flag to 1 so the row matches only where BH IS NULL. An empty string
            ' is not Nothing: it sets the flag to 0 and matches only a stored empty string.
            If (Original_BH Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_BH, String)
            End If
            If (Original_MC Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_MC, String)
            End If
            If (Original_CK Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CK, String)
            End If
            ' Nullable value types use HasValue instead of a Nothing test. The flag values are the
            ' same: 0 with a real value, 1 with DBNull.
            If (Original_DateOn.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_DateOn.Value, Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_Employee Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Employee, String)
            End If
            If (Original_Descri Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Descri, String)
            End If
            If (Original_Status Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Status, String)
            End If
            If (Original_SKFS Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_SKFS, String)
            End If
            If (Original_FPBH Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_FPBH, String)
            End If
            If (Original_Phone Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Phone, String)
            End If
            If (Original_Address Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Address, String)
            End If
            ' A Price of Nothing matches only a NULL price. A Price of 0 sets the flag to 0 and
            ' matches only a stored 0, so the two are not interchangeable.
            If (Original_Price.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Price.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            ' The connection is opened only if it is not already open, and closed afterward only
            ' if it was closed before. A caller that opened it, for example to run several calls
            ' in one transaction, keeps it open. State is a flag value, so the Open bit is tested
            ' with And.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' Example: Closed is 0, and 0 And Open is 0, so Open is called. Open is 1, and 1 And 1
            ' is 1, so the call is skipped and the caller's open connection is used as it is.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' If opening fails, the exception is thrown here, before the Try. The Finally
                ' below does not run, and no connection opened by this call is left behind.
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                ' Returns 0 when the key is gone or any original value differs from what is stored
                ' now. Each Original_ argument must be exactly the value last read, or the row
                ' stays.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Runs even when ExecuteNonQuery throws, so a failed delete does not leave a
                ' connection open that this method opened.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Adds one row with all twelve data columns through the adapter's InsertCommand, setting
        ''' its twelve parameters by index from the arguments. Every parameter is assigned on each
        ''' call. The database generates LSDDID, and the affected-row count of the insert is
        ''' returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal BH As String, ByVal MC As String, ByVal CK As String, ByVal DateOn As Global.System.Nullable(Of Date), ByVal Employee As String, ByVal Descri As String, ByVal Status As String, ByVal SKFS As String, ByVal FPBH As String, ByVal Phone As String, ByVal Address As String, ByVal Price As Global.System.Nullable(Of Decimal)) As Integer
            ' Nothing becomes DBNull so the column is stored as NULL. An empty string is passed
            ' through and stored as empty text.
            If (BH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(BH, String)
            End If
            If (MC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(MC, String)
            End If
            If (CK Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CK, String)
            End If
            If (DateOn.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(DateOn.Value, Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Employee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Employee, String)
            End If
            If (Descri Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Descri, String)
            End If
            If (Status Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Status, String)
            End If
            If (SKFS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(SKFS, String)
            End If
            If (FPBH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(FPBH, String)
            End If
            If (Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Phone, String)
            End If
            If (Address Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Address, String)
            End If
            ' No price is stored as NULL, not as zero.
            If (Price.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Price.Value, Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            ' The same open-if-closed and close-if-opened handling as in Delete. Insert can
            ' therefore run on a connection the caller has already opened, for example inside a
            ' transaction set through Transaction.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                ' ExecuteNonQuery counts only rows changed by INSERT, UPDATE or DELETE, so the
                ' trailing SELECT adds nothing. A successful call returns 1. The rows read back
                ' are discarded here, so the new LSDDID is not available to callers of this
                ' method.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Rewrites one row by key under the all-columns original-value check, using the adapter's
        ''' UpdateCommand directly. The new values, the original key and values, and the read-back
        ''' key are written by index into all 38 parameters. The batch then runs once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal BH As String, ByVal MC As String, ByVal CK As String, ByVal DateOn As Global.System.Nullable(Of Date), ByVal Employee As String, ByVal Descri As String, ByVal Status As String, ByVal SKFS As String, ByVal FPBH As String, ByVal Phone As String, ByVal Address As String, ByVal Price As Global.System.Nullable(Of Decimal), ByVal Original_LSDDID As Integer, ByVal Original_BH As String, ByVal Original_MC As String, ByVal Original_CK As String, ByVal Original_DateOn As Global.System.Nullable(Of Date), ByVal Original_Employee As String, ByVal Original_Descri As String, ByVal Original_Status As String, ByVal Original_SKFS As String, ByVal Original_FPBH As String, ByVal Original_Phone As String, ByVal Original_Address As String, ByVal Original_Price As Global.System.Nullable(Of Decimal), ByVal LSDDID As Integer) As Integer
            ' Indexes 0 to 11 are the new values, in SET-clause order. Nothing becomes DBNull, so
            ' the column is written as NULL. An empty string is stored as an empty string.
            If (BH Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(BH, String)
            End If
            If (MC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(MC, String)
            End If
            If (CK Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CK, String)
            End If
            If (DateOn.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(DateOn.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Employee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Employee, String)
            End If
            If (Descri Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Descri, String)
            End If
            If (Status Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Status, String)
            End If
            If (SKFS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(SKFS, String)
            End If
            If (FPBH Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(FPBH, String)
            End If
            If (Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Phone, String)
            End If
            If (Address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Address, String)
            End If
            ' Every column in the SET clause is written. A Price of Nothing writes NULL over a
            ' stored price, so to keep a price it must be passed again.
            If (Price.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Price.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            ' Index 12 is the original key. Indexes 13 to 36 are the (IsNull flag, original value)
            ' pairs, in the same column order as the delete command.
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_LSDDID, Integer)
            ' If the row was read with BH as NULL, pass Nothing here, not an empty string. An
            ' empty string sets the flag to 0 and compares [BH] with an empty string, which fails
            ' against NULL and makes the call return 0.
            If (Original_BH Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_BH, String)
            End If
            If (Original_MC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_MC, String)
            End If
            If (Original_CK Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_CK, String)
            End If
            If (Original_DateOn.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_DateOn.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_Employee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Employee, String)
            End If
            If (Original_Descri Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Descri, String)
            End If
            If (Original_Status Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Status, String)
            End If
            If (Original_SKFS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_SKFS, String)
            End If
            If (Original_FPBH Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_FPBH, String)
            End If
            If (Original_Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Phone, String)
            End If
            If (Original_Address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Address, String)
            End If
            If (Original_Price.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Price.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            ' Index 37 is the key used by the read-back SELECT. Passing a value different from
            ' Original_LSDDID refreshes a different row than the one updated.
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(LSDDID, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                ' 0 here means the key was not found or some original value no longer matched.
                ' This direct call does not raise a concurrency exception, so the caller must
                ' check the count.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        ''' <summary>
        ''' Marked as a default Update method for data-source tools, like the 26-argument form it
        ''' forwards to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal BH As String, ByVal MC As String, ByVal CK As String, ByVal DateOn As Global.System.Nullable(Of Date), ByVal Employee As String, ByVal Descri As String, ByVal Status As String, ByVal SKFS As String, ByVal FPBH As String, ByVal Phone As String, ByVal Address As String, ByVal Price As Global.System.Nullable(Of Decimal), ByVal Original_LSDDID As Integer, ByVal Original_BH As String, ByVal Original_MC As String, ByVal Original_CK As String, ByVal Original_DateOn As Global.System.Nullable(Of Date), ByVal Original_Employee As String, ByVal Original_Descri As String, ByVal Original_Status As String, ByVal Original_SKFS As String, ByVal Original_FPBH As String, ByVal Original_Phone As String, ByVal Original_Address As String, ByVal Original_Price As Global.System.Nullable(Of Decimal)) As Integer
            ' Overload for callers that never change the key. The original LSDDID is passed twice:
            ' once as the WHERE key (index 12) and once as the read-back key (index 37).
            Return Me.Update(BH, MC, CK, DateOn, Employee, Descri, Status, SKFS, FPBH, Phone, Address, Price, Original_LSDDID, Original_BH, Original_MC, Original_CK, Original_DateOn, Original_Employee, Original_Descri, Original_Status, Original_SKFS, Original_FPBH, Original_Phone, Original_Address, Original_Price, Original_LSDDID)
        End Function

        ''' <summary>
        ''' Deletes by key through command 1, without the original-value check that Delete makes. A
        ''' row edited by someone else since it was read is still removed. Marked as a non-default
        ''' delete method for data-source tools.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, False)> _
        Public Overloads Overridable Function DeleteQuery(ByVal Original_LSDDID As Integer) As Integer
            ' Command 1 deletes by key only. Its single parameter is the key.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            ' Takes the key as read. A key that no longer exists deletes nothing and returns 0.
            command.Parameters(0).Value = CType(Original_LSDDID, Integer)
            ' The same open-if-closed pattern as the adapter-command methods, applied to command
            ' 1's connection. After a Connection assignment that is the same object the adapter's
            ' commands use.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            ' Declared before the Try so the value survives the Finally and is returned after the
            ' connection has been closed.
            Dim returnValue As Integer
            Try
                ' If ExecuteNonQuery throws, the exception leaves the method once the Finally has
                ' run, and no count is returned.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Adds a row through command 2, setting all nine of its parameters by index on every call,
        ''' so nothing carries over from a previous insert. A failing insert throws from
        ''' ExecuteNonQuery instead of returning 0. Marked as a non-default insert method for
        ''' data-source tools.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, False)> _
        Public Overloads Overridable Function InsertQuery(ByVal BH As String, ByVal MC As String, ByVal CK As String, ByVal DateOn As Global.System.Nullable(Of Date), ByVal Employee As String, ByVal Descri As String, ByVal Status As String, ByVal Phone As String, ByVal Price As Global.System.Nullable(Of Decimal)) As Integer
            ' Command 2. Indexes 0 to 8 follow its column list, and Phone sits at index 7 because
            ' SKFS and FPBH are absent.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (BH Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(BH, String)
            End If
            If (MC Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(MC, String)
            End If
            If (CK Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(CK, String)
            End If
            If (DateOn.HasValue = True) Then
                command.Parameters(3).Value = CType(DateOn.Value, Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Employee Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Employee, String)
            End If
            If (Descri Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Descri, String)
            End If
            If (Status Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(Status, String)
            End If
            If (Phone Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(Phone, String)
            End If
            ' Price is the last parameter here, at index 8. A Price of Nothing stores NULL, not
            ' zero.
            If (Price.HasValue = True) Then
                command.Parameters(8).Value = CType(Price.Value, Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Runs command 3, which takes part in a transaction only if the Transaction setter has
        ''' run. Until then it executes on its own in autocommit mode. Marked as a non-default
        ''' update method for data-source tools.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, False)> _
        Public Overloads Overridable Function SHENHE(ByVal Status As String, ByVal Original_LSDDID As Integer) As Integer
            ' Command 3. Index 0 is the new status and index 1 is the key.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            ' Nothing clears the status to NULL.
            If (Status Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                ' An empty string is stored as empty text, not as NULL.
                command.Parameters(0).Value = CType(Status, String)
            End If
            ' Returns 0 when no row has this key. The caller learns of a missing row only from the
            ' count.
            command.Parameters(1).Value = CType(Original_LSDDID, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Overwrites one row's twelve data columns by key through command 4. Unlike the
        ''' multi-argument Update, it takes no original values and has no read-back SELECT. A
        ''' concurrent change is not detected, and only the affected-row count comes back. Marked as
        ''' a non-default update method for data-source tools.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, False)> _
        Public Overloads Overridable Function UpdateQuery(ByVal BH As String, ByVal MC As String, ByVal CK As String, ByVal DateOn As Global.System.Nullable(Of Date), ByVal Employee As String, ByVal Descri As String, ByVal Status As String, ByVal SKFS As String, ByVal FPBH As String, ByVal Phone As String, ByVal Address As String, ByVal Price As Global.System.Nullable(Of Decimal), ByVal Original_LSDDID As Integer) As Integer
            ' Command 4. Indexes 0 to 11 are the new values and index 12 is the key.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            If (BH Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(BH, String)
            End If
            If (MC Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(MC, String)
            End If
            If (CK Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(CK, String)
            End If
            ' A DateOn without a value writes NULL, which replaces any stored date.
            If (DateOn.HasValue = True) Then
                command.Parameters(3).Value = CType(DateOn.Value, Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Employee Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Employee, String)
            End If
            If (Descri Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Descri, String)
            End If
            If (Status Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(Status, String)
            End If
            If (SKFS Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(SKFS, String)
            End If
            If (FPBH Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(FPBH, String)
            End If
            If (Phone Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(Phone, String)
            End If
            If (Address Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(Address, String)
            End If
            If (Price.HasValue = True) Then
                command.Parameters(11).Value = CType(Price.Value, Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            ' The key is only matched, never changed. Every other column is written, so unchanged
            ' columns must be passed with their current values or they are overwritten.
            command.Parameters(12).Value = CType(Original_LSDDID, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                ' A key that exists gives a count above 0, and a missing key gives 0. No exception
                ' marks a missing row, so the caller must test the count.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function
    End Class

End Namespace
