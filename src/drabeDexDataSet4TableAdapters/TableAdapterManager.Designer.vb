Option Strict Off
Option Explicit On

Namespace drabeDexDataSet4TableAdapters
    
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
        
        ' No form fills a CGTH table of this DataSet; the designers only clear this slot.
        Private _cGTHTableAdapter As Global.System.ComponentModel.Component
        
        Private _cKDNRTableAdapter As CKDNRTableAdapter
        
        Private _cKDTableAdapter As CKDTableAdapter
        
        Private _fKDNRTableAdapter As FKDNRTableAdapter
        
        Private _fKDTableAdapter As FKDTableAdapter
        
        Private _lSDDTableAdapter As LSDDTableAdapter
        
        Private _lSNRTableAdapter As LSNRTableAdapter
        
        Private _tHNRTableAdapter As THNRTableAdapter
        
        Private _tKDTableAdapter As TKDTableAdapter
        
        Private _yUFDTableAdapter As YUFDTableAdapter
        
        Private _zHMXTableAdapter As ZHMXTableAdapter
        
        Private _zHXXTableAdapter As ZHXXTableAdapter
        
        Private _zJRZTableAdapter As ZJRZTableAdapter
        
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
        Public Property CGTHTableAdapter() As Global.System.ComponentModel.Component
            Get
                Return Me._cGTHTableAdapter
            End Get
            Set
                Me._cGTHTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CKDNRTableAdapter() As CKDNRTableAdapter
            Get
                Return Me._cKDNRTableAdapter
            End Get
            Set
                Me._cKDNRTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CKDTableAdapter() As CKDTableAdapter
            Get
                Return Me._cKDTableAdapter
            End Get
            Set
                Me._cKDTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FKDNRTableAdapter() As FKDNRTableAdapter
            Get
                Return Me._fKDNRTableAdapter
            End Get
            Set
                Me._fKDNRTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FKDTableAdapter() As FKDTableAdapter
            Get
                Return Me._fKDTableAdapter
            End Get
            Set
                Me._fKDTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property LSDDTableAdapter() As LSDDTableAdapter
            Get
                Return Me._lSDDTableAdapter
            End Get
            Set
                Me._lSDDTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property LSNRTableAdapter() As LSNRTableAdapter
            Get
                Return Me._lSNRTableAdapter
            End Get
            Set
                Me._lSNRTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property THNRTableAdapter() As THNRTableAdapter
            Get
                Return Me._tHNRTableAdapter
            End Get
            Set
                Me._tHNRTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TKDTableAdapter() As TKDTableAdapter
            Get
                Return Me._tKDTableAdapter
            End Get
            Set
                Me._tKDTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property YUFDTableAdapter() As YUFDTableAdapter
            Get
                Return Me._yUFDTableAdapter
            End Get
            Set
                Me._yUFDTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ZHMXTableAdapter() As ZHMXTableAdapter
            Get
                Return Me._zHMXTableAdapter
            End Get
            Set
                Me._zHMXTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ZHXXTableAdapter() As ZHXXTableAdapter
            Get
                Return Me._zHXXTableAdapter
            End Get
            Set
                Me._zHXXTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ZJRZTableAdapter() As ZJRZTableAdapter
            Get
                Return Me._zJRZTableAdapter
            End Get
            Set
                Me._zJRZTableAdapter = value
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
                If ((Not (Me._cKDNRTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cKDNRTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cKDNRTableAdapter.Connection
                End If
                If ((Not (Me._cKDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cKDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cKDTableAdapter.Connection
                End If
                If ((Not (Me._fKDNRTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fKDNRTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fKDNRTableAdapter.Connection
                End If
                If ((Not (Me._fKDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fKDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fKDTableAdapter.Connection
                End If
                If ((Not (Me._lSDDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lSDDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lSDDTableAdapter.Connection
                End If
                If ((Not (Me._lSNRTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lSNRTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lSNRTableAdapter.Connection
                End If
                If ((Not (Me._tHNRTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tHNRTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tHNRTableAdapter.Connection
                End If
                If ((Not (Me._tKDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tKDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tKDTableAdapter.Connection
                End If
                If ((Not (Me._yUFDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._yUFDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._yUFDTableAdapter.Connection
                End If
                If ((Not (Me._zHMXTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._zHMXTableAdapter.Connection) Is Nothing)) Then
                    Return Me._zHMXTableAdapter.Connection
                End If
                If ((Not (Me._zHXXTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._zHXXTableAdapter.Connection) Is Nothing)) Then
                    Return Me._zHXXTableAdapter.Connection
                End If
                If ((Not (Me._zJRZTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._zJRZTableAdapter.Connection) Is Nothing)) Then
                    Return Me._zJRZTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As drabeDexDataSet4, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._cKDNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.CKDNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._cKDNRTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._cKDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.CKD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._cKDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._fKDNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.FKDNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._fKDNRTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._fKDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.FKD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._fKDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._lSDDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.LSDD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._lSDDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._lSNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.LSNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._lSNRTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._tHNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.THNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tHNRTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._tKDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.TKD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tKDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._yUFDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.YUFD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._yUFDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zHMXTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZHMX.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zHMXTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zHXXTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZHXX.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zHXXTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zJRZTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZJRZ.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                rows = Me.GetRealUpdatedRows(rows, allAddedRows)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zJRZTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As drabeDexDataSet4, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._cKDNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.CKDNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._cKDNRTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._cKDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.CKD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._cKDTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._fKDNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.FKDNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._fKDNRTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._fKDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.FKD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._fKDTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._lSDDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.LSDD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._lSDDTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._lSNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.LSNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._lSNRTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._tHNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.THNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tHNRTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._tKDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.TKD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tKDTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._yUFDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.YUFD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._yUFDTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zHMXTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZHMX.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zHMXTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zHXXTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZHXX.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zHXXTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zJRZTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZJRZ.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zJRZTableAdapter.Update(rows))
                    allAddedRows.AddRange(rows)
                End If
            End If
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As drabeDexDataSet4, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._cKDNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.CKDNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._cKDNRTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._cKDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.CKD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._cKDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._fKDNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.FKDNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._fKDNRTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._fKDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.FKD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._fKDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._lSDDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.LSDD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._lSDDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._lSNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.LSNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._lSNRTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._tHNRTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.THNR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tHNRTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._tKDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.TKD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._tKDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._yUFDTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.YUFD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._yUFDTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zHMXTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZHMX.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zHMXTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zHXXTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZHXX.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zHXXTableAdapter.Update(rows))
                    allChangedRows.AddRange(rows)
                End If
            End If
            If (Not (Me._zJRZTableAdapter) Is Nothing) Then
                Dim rows() As Global.System.Data.DataRow = dataSet.ZJRZ.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (rows) Is Nothing)  _
                            AndAlso (0 < rows.Length)) Then
                    result = (result + Me._zJRZTableAdapter.Update(rows))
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
        Public Overridable Function UpdateAll(ByVal dataSet As drabeDexDataSet4) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._cKDNRTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cKDNRTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._cKDTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cKDTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._fKDNRTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fKDNRTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._fKDTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fKDTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._lSDDTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lSDDTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._lSNRTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lSNRTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._tHNRTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tHNRTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._tKDTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tKDTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._yUFDTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._yUFDTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._zHMXTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._zHMXTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._zHXXTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._zHXXTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager 管理的所有 TableAdapter 必须使用相同的连接字符串。")
            End If
            If ((Not (Me._zJRZTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._zJRZTableAdapter.Connection) = false)) Then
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
                If (Not (Me._cKDNRTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cKDNRTableAdapter, Me._cKDNRTableAdapter.Connection)
                    Me._cKDNRTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cKDNRTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cKDNRTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cKDNRTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cKDNRTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cKDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cKDTableAdapter, Me._cKDTableAdapter.Connection)
                    Me._cKDTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cKDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cKDTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cKDTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cKDTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fKDNRTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fKDNRTableAdapter, Me._fKDNRTableAdapter.Connection)
                    Me._fKDNRTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._fKDNRTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._fKDNRTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fKDNRTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fKDNRTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fKDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fKDTableAdapter, Me._fKDTableAdapter.Connection)
                    Me._fKDTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._fKDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._fKDTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fKDTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fKDTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lSDDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lSDDTableAdapter, Me._lSDDTableAdapter.Connection)
                    Me._lSDDTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._lSDDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._lSDDTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lSDDTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lSDDTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lSNRTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lSNRTableAdapter, Me._lSNRTableAdapter.Connection)
                    Me._lSNRTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._lSNRTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._lSNRTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lSNRTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lSNRTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tHNRTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tHNRTableAdapter, Me._tHNRTableAdapter.Connection)
                    Me._tHNRTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tHNRTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tHNRTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tHNRTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tHNRTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tKDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tKDTableAdapter, Me._tKDTableAdapter.Connection)
                    Me._tKDTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tKDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tKDTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tKDTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tKDTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._yUFDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._yUFDTableAdapter, Me._yUFDTableAdapter.Connection)
                    Me._yUFDTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._yUFDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._yUFDTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._yUFDTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._yUFDTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._zHMXTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._zHMXTableAdapter, Me._zHMXTableAdapter.Connection)
                    Me._zHMXTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._zHMXTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._zHMXTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._zHMXTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._zHMXTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._zHXXTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._zHXXTableAdapter, Me._zHXXTableAdapter.Connection)
                    Me._zHXXTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._zHXXTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._zHXXTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._zHXXTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._zHXXTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._zJRZTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._zJRZTableAdapter, Me._zJRZTableAdapter.Connection)
                    Me._zJRZTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._zJRZTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._zJRZTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._zJRZTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._zJRZTableAdapter.Adapter)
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
                If (Not (Me._cKDNRTableAdapter) Is Nothing) Then
                    Me._cKDNRTableAdapter.Connection = CType(revertConnections(Me._cKDNRTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cKDNRTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cKDTableAdapter) Is Nothing) Then
                    Me._cKDTableAdapter.Connection = CType(revertConnections(Me._cKDTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cKDTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fKDNRTableAdapter) Is Nothing) Then
                    Me._fKDNRTableAdapter.Connection = CType(revertConnections(Me._fKDNRTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._fKDNRTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fKDTableAdapter) Is Nothing) Then
                    Me._fKDTableAdapter.Connection = CType(revertConnections(Me._fKDTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._fKDTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lSDDTableAdapter) Is Nothing) Then
                    Me._lSDDTableAdapter.Connection = CType(revertConnections(Me._lSDDTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._lSDDTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lSNRTableAdapter) Is Nothing) Then
                    Me._lSNRTableAdapter.Connection = CType(revertConnections(Me._lSNRTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._lSNRTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tHNRTableAdapter) Is Nothing) Then
                    Me._tHNRTableAdapter.Connection = CType(revertConnections(Me._tHNRTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tHNRTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tKDTableAdapter) Is Nothing) Then
                    Me._tKDTableAdapter.Connection = CType(revertConnections(Me._tKDTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tKDTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._yUFDTableAdapter) Is Nothing) Then
                    Me._yUFDTableAdapter.Connection = CType(revertConnections(Me._yUFDTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._yUFDTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._zHMXTableAdapter) Is Nothing) Then
                    Me._zHMXTableAdapter.Connection = CType(revertConnections(Me._zHMXTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._zHMXTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._zHXXTableAdapter) Is Nothing) Then
                    Me._zHXXTableAdapter.Connection = CType(revertConnections(Me._zHXXTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._zHXXTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._zJRZTableAdapter) Is Nothing) Then
                    Me._zJRZTableAdapter.Connection = CType(revertConnections(Me._zJRZTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._zJRZTableAdapter.Transaction = Nothing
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
