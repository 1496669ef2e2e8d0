Option Strict Off
Option Explicit On

Namespace drabeDexDataSet10TableAdapters
    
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
        
        Private _cKD1TableAdapter As CKD1TableAdapter
        
        Private _cKD2TableAdapter As CKD2TableAdapter
        
        Private _cKD3TableAdapter As CKD3TableAdapter
        
        Private _cKD4TableAdapter As CKD4TableAdapter
        
        Private _cKDTableAdapter As CKDTableAdapter
        
        ' No form fills a RKD1 table of this DataSet; the designers only clear this slot.
        Private _rKD1TableAdapter As Global.System.ComponentModel.Component
        
        ' No form fills a RKD2 table of this DataSet; the designers only clear this slot.
        Private _rKD2TableAdapter As Global.System.ComponentModel.Component
        
        ' No form fills a RKD3 table of this DataSet; the designers only clear this slot.
        Private _rKD3TableAdapter As Global.System.ComponentModel.Component
        
        ' No form fills a RKD4 table of this DataSet; the designers only clear this slot.
        Private _rKD4TableAdapter As Global.System.ComponentModel.Component
        
        ' No form fills a RKD5 table of this DataSet; the designers only clear this slot.
        Private _rKD5TableAdapter As Global.System.ComponentModel.Component
        
        ' No form fills a RKD table of this DataSet; the designers only clear this slot.
        Private _rKDTableAdapter As Global.System.ComponentModel.Component
        
        Private _sKJL1TableAdapter As SKJL1TableAdapter
        
        Private _sKJL2TableAdapter As SKJL2TableAdapter
        
        Private _sKJLTableAdapter As SKJLTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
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
        Public Property CKD1TableAdapter() As CKD1TableAdapter
            Get
                Return Me._cKD1TableAdapter
            End Get
            Set
                Me._cKD1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CKD2TableAdapter() As CKD2TableAdapter
            Get
                Return Me._cKD2TableAdapter
            End Get
            Set
                Me._cKD2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CKD3TableAdapter() As CKD3TableAdapter
            Get
                Return Me._cKD3TableAdapter
            End Get
            Set
                Me._cKD3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CKD4TableAdapter() As CKD4TableAdapter
            Get
                Return Me._cKD4TableAdapter
            End Get
            Set
                Me._cKD4TableAdapter = value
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
        Public Property RKD1TableAdapter() As Global.System.ComponentModel.Component
            Get
                Return Me._rKD1TableAdapter
            End Get
            Set
                Me._rKD1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RKD2TableAdapter() As Global.System.ComponentModel.Component
            Get
                Return Me._rKD2TableAdapter
            End Get
            Set
                Me._rKD2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RKD3TableAdapter() As Global.System.ComponentModel.Component
            Get
                Return Me._rKD3TableAdapter
            End Get
            Set
                Me._rKD3TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RKD4TableAdapter() As Global.System.ComponentModel.Component
            Get
                Return Me._rKD4TableAdapter
            End Get
            Set
                Me._rKD4TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RKD5TableAdapter() As Global.System.ComponentModel.Component
            Get
                Return Me._rKD5TableAdapter
            End Get
            Set
                Me._rKD5TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RKDTableAdapter() As Global.System.ComponentModel.Component
            Get
                Return Me._rKDTableAdapter
            End Get
            Set
                Me._rKDTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SKJL1TableAdapter() As SKJL1TableAdapter
            Get
                Return Me._sKJL1TableAdapter
            End Get
            Set
                Me._sKJL1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SKJL2TableAdapter() As SKJL2TableAdapter
            Get
                Return Me._sKJL2TableAdapter
            End Get
            Set
                Me._sKJL2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SKJLTableAdapter() As SKJLTableAdapter
            Get
                Return Me._sKJLTableAdapter
            End Get
            Set
                Me._sKJLTableAdapter = value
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
