Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("drabeDexDataSet3"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class drabeDexDataSet3
    Inherits Global.System.Data.DataSet
    
    Private tableCGDD As CGDDDataTable
    
    Private tableCGDDNR As CGDDNRDataTable
    
    Private tableCGHT As CGHTDataTable
    
    Private tableCGSQ As CGSQDataTable
    
    Private tableCGSQNR As CGSQNRDataTable
    
    Private tableCGTH As CGTHDataTable
    
    Private tableCGXJD As CGXJDDataTable
    
    Private tableCGXJNR As CGXJNRDataTable
    
    Private tableDHD As DHDDataTable
    
    Private tableDHDNR As DHDNRDataTable
    
    Private tableDQKC As DQKCDataTable
    
    Private tableDataTable1 As DataTable1DataTable
    
    Private tableDataTable2 As DataTable2DataTable
    
    Private tableGYSXZ As GYSXZDataTable
    
    Private tableGYSXZ1 As GYSXZ1DataTable
    
    Private tableKCZ As KCZDataTable
    
    Private tableKCZNR As KCZNRDataTable
    
    Private tableLSXJNR As LSXJNRDataTable
    
    Private tableRKD As RKDDataTable
    
    Private tableRKDNR As RKDNRDataTable
    
    Private tableXJDYDD As XJDYDDDataTable
    
    Private tableYFD As YFDDataTable
    
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CGDD() As CGDDDataTable
        Get
            Return Me.tableCGDD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CGDDNR() As CGDDNRDataTable
        Get
            Return Me.tableCGDDNR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CGHT() As CGHTDataTable
        Get
            Return Me.tableCGHT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CGSQ() As CGSQDataTable
        Get
            Return Me.tableCGSQ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CGSQNR() As CGSQNRDataTable
        Get
            Return Me.tableCGSQNR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CGTH() As CGTHDataTable
        Get
            Return Me.tableCGTH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CGXJD() As CGXJDDataTable
        Get
            Return Me.tableCGXJD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CGXJNR() As CGXJNRDataTable
        Get
            Return Me.tableCGXJNR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DHD() As DHDDataTable
        Get
            Return Me.tableDHD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DHDNR() As DHDNRDataTable
        Get
            Return Me.tableDHDNR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DQKC() As DQKCDataTable
        Get
            Return Me.tableDQKC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable2() As DataTable2DataTable
        Get
            Return Me.tableDataTable2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GYSXZ() As GYSXZDataTable
        Get
            Return Me.tableGYSXZ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GYSXZ1() As GYSXZ1DataTable
        Get
            Return Me.tableGYSXZ1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KCZ() As KCZDataTable
        Get
            Return Me.tableKCZ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KCZNR() As KCZNRDataTable
        Get
            Return Me.tableKCZNR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LSXJNR() As LSXJNRDataTable
        Get
            Return Me.tableLSXJNR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RKD() As RKDDataTable
        Get
            Return Me.tableRKD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RKDNR() As RKDNRDataTable
        Get
            Return Me.tableRKDNR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property XJDYDD() As XJDYDDDataTable
        Get
            Return Me.tableXJDYDD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property YFD() As YFDDataTable
        Get
            Return Me.tableYFD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "drabeDexDataSet3"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/drabeDexDataSet3.xsd"
        Me.EnforceConstraints = true
        Me.tableCGDD = New CGDDDataTable()
        MyBase.Tables.Add(Me.tableCGDD)
        Me.tableCGDDNR = New CGDDNRDataTable()
        MyBase.Tables.Add(Me.tableCGDDNR)
        Me.tableCGHT = New CGHTDataTable()
        MyBase.Tables.Add(Me.tableCGHT)
        Me.tableCGSQ = New CGSQDataTable()
        MyBase.Tables.Add(Me.tableCGSQ)
        Me.tableCGSQNR = New CGSQNRDataTable()
        MyBase.Tables.Add(Me.tableCGSQNR)
        Me.tableCGTH = New CGTHDataTable()
        MyBase.Tables.Add(Me.tableCGTH)
        Me.tableCGXJD = New CGXJDDataTable()
        MyBase.Tables.Add(Me.tableCGXJD)
        Me.tableCGXJNR = New CGXJNRDataTable()
        MyBase.Tables.Add(Me.tableCGXJNR)
        Me.tableDHD = New DHDDataTable()
        MyBase.Tables.Add(Me.tableDHD)
        Me.tableDHDNR = New DHDNRDataTable()
        MyBase.Tables.Add(Me.tableDHDNR)
        Me.tableDQKC = New DQKCDataTable()
        MyBase.Tables.Add(Me.tableDQKC)
        Me.tableDataTable1 = New DataTable1DataTable()
        MyBase.Tables.Add(Me.tableDataTable1)
        Me.tableDataTable2 = New DataTable2DataTable()
        MyBase.Tables.Add(Me.tableDataTable2)
        Me.tableGYSXZ = New GYSXZDataTable()
        MyBase.Tables.Add(Me.tableGYSXZ)
        Me.tableGYSXZ1 = New GYSXZ1DataTable()
        MyBase.Tables.Add(Me.tableGYSXZ1)
        Me.tableKCZ = New KCZDataTable()
        MyBase.Tables.Add(Me.tableKCZ)
        Me.tableKCZNR = New KCZNRDataTable()
        MyBase.Tables.Add(Me.tableKCZNR)
        Me.tableLSXJNR = New LSXJNRDataTable()
        MyBase.Tables.Add(Me.tableLSXJNR)
        Me.tableRKD = New RKDDataTable()
        MyBase.Tables.Add(Me.tableRKD)
        Me.tableRKDNR = New RKDNRDataTable()
        MyBase.Tables.Add(Me.tableRKDNR)
        Me.tableXJDYDD = New XJDYDDDataTable()
        MyBase.Tables.Add(Me.tableXJDYDD)
        Me.tableYFD = New YFDDataTable()
        MyBase.Tables.Add(Me.tableYFD)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CGDDDataTable
        Inherits Global.System.Data.TypedTableBase(Of CGDDRow)
        
        Private columnCGDDID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnDateOn As Global.System.Data.DataColumn
        
        Private columnLX As Global.System.Data.DataColumn
        
        Private columnCK As Global.System.Data.DataColumn
        
        Private columnEmployee As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnGYS As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnHTBH As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnJHFS As Global.System.Data.DataColumn
        
        Private columnJHSJ As Global.System.Data.DataColumn
        
        Private columnJHAddress As Global.System.Data.DataColumn
        
        Private columnFKYD As Global.System.Data.DataColumn
        
        Private columnZFFS As Global.System.Data.DataColumn
        
        Private columnSFKP As Global.System.Data.DataColumn
        
        Private columnFPLX As Global.System.Data.DataColumn
        
        Private columnJSFS As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        Private columnDYSQDBH As Global.System.Data.DataColumn
        
        Private columnYFDH As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CGDD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CGDDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CGDDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CGDDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCGDDID = New Global.System.Data.DataColumn("CGDDID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGDDID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnDateOn = New Global.System.Data.DataColumn("DateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOn)
            Me.columnLX = New Global.System.Data.DataColumn("LX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLX)
            Me.columnCK = New Global.System.Data.DataColumn("CK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK)
            Me.columnEmployee = New Global.System.Data.DataColumn("Employee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployee)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnGYS = New Global.System.Data.DataColumn("GYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGYS)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnHTBH = New Global.System.Data.DataColumn("HTBH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTBH)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnJHFS = New Global.System.Data.DataColumn("JHFS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHFS)
            Me.columnJHSJ = New Global.System.Data.DataColumn("JHSJ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHSJ)
            Me.columnJHAddress = New Global.System.Data.DataColumn("JHAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHAddress)
            Me.columnFKYD = New Global.System.Data.DataColumn("FKYD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFKYD)
            Me.columnZFFS = New Global.System.Data.DataColumn("ZFFS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZFFS)
            Me.columnSFKP = New Global.System.Data.DataColumn("SFKP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFKP)
            Me.columnFPLX = New Global.System.Data.DataColumn("FPLX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPLX)
            Me.columnJSFS = New Global.System.Data.DataColumn("JSFS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJSFS)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.columnDYSQDBH = New Global.System.Data.DataColumn("DYSQDBH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDYSQDBH)
            Me.columnYFDH = New Global.System.Data.DataColumn("YFDH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYFDH)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCGDDID}, true))
            Me.columnCGDDID.AutoIncrement = true
            Me.columnCGDDID.AutoIncrementSeed = -1
            Me.columnCGDDID.AutoIncrementStep = -1
            Me.columnCGDDID.AllowDBNull = false
            Me.columnCGDDID.ReadOnly = true
            Me.columnCGDDID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnLX.MaxLength = 50
            Me.columnCK.MaxLength = 50
            Me.columnEmployee.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnStatus.MaxLength = 10
            Me.columnGYS.MaxLength = 50
            Me.columnAddress.MaxLength = 50
            Me.columnHTBH.MaxLength = 50
            Me.columnPhone.MaxLength = 50
            Me.columnJHFS.MaxLength = 50
            Me.columnJHAddress.MaxLength = 50
            Me.columnFKYD.MaxLength = 50
            Me.columnZFFS.MaxLength = 50
            Me.columnSFKP.MaxLength = 10
            Me.columnFPLX.MaxLength = 50
            Me.columnJSFS.MaxLength = 50
            Me.columnDescri.MaxLength = 250
            Me.columnDYSQDBH.MaxLength = 50
            Me.columnYFDH.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CGDDNRDataTable
        Inherits Global.System.Data.TypedTableBase(Of CGDDNRRow)
        
        Private columnCGDDNRID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnSL As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnGuiG As Global.System.Data.DataColumn
        
        Private columnJLDW As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CGDDNR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CGDDNRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CGDDNRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CGDDNRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCGDDNRID = New Global.System.Data.DataColumn("CGDDNRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGDDNRID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnSL = New Global.System.Data.DataColumn("SL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnGuiG = New Global.System.Data.DataColumn("GuiG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuiG)
            Me.columnJLDW = New Global.System.Data.DataColumn("JLDW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJLDW)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCGDDNRID}, true))
            Me.columnCGDDNRID.AutoIncrement = true
            Me.columnCGDDNRID.AutoIncrementSeed = -1
            Me.columnCGDDNRID.AutoIncrementStep = -1
            Me.columnCGDDNRID.AllowDBNull = false
            Me.columnCGDDNRID.ReadOnly = true
            Me.columnCGDDNRID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnMC.MaxLength = 50
            Me.columnGuiG.MaxLength = 50
            Me.columnJLDW.MaxLength = 50
            Me.columnDescri.MaxLength = 250
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CGHTDataTable
        Inherits Global.System.Data.TypedTableBase(Of CGHTRow)
        
        Private columnCGHTID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnDateOn As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnLX As Global.System.Data.DataColumn
        
        Private columnGYS As Global.System.Data.DataColumn
        
        Private columnYFDB As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnQYDD As Global.System.Data.DataColumn
        
        Private columnJFDB As Global.System.Data.DataColumn
        
        Private columnSXSJ As Global.System.Data.DataColumn
        
        Private columnZZSJ As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnFKQX As Global.System.Data.DataColumn
        
        Private columnFKLX As Global.System.Data.DataColumn
        
        Private columnFKFS As Global.System.Data.DataColumn
        
        Private columnHTTK As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        Private columnCGDB As Global.System.Data.DataColumn
        
        Private columnCGBM As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CGHT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CGHTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CGHTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CGHTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCGHTID = New Global.System.Data.DataColumn("CGHTID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGHTID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnDateOn = New Global.System.Data.DataColumn("DateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOn)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnLX = New Global.System.Data.DataColumn("LX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLX)
            Me.columnGYS = New Global.System.Data.DataColumn("GYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGYS)
            Me.columnYFDB = New Global.System.Data.DataColumn("YFDB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYFDB)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnQYDD = New Global.System.Data.DataColumn("QYDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQYDD)
            Me.columnJFDB = New Global.System.Data.DataColumn("JFDB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFDB)
            Me.columnSXSJ = New Global.System.Data.DataColumn("SXSJ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSXSJ)
            Me.columnZZSJ = New Global.System.Data.DataColumn("ZZSJ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZZSJ)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnFKQX = New Global.System.Data.DataColumn("FKQX", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFKQX)
            Me.columnFKLX = New Global.System.Data.DataColumn("FKLX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFKLX)
            Me.columnFKFS = New Global.System.Data.DataColumn("FKFS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFKFS)
            Me.columnHTTK = New Global.System.Data.DataColumn("HTTK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTTK)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.columnCGDB = New Global.System.Data.DataColumn("CGDB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGDB)
            Me.columnCGBM = New Global.System.Data.DataColumn("CGBM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGBM)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCGHTID}, true))
            Me.columnCGHTID.AutoIncrement = true
            Me.columnCGHTID.AutoIncrementSeed = -1
            Me.columnCGHTID.AutoIncrementStep = -1
            Me.columnCGHTID.AllowDBNull = false
            Me.columnCGHTID.ReadOnly = true
            Me.columnCGHTID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnMC.MaxLength = 50
            Me.columnLX.MaxLength = 50
            Me.columnGYS.MaxLength = 50
            Me.columnYFDB.MaxLength = 50
            Me.columnPhone.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnAddress.MaxLength = 50
            Me.columnQYDD.MaxLength = 50
            Me.columnJFDB.MaxLength = 50
            Me.columnFKLX.MaxLength = 50
            Me.columnFKFS.MaxLength = 50
            Me.columnHTTK.MaxLength = 210
            Me.columnDescri.MaxLength = 210
            Me.columnCGDB.MaxLength = 50
            Me.columnCGBM.MaxLength = 50
            Me.columnStatus.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CGSQDataTable
        Inherits Global.System.Data.TypedTableBase(Of CGSQRow)
        
        Private columnCGSQID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnDateOn As Global.System.Data.DataColumn
        
        Private columnLX As Global.System.Data.DataColumn
        
        Private columnCK As Global.System.Data.DataColumn
        
        Private columnEmployee As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CGSQ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CGSQDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CGSQRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CGSQRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCGSQID = New Global.System.Data.DataColumn("CGSQID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGSQID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnDateOn = New Global.System.Data.DataColumn("DateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOn)
            Me.columnLX = New Global.System.Data.DataColumn("LX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLX)
            Me.columnCK = New Global.System.Data.DataColumn("CK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK)
            Me.columnEmployee = New Global.System.Data.DataColumn("Employee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployee)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCGSQID}, true))
            Me.columnCGSQID.AutoIncrement = true
            Me.columnCGSQID.AutoIncrementSeed = -1
            Me.columnCGSQID.AutoIncrementStep = -1
            Me.columnCGSQID.AllowDBNull = false
            Me.columnCGSQID.ReadOnly = true
            Me.columnCGSQID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnLX.MaxLength = 50
            Me.columnCK.MaxLength = 50
            Me.columnEmployee.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnDescri.MaxLength = 250
            Me.columnStatus.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CGSQNRDataTable
        Inherits Global.System.Data.TypedTableBase(Of CGSQNRRow)
        
        Private columnCGSQNRID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnGuiG As Global.System.Data.DataColumn
        
        Private columnJLDW As Global.System.Data.DataColumn
        
        Private columnSL As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CGSQNR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CGSQNRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CGSQNRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CGSQNRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCGSQNRID = New Global.System.Data.DataColumn("CGSQNRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGSQNRID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnGuiG = New Global.System.Data.DataColumn("GuiG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuiG)
            Me.columnJLDW = New Global.System.Data.DataColumn("JLDW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJLDW)
            Me.columnSL = New Global.System.Data.DataColumn("SL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCGSQNRID}, true))
            Me.columnCGSQNRID.AutoIncrement = true
            Me.columnCGSQNRID.AutoIncrementSeed = -1
            Me.columnCGSQNRID.AutoIncrementStep = -1
            Me.columnCGSQNRID.AllowDBNull = false
            Me.columnCGSQNRID.ReadOnly = true
            Me.columnCGSQNRID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnMC.MaxLength = 50
            Me.columnGuiG.MaxLength = 50
            Me.columnJLDW.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnDescri.MaxLength = 250
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CGTHDataTable
        Inherits Global.System.Data.TypedTableBase(Of CGTHRow)
        
        Private columnCGTHID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnCK As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnDateOn As Global.System.Data.DataColumn
        
        Private columnEmployee As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CGTH"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CGTHDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CGTHRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CGTHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCGTHID = New Global.System.Data.DataColumn("CGTHID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGTHID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnCK = New Global.System.Data.DataColumn("CK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnDateOn = New Global.System.Data.DataColumn("DateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOn)
            Me.columnEmployee = New Global.System.Data.DataColumn("Employee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployee)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCGTHID}, true))
            Me.columnCGTHID.AutoIncrement = true
            Me.columnCGTHID.AutoIncrementSeed = -1
            Me.columnCGTHID.AutoIncrementStep = -1
            Me.columnCGTHID.AllowDBNull = false
            Me.columnCGTHID.ReadOnly = true
            Me.columnCGTHID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnCK.MaxLength = 50
            Me.columnMC.MaxLength = 50
            Me.columnEmployee.MaxLength = 50
            Me.columnDescri.MaxLength = 50
            Me.columnStatus.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CGXJDDataTable
        Inherits Global.System.Data.TypedTableBase(Of CGXJDRow)
        
        Private columnCGXJDID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnDateOn As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnGLDD As Global.System.Data.DataColumn
        
        Private columnDateOff As Global.System.Data.DataColumn
        
        Private columnGYS As Global.System.Data.DataColumn
        
        Private columnEmployee As Global.System.Data.DataColumn
        
        Private columnSHR As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CGXJD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CGXJDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CGXJDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CGXJDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCGXJDID = New Global.System.Data.DataColumn("CGXJDID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGXJDID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnDateOn = New Global.System.Data.DataColumn("DateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOn)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnGLDD = New Global.System.Data.DataColumn("GLDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLDD)
            Me.columnDateOff = New Global.System.Data.DataColumn("DateOff", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOff)
            Me.columnGYS = New Global.System.Data.DataColumn("GYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGYS)
            Me.columnEmployee = New Global.System.Data.DataColumn("Employee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployee)
            Me.columnSHR = New Global.System.Data.DataColumn("SHR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHR)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCGXJDID}, true))
            Me.columnCGXJDID.AutoIncrement = true
            Me.columnCGXJDID.AutoIncrementSeed = -1
            Me.columnCGXJDID.AutoIncrementStep = -1
            Me.columnCGXJDID.AllowDBNull = false
            Me.columnCGXJDID.ReadOnly = true
            Me.columnCGXJDID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnGLDD.MaxLength = 50
            Me.columnGYS.MaxLength = 50
            Me.columnEmployee.MaxLength = 50
            Me.columnSHR.MaxLength = 50
            Me.columnDescri.MaxLength = 250
            Me.columnStatus.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CGXJNRDataTable
        Inherits Global.System.Data.TypedTableBase(Of CGXJNRRow)
        
        Private columnCGXJNRID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnGuiG As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnShuiL As Global.System.Data.DataColumn
        
        Private columnZongE As Global.System.Data.DataColumn
        
        Private columnJLDW As Global.System.Data.DataColumn
        
        Private columnGYS As Global.System.Data.DataColumn
        
        Private columnGLDD As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CGXJNR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CGXJNRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CGXJNRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CGXJNRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCGXJNRID = New Global.System.Data.DataColumn("CGXJNRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGXJNRID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnGuiG = New Global.System.Data.DataColumn("GuiG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuiG)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnShuiL = New Global.System.Data.DataColumn("ShuiL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuiL)
            Me.columnZongE = New Global.System.Data.DataColumn("ZongE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZongE)
            Me.columnJLDW = New Global.System.Data.DataColumn("JLDW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJLDW)
            Me.columnGYS = New Global.System.Data.DataColumn("GYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGYS)
            Me.columnGLDD = New Global.System.Data.DataColumn("GLDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGLDD)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCGXJNRID}, true))
            Me.columnCGXJNRID.AutoIncrement = true
            Me.columnCGXJNRID.AutoIncrementSeed = -1
            Me.columnCGXJNRID.AutoIncrementStep = -1
            Me.columnCGXJNRID.AllowDBNull = false
            Me.columnCGXJNRID.ReadOnly = true
            Me.columnCGXJNRID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnMC.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnGuiG.MaxLength = 50
            Me.columnJLDW.MaxLength = 50
            Me.columnGYS.MaxLength = 50
            Me.columnGLDD.MaxLength = 50
            Me.columnDescri.MaxLength = 250
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DHDDataTable
        Inherits Global.System.Data.TypedTableBase(Of DHDRow)
        
        Private columnDHDID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnDDBH As Global.System.Data.DataColumn
        
        Private columnDaetOn As Global.System.Data.DataColumn
        
        Private columnCGLX As Global.System.Data.DataColumn
        
        Private columnCK As Global.System.Data.DataColumn
        
        Private columnGYS As Global.System.Data.DataColumn
        
        Private columnJHFS As Global.System.Data.DataColumn
        
        Private columnJHSJ As Global.System.Data.DataColumn
        
        Private columnJHR As Global.System.Data.DataColumn
        
        Private columnJHAddress As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnFKYD As Global.System.Data.DataColumn
        
        Private columnSFKP As Global.System.Data.DataColumn
        
        Private columnFPLX As Global.System.Data.DataColumn
        
        Private columnJKFS As Global.System.Data.DataColumn
        
        Private columnZFFS As Global.System.Data.DataColumn
        
        Private columnYFJS As Global.System.Data.DataColumn
        
        Private columnYunFei As Global.System.Data.DataColumn
        
        Private columnWLGS As Global.System.Data.DataColumn
        
        Private columnWLLXR As Global.System.Data.DataColumn
        
        Private columnWLPhone As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnJBR As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DHD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DHDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DHDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DHDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDHDID = New Global.System.Data.DataColumn("DHDID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDHDID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnDDBH = New Global.System.Data.DataColumn("DDBH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDDBH)
            Me.columnDaetOn = New Global.System.Data.DataColumn("DaetOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaetOn)
            Me.columnCGLX = New Global.System.Data.DataColumn("CGLX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGLX)
            Me.columnCK = New Global.System.Data.DataColumn("CK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK)
            Me.columnGYS = New Global.System.Data.DataColumn("GYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGYS)
            Me.columnJHFS = New Global.System.Data.DataColumn("JHFS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHFS)
            Me.columnJHSJ = New Global.System.Data.DataColumn("JHSJ", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHSJ)
            Me.columnJHR = New Global.System.Data.DataColumn("JHR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHR)
            Me.columnJHAddress = New Global.System.Data.DataColumn("JHAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHAddress)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnFKYD = New Global.System.Data.DataColumn("FKYD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFKYD)
            Me.columnSFKP = New Global.System.Data.DataColumn("SFKP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFKP)
            Me.columnFPLX = New Global.System.Data.DataColumn("FPLX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPLX)
            Me.columnJKFS = New Global.System.Data.DataColumn("JKFS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJKFS)
            Me.columnZFFS = New Global.System.Data.DataColumn("ZFFS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZFFS)
            Me.columnYFJS = New Global.System.Data.DataColumn("YFJS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYFJS)
            Me.columnYunFei = New Global.System.Data.DataColumn("YunFei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYunFei)
            Me.columnWLGS = New Global.System.Data.DataColumn("WLGS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWLGS)
            Me.columnWLLXR = New Global.System.Data.DataColumn("WLLXR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWLLXR)
            Me.columnWLPhone = New Global.System.Data.DataColumn("WLPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWLPhone)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnJBR = New Global.System.Data.DataColumn("JBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJBR)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDHDID}, true))
            Me.columnDHDID.AutoIncrement = true
            Me.columnDHDID.AutoIncrementSeed = -1
            Me.columnDHDID.AutoIncrementStep = -1
            Me.columnDHDID.AllowDBNull = false
            Me.columnDHDID.ReadOnly = true
            Me.columnDHDID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnDDBH.MaxLength = 50
            Me.columnCGLX.MaxLength = 50
            Me.columnCK.MaxLength = 50
            Me.columnGYS.MaxLength = 50
            Me.columnJHFS.MaxLength = 50
            Me.columnJHR.MaxLength = 50
            Me.columnJHAddress.MaxLength = 50
            Me.columnPhone.MaxLength = 50
            Me.columnFKYD.MaxLength = 150
            Me.columnSFKP.MaxLength = 50
            Me.columnFPLX.MaxLength = 50
            Me.columnJKFS.MaxLength = 50
            Me.columnZFFS.MaxLength = 50
            Me.columnYFJS.MaxLength = 50
            Me.columnWLGS.MaxLength = 50
            Me.columnWLLXR.MaxLength = 50
            Me.columnWLPhone.MaxLength = 50
            Me.columnJBR.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnDescri.MaxLength = 250
            Me.columnStatus.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DHDNRDataTable
        Inherits Global.System.Data.TypedTableBase(Of DHDNRRow)
        
        Private columnDHDNRID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnSL As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnGuiG As Global.System.Data.DataColumn
        
        Private columnJLDW As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DHDNR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DHDNRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DHDNRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DHDNRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDHDNRID = New Global.System.Data.DataColumn("DHDNRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDHDNRID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnSL = New Global.System.Data.DataColumn("SL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnGuiG = New Global.System.Data.DataColumn("GuiG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuiG)
            Me.columnJLDW = New Global.System.Data.DataColumn("JLDW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJLDW)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDHDNRID}, true))
            Me.columnDHDNRID.AutoIncrement = true
            Me.columnDHDNRID.AutoIncrementSeed = -1
            Me.columnDHDNRID.AutoIncrementStep = -1
            Me.columnDHDNRID.AllowDBNull = false
            Me.columnDHDNRID.ReadOnly = true
            Me.columnDHDNRID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnMC.MaxLength = 50
            Me.columnGuiG.MaxLength = 50
            Me.columnJLDW.MaxLength = 50
            Me.columnDescri.MaxLength = 250
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DQKCDataTable
        Inherits Global.System.Data.TypedTableBase(Of DQKCRow)
        
        Private columnDQKCID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnDJ As Global.System.Data.DataColumn
        
        Private columnSL As Global.System.Data.DataColumn
        
        Private columnJE As Global.System.Data.DataColumn
        
        Private columnDateOn As Global.System.Data.DataColumn
        
        Private columnCK As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DQKC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DQKCDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DQKCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DQKCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDQKCID = New Global.System.Data.DataColumn("DQKCID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDQKCID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnDJ = New Global.System.Data.DataColumn("DJ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDJ)
            Me.columnSL = New Global.System.Data.DataColumn("SL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL)
            Me.columnJE = New Global.System.Data.DataColumn("JE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJE)
            Me.columnDateOn = New Global.System.Data.DataColumn("DateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOn)
            Me.columnCK = New Global.System.Data.DataColumn("CK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDQKCID}, true))
            Me.columnDQKCID.AutoIncrement = true
            Me.columnDQKCID.AutoIncrementSeed = -1
            Me.columnDQKCID.AutoIncrementStep = -1
            Me.columnDQKCID.AllowDBNull = false
            Me.columnDQKCID.ReadOnly = true
            Me.columnDQKCID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnCK.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DataTable1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable1Row)
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnGYS As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnGuiG As Global.System.Data.DataColumn
        
        Private columnShuiL As Global.System.Data.DataColumn
        
        Private columnJLDW As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnEmployee As Global.System.Data.DataColumn
        
        Private columnSHR As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataTable1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataTable1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataTable1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataTable1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnGYS = New Global.System.Data.DataColumn("GYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGYS)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnGuiG = New Global.System.Data.DataColumn("GuiG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuiG)
            Me.columnShuiL = New Global.System.Data.DataColumn("ShuiL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuiL)
            Me.columnJLDW = New Global.System.Data.DataColumn("JLDW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJLDW)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnEmployee = New Global.System.Data.DataColumn("Employee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployee)
            Me.columnSHR = New Global.System.Data.DataColumn("SHR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHR)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.columnBH.MaxLength = 50
            Me.columnGYS.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnMC.MaxLength = 50
            Me.columnGuiG.MaxLength = 50
            Me.columnJLDW.MaxLength = 50
            Me.columnEmployee.MaxLength = 50
            Me.columnSHR.MaxLength = 50
            Me.columnDescri.MaxLength = 250
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DataTable2DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable2Row)
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnGYS As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnGuiG As Global.System.Data.DataColumn
        
        Private columnShuiL As Global.System.Data.DataColumn
        
        Private columnJLDW As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnEmployee As Global.System.Data.DataColumn
        
        Private columnSHR As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataTable2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataTable2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataTable2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataTable2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnGYS = New Global.System.Data.DataColumn("GYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGYS)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnGuiG = New Global.System.Data.DataColumn("GuiG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuiG)
            Me.columnShuiL = New Global.System.Data.DataColumn("ShuiL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuiL)
            Me.columnJLDW = New Global.System.Data.DataColumn("JLDW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJLDW)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnEmployee = New Global.System.Data.DataColumn("Employee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployee)
            Me.columnSHR = New Global.System.Data.DataColumn("SHR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHR)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.columnBH.MaxLength = 50
            Me.columnGYS.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnMC.MaxLength = 50
            Me.columnGuiG.MaxLength = 50
            Me.columnJLDW.MaxLength = 50
            Me.columnEmployee.MaxLength = 50
            Me.columnSHR.MaxLength = 50
            Me.columnDescri.MaxLength = 250
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class GYSXZDataTable
        Inherits Global.System.Data.TypedTableBase(Of GYSXZRow)
        
        Private columnGYSXZID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnSQDBH As Global.System.Data.DataColumn
        
        Private columnXJDBH As Global.System.Data.DataColumn
        
        Private columnGYS As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnDateOn As Global.System.Data.DataColumn
        
        Private columnShuL As Global.System.Data.DataColumn
        
        Private columnEmployee As Global.System.Data.DataColumn
        
        Private columnSHR As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnGuiG As Global.System.Data.DataColumn
        
        Private columnJLDW As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GYSXZ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GYSXZDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GYSXZRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GYSXZRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGYSXZID = New Global.System.Data.DataColumn("GYSXZID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGYSXZID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnSQDBH = New Global.System.Data.DataColumn("SQDBH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQDBH)
            Me.columnXJDBH = New Global.System.Data.DataColumn("XJDBH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXJDBH)
            Me.columnGYS = New Global.System.Data.DataColumn("GYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGYS)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnDateOn = New Global.System.Data.DataColumn("DateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOn)
            Me.columnShuL = New Global.System.Data.DataColumn("ShuL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuL)
            Me.columnEmployee = New Global.System.Data.DataColumn("Employee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployee)
            Me.columnSHR = New Global.System.Data.DataColumn("SHR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHR)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnGuiG = New Global.System.Data.DataColumn("GuiG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuiG)
            Me.columnJLDW = New Global.System.Data.DataColumn("JLDW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJLDW)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGYSXZID}, true))
            Me.columnGYSXZID.AutoIncrement = true
            Me.columnGYSXZID.AutoIncrementSeed = -1
            Me.columnGYSXZID.AutoIncrementStep = -1
            Me.columnGYSXZID.AllowDBNull = false
            Me.columnGYSXZID.ReadOnly = true
            Me.columnGYSXZID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnSQDBH.MaxLength = 50
            Me.columnXJDBH.MaxLength = 50
            Me.columnGYS.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnMC.MaxLength = 50
            Me.columnEmployee.MaxLength = 50
            Me.columnSHR.MaxLength = 50
            Me.columnDescri.MaxLength = 250
            Me.columnStatus.MaxLength = 50
            Me.columnGuiG.MaxLength = 50
            Me.columnJLDW.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class GYSXZ1DataTable
        Inherits Global.System.Data.TypedTableBase(Of GYSXZ1Row)
        
        Private columnGYS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GYSXZ1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GYSXZ1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GYSXZ1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GYSXZ1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnGYS = New Global.System.Data.DataColumn("GYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGYS)
            Me.columnGYS.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KCZDataTable
        Inherits Global.System.Data.TypedTableBase(Of KCZRow)
        
        Private columnKCZID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnDateOn As Global.System.Data.DataColumn
        
        Private columnLX As Global.System.Data.DataColumn
        
        Private columnCK As Global.System.Data.DataColumn
        
        Private columnGYS As Global.System.Data.DataColumn
        
        Private columnJBR As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KCZ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KCZDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KCZRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KCZRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKCZID = New Global.System.Data.DataColumn("KCZID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKCZID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnDateOn = New Global.System.Data.DataColumn("DateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOn)
            Me.columnLX = New Global.System.Data.DataColumn("LX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLX)
            Me.columnCK = New Global.System.Data.DataColumn("CK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK)
            Me.columnGYS = New Global.System.Data.DataColumn("GYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGYS)
            Me.columnJBR = New Global.System.Data.DataColumn("JBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJBR)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKCZID}, true))
            Me.columnKCZID.AutoIncrement = true
            Me.columnKCZID.AutoIncrementSeed = -1
            Me.columnKCZID.AutoIncrementStep = -1
            Me.columnKCZID.AllowDBNull = false
            Me.columnKCZID.ReadOnly = true
            Me.columnKCZID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnLX.MaxLength = 50
            Me.columnCK.MaxLength = 50
            Me.columnGYS.MaxLength = 50
            Me.columnJBR.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnDescri.MaxLength = 250
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class KCZNRDataTable
        Inherits Global.System.Data.TypedTableBase(Of KCZNRRow)
        
        Private columnKCZNRID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnSL As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnGuiG As Global.System.Data.DataColumn
        
        Private columnJLDW As Global.System.Data.DataColumn
        
        Private columnDescrit As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KCZNR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KCZNRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KCZNRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KCZNRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKCZNRID = New Global.System.Data.DataColumn("KCZNRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKCZNRID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnSL = New Global.System.Data.DataColumn("SL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnGuiG = New Global.System.Data.DataColumn("GuiG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuiG)
            Me.columnJLDW = New Global.System.Data.DataColumn("JLDW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJLDW)
            Me.columnDescrit = New Global.System.Data.DataColumn("Descrit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrit)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKCZNRID}, true))
            Me.columnKCZNRID.AutoIncrement = true
            Me.columnKCZNRID.AutoIncrementSeed = -1
            Me.columnKCZNRID.AutoIncrementStep = -1
            Me.columnKCZNRID.AllowDBNull = false
            Me.columnKCZNRID.ReadOnly = true
            Me.columnKCZNRID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnMC.MaxLength = 50
            Me.columnGuiG.MaxLength = 50
            Me.columnJLDW.MaxLength = 50
            Me.columnDescrit.MaxLength = 250
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class LSXJNRDataTable
        Inherits Global.System.Data.TypedTableBase(Of LSXJNRRow)
        
        Private columnLSXJNRID As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnGG As Global.System.Data.DataColumn
        
        Private columnJLDW As Global.System.Data.DataColumn
        
        Private columnSL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LSXJNR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LSXJNRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LSXJNRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LSXJNRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLSXJNRID = New Global.System.Data.DataColumn("LSXJNRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSXJNRID)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnGG = New Global.System.Data.DataColumn("GG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGG)
            Me.columnJLDW = New Global.System.Data.DataColumn("JLDW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJLDW)
            Me.columnSL = New Global.System.Data.DataColumn("SL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLSXJNRID}, true))
            Me.columnLSXJNRID.AutoIncrement = true
            Me.columnLSXJNRID.AutoIncrementSeed = -1
            Me.columnLSXJNRID.AutoIncrementStep = -1
            Me.columnLSXJNRID.AllowDBNull = false
            Me.columnLSXJNRID.ReadOnly = true
            Me.columnLSXJNRID.Unique = true
            Me.columnBM.MaxLength = 50
            Me.columnMC.MaxLength = 50
            Me.columnGG.MaxLength = 50
            Me.columnJLDW.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RKDDataTable
        Inherits Global.System.Data.TypedTableBase(Of RKDRow)
        
        Private columnRKDID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnDHD As Global.System.Data.DataColumn
        
        Private columnDateOn As Global.System.Data.DataColumn
        
        Private columnLX As Global.System.Data.DataColumn
        
        Private columnCK As Global.System.Data.DataColumn
        
        Private columnGYS As Global.System.Data.DataColumn
        
        Private columnJBR As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RKD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RKDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RKDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RKDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRKDID = New Global.System.Data.DataColumn("RKDID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRKDID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnDHD = New Global.System.Data.DataColumn("DHD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDHD)
            Me.columnDateOn = New Global.System.Data.DataColumn("DateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOn)
            Me.columnLX = New Global.System.Data.DataColumn("LX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLX)
            Me.columnCK = New Global.System.Data.DataColumn("CK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK)
            Me.columnGYS = New Global.System.Data.DataColumn("GYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGYS)
            Me.columnJBR = New Global.System.Data.DataColumn("JBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJBR)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRKDID}, true))
            Me.columnRKDID.AutoIncrement = true
            Me.columnRKDID.AutoIncrementSeed = -1
            Me.columnRKDID.AutoIncrementStep = -1
            Me.columnRKDID.AllowDBNull = false
            Me.columnRKDID.ReadOnly = true
            Me.columnRKDID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnDHD.MaxLength = 50
            Me.columnLX.MaxLength = 50
            Me.columnCK.MaxLength = 50
            Me.columnGYS.MaxLength = 50
            Me.columnJBR.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnDescri.MaxLength = 250
            Me.columnStatus.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RKDNRDataTable
        Inherits Global.System.Data.TypedTableBase(Of RKDNRRow)
        
        Private columnRKDNRID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnSL As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnGuiG As Global.System.Data.DataColumn
        
        Private columnJLDW As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RKDNR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RKDNRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RKDNRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RKDNRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRKDNRID = New Global.System.Data.DataColumn("RKDNRID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRKDNRID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnSL = New Global.System.Data.DataColumn("SL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnGuiG = New Global.System.Data.DataColumn("GuiG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuiG)
            Me.columnJLDW = New Global.System.Data.DataColumn("JLDW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJLDW)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRKDNRID}, true))
            Me.columnRKDNRID.AutoIncrement = true
            Me.columnRKDNRID.AutoIncrementSeed = -1
            Me.columnRKDNRID.AutoIncrementStep = -1
            Me.columnRKDNRID.AllowDBNull = false
            Me.columnRKDNRID.ReadOnly = true
            Me.columnRKDNRID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnMC.MaxLength = 50
            Me.columnGuiG.MaxLength = 50
            Me.columnJLDW.MaxLength = 50
            Me.columnDescri.MaxLength = 210
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class XJDYDDDataTable
        Inherits Global.System.Data.TypedTableBase(Of XJDYDDRow)
        
        Private columnXJDYDDID As Global.System.Data.DataColumn
        
        Private columnXJD As Global.System.Data.DataColumn
        
        Private columnDD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "XJDYDD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New XJDYDDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New XJDYDDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(XJDYDDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnXJDYDDID = New Global.System.Data.DataColumn("XJDYDDID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXJDYDDID)
            Me.columnXJD = New Global.System.Data.DataColumn("XJD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXJD)
            Me.columnDD = New Global.System.Data.DataColumn("DD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDD)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnXJDYDDID}, true))
            Me.columnXJDYDDID.AutoIncrement = true
            Me.columnXJDYDDID.AutoIncrementSeed = -1
            Me.columnXJDYDDID.AutoIncrementStep = -1
            Me.columnXJDYDDID.AllowDBNull = false
            Me.columnXJDYDDID.ReadOnly = true
            Me.columnXJDYDDID.Unique = true
            Me.columnXJD.MaxLength = 50
            Me.columnDD.MaxLength = 50
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class YFDDataTable
        Inherits Global.System.Data.TypedTableBase(Of YFDRow)
        
        Private columnYFDID As Global.System.Data.DataColumn
        
        Private columnBH As Global.System.Data.DataColumn
        
        Private columnCGDH As Global.System.Data.DataColumn
        
        Private columnLX As Global.System.Data.DataColumn
        
        Private columnDateOn As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnGYS As Global.System.Data.DataColumn
        
        Private columnLXR As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnFKFS As Global.System.Data.DataColumn
        
        Private columnFKQX As Global.System.Data.DataColumn
        
        Private columnSFKP As Global.System.Data.DataColumn
        
        Private columnFPLX As Global.System.Data.DataColumn
        
        Private columnJKFS As Global.System.Data.DataColumn
        
        Private columnJBR As Global.System.Data.DataColumn
        
        Private columnBM As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnDescri As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "YFD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New YFDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New YFDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(YFDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnYFDID = New Global.System.Data.DataColumn("YFDID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYFDID)
            Me.columnBH = New Global.System.Data.DataColumn("BH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBH)
            Me.columnCGDH = New Global.System.Data.DataColumn("CGDH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGDH)
            Me.columnLX = New Global.System.Data.DataColumn("LX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLX)
            Me.columnDateOn = New Global.System.Data.DataColumn("DateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOn)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnGYS = New Global.System.Data.DataColumn("GYS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGYS)
            Me.columnLXR = New Global.System.Data.DataColumn("LXR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLXR)
            Me.columnPhone = New Global.System.Data.DataColumn("Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone)
            Me.columnFKFS = New Global.System.Data.DataColumn("FKFS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFKFS)
            Me.columnFKQX = New Global.System.Data.DataColumn("FKQX", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFKQX)
            Me.columnSFKP = New Global.System.Data.DataColumn("SFKP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSFKP)
            Me.columnFPLX = New Global.System.Data.DataColumn("FPLX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPLX)
            Me.columnJKFS = New Global.System.Data.DataColumn("JKFS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJKFS)
            Me.columnJBR = New Global.System.Data.DataColumn("JBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJBR)
            Me.columnBM = New Global.System.Data.DataColumn("BM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBM)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnDescri = New Global.System.Data.DataColumn("Descri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescri)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnYFDID}, true))
            Me.columnYFDID.AutoIncrement = true
            Me.columnYFDID.AutoIncrementSeed = -1
            Me.columnYFDID.AutoIncrementStep = -1
            Me.columnYFDID.AllowDBNull = false
            Me.columnYFDID.ReadOnly = true
            Me.columnYFDID.Unique = true
            Me.columnBH.MaxLength = 50
            Me.columnCGDH.MaxLength = 50
            Me.columnLX.MaxLength = 50
            Me.columnGYS.MaxLength = 50
            Me.columnLXR.MaxLength = 50
            Me.columnPhone.MaxLength = 50
            Me.columnFKFS.MaxLength = 50
            Me.columnSFKP.MaxLength = 50
            Me.columnFPLX.MaxLength = 50
            Me.columnJKFS.MaxLength = 50
            Me.columnJBR.MaxLength = 50
            Me.columnBM.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            Me.columnDescri.MaxLength = 250
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CGDDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CGDDNRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CGHTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CGSQRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CGSQNRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CGTHRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CGXJDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CGXJNRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DHDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DHDNRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DQKCRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DataTable1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DataTable2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GYSXZRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GYSXZ1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KCZRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class KCZNRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LSXJNRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RKDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RKDNRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class XJDYDDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class YFDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
End Class
