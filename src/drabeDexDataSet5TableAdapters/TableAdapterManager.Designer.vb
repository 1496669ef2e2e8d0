Option Strict Off
Option Explicit On

Namespace drabeDexDataSet5TableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _fYDTableAdapter As FYDTableAdapter
        
        Private _pDDNRTableAdapter As PDDNRTableAdapter
        
        Private _pDDTableAdapter As PDDTableAdapter
        
        Private _sRDTableAdapter As SRDTableAdapter
        
        ' No form fills a ZJZZ table of this DataSet; the designers only clear this slot.
        Private _zJZZTableAdapter As Global.System.ComponentModel.Component
        
        Private _zKDNRTableAdapter As ZKDNRTableAdapter
        
        Private _zKDTableAdapter As ZKDTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FYDTableAdapter() As FYDTableAdapter
            Get
                Return Me._fYDTableAdapter
            End Get
            Set
                Me._fYDTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PDDNRTableAdapter() As PDDNRTableAdapter
            Get
                Return Me._pDDNRTableAdapter
            End Get
            Set
                Me._pDDNRTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PDDTableAdapter() As PDDTableAdapter
            Get
                Return Me._pDDTableAdapter
            End Get
            Set
                Me._pDDTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SRDTableAdapter() As SRDTableAdapter
            Get
                Return Me._sRDTableAdapter
            End Get
            Set
                Me._sRDTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ZJZZTableAdapter() As Global.System.ComponentModel.Component
            Get
                Return Me._zJZZTableAdapter
            End Get
            Set
                Me._zJZZTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ZKDNRTableAdapter() As ZKDNRTableAdapter
            Get
                Return Me._zKDNRTableAdapter
            End Get
            Set
                Me._zKDNRTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ZKDTableAdapter() As ZKDTableAdapter
            Get
                Return Me._zKDTableAdapter
            End Get
            Set
                Me._zKDTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._fYDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fYDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fYDTableAdapter.Connection
                End If
                If ((Not (Me._pDDNRTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pDDNRTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pDDNRTableAdapter.Connection
                End If
                If ((Not (Me._pDDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pDDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pDDTableAdapter.Connection
                End If
                If ((Not (Me._sRDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sRDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sRDTableAdapter.Connection
                End If
                If ((Not (Me._zKDNRTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._zKDNRTableAdapter.Connection) Is Nothing)) Then
                    Return Me._zKDNRTableAdapter.Connection
                End If
                If ((Not (Me._zKDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._zKDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._zKDTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As drabeDexDataSet5, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._fYDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.FYD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._fYDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pDDNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.PDDNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pDDNRTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pDDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.PDD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pDDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._sRDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.SRD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._sRDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zKDNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZKDNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zKDNRTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zKDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZKD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zKDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As drabeDexDataSet5, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._fYDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.FYD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._fYDTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pDDNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.PDDNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pDDNRTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pDDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.PDD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pDDTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._sRDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.SRD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._sRDTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zKDNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZKDNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zKDNRTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zKDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZKD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zKDTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As drabeDexDataSet5, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._fYDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.FYD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._fYDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pDDNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.PDDNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pDDNRTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._pDDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.PDD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._pDDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._sRDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.SRD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._sRDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zKDNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZKDNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zKDNRTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zKDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZKD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zKDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As drabeDexDataSet5) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._fYDTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fYDTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._pDDNRTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pDDNRTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._pDDTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pDDTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._sRDTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sRDTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._zKDNRTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._zKDNRTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._zKDTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._zKDTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager 不包含连接信息。请将每个 TableAdapterManager TableAdapter 属性设置为有效的 TableAdapter 实例。")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                If (Not (Me._fYDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fYDTableAdapter, Me._fYDTableAdapter.Connection)
                    Me._fYDTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._fYDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._fYDTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fYDTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fYDTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pDDNRTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pDDNRTableAdapter, Me._pDDNRTableAdapter.Connection)
                    Me._pDDNRTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._pDDNRTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._pDDNRTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pDDNRTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pDDNRTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pDDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pDDTableAdapter, Me._pDDTableAdapter.Connection)
                    Me._pDDTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._pDDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._pDDTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pDDTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pDDTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sRDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sRDTableAdapter, Me._sRDTableAdapter.Connection)
                    Me._sRDTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sRDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sRDTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sRDTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sRDTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._zKDNRTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._zKDNRTableAdapter, Me._zKDNRTableAdapter.Connection)
                    Me._zKDNRTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._zKDNRTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._zKDNRTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._zKDNRTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._zKDNRTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._zKDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._zKDTableAdapter, Me._zKDTableAdapter.Connection)
                    Me._zKDTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._zKDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._zKDTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._zKDTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._zKDTableAdapter.Adapter)
                    End If
                End If
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                workTransaction.Commit
                For Each row As Global.System.Data.DataRow In allAddedRows.ToArray
                    row.AcceptChanges
                Next
                For Each row As Global.System.Data.DataRow In allChangedRows.ToArray
                    row.AcceptChanges
                Next
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    For Each row As Global.System.Data.DataRow In allAddedRows.ToArray
                        row.AcceptChanges
                        row.SetAdded
                    Next
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._fYDTableAdapter) Is Nothing) Then
                    Me._fYDTableAdapter.Connection = CType(revertConnections(Me._fYDTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._fYDTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pDDNRTableAdapter) Is Nothing) Then
                    Me._pDDNRTableAdapter.Connection = CType(revertConnections(Me._pDDNRTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._pDDNRTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pDDTableAdapter) Is Nothing) Then
                    Me._pDDTableAdapter.Connection = CType(revertConnections(Me._pDDTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._pDDTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sRDTableAdapter) Is Nothing) Then
                    Me._sRDTableAdapter.Connection = CType(revertConnections(Me._sRDTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sRDTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._zKDNRTableAdapter) Is Nothing) Then
                    Me._zKDNRTableAdapter.Connection = CType(revertConnections(Me._zKDNRTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._zKDNRTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._zKDTableAdapter) Is Nothing) Then
                    Me._zKDTableAdapter.Connection = CType(revertConnections(Me._zKDTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._zKDTableAdapter.Transaction = Nothing
                End If
                For Each adapter As Global.System.Data.Common.DataAdapter In adaptersWithAcceptChangesDuringUpdate
                    adapter.AcceptChangesDuringUpdate = true
                Next
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
