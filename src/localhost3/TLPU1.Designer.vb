Option Strict Off
Option Explicit On

Namespace localhost3

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TLPU1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class TLPU1
    Inherits Global.System.Data.DataSet
    
    Private tableTLPU As TLPUDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TLPU")) Is Nothing) Then
                MyBase.Tables.Add(New TLPUDataTable(ds.Tables("TLPU")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TLPU() As TLPUDataTable
        Get
            Return Me.tableTLPU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TLPU1 = CType(MyBase.Clone,TLPU1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TLPU")) Is Nothing) Then
                MyBase.Tables.Add(New TLPUDataTable(ds.Tables("TLPU")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTLPU = CType(MyBase.Tables("TLPU"),TLPUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTLPU) Is Nothing) Then
                Me.tableTLPU.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "TLPU1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TLPU1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTLPU = New TLPUDataTable()
        MyBase.Tables.Add(Me.tableTLPU)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTLPU() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As TLPU1 = New TLPU1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub TLPURowChangeEventHandler(ByVal sender As Object, ByVal e As TLPURowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TLPUDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMCOD As Global.System.Data.DataColumn
        
        Private columnMO As Global.System.Data.DataColumn
        
        Private columnTF_OKATO As Global.System.Data.DataColumn
        
        Private columnC_OGRN As Global.System.Data.DataColumn
        
        Private columnM_NAMES As Global.System.Data.DataColumn
        
        Private columnM_NAMEF As Global.System.Data.DataColumn
        
        Private columnPOST_ID As Global.System.Data.DataColumn
        
        Private columnADRES As Global.System.Data.DataColumn
        
        Private columnFAM_GV As Global.System.Data.DataColumn
        
        Private columnIM_GV As Global.System.Data.DataColumn
        
        Private columnOT_GV As Global.System.Data.DataColumn
        
        Private columnFAM_BUX As Global.System.Data.DataColumn
        
        Private columnIM_BUX As Global.System.Data.DataColumn
        
        Private columnOT_BUX As Global.System.Data.DataColumn
        
        Private columnTEL As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnE_MAIL As Global.System.Data.DataColumn
        
        Private columnDATE_B As Global.System.Data.DataColumn
        
        Private columnDATE_E As Global.System.Data.DataColumn
        
        Private columnOKPO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TLPU"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MCODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TF_OKATOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTF_OKATO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OGRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OGRN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M_NAMESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_NAMES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M_NAMEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnM_NAMEF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POST_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOST_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAM_GVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAM_GV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IM_GVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIM_GV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT_GVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT_GV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAM_BUXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAM_BUX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IM_BUXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIM_BUX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT_BUXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT_BUX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property E_MAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_MAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OKPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOKPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TLPURow
            Get
                Return CType(Me.Rows(index),TLPURow)
            End Get
        End Property
        
        Public Event TLPURowChanging As TLPURowChangeEventHandler
        
        Public Event TLPURowChanged As TLPURowChangeEventHandler
        
        Public Event TLPURowDeleting As TLPURowChangeEventHandler
        
        Public Event TLPURowDeleted As TLPURowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTLPURow(ByVal row As TLPURow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTLPURow( _
                    ByVal MCOD As String,  _
                    ByVal MO As Integer,  _
                    ByVal TF_OKATO As Double,  _
                    ByVal C_OGRN As String,  _
                    ByVal M_NAMES As String,  _
                    ByVal M_NAMEF As String,  _
                    ByVal POST_ID As Double,  _
                    ByVal ADRES As String,  _
                    ByVal FAM_GV As String,  _
                    ByVal IM_GV As String,  _
                    ByVal OT_GV As String,  _
                    ByVal FAM_BUX As String,  _
                    ByVal IM_BUX As String,  _
                    ByVal OT_BUX As String,  _
                    ByVal TEL As String,  _
                    ByVal FAX As String,  _
                    ByVal E_MAIL As String,  _
                    ByVal DATE_B As Date,  _
                    ByVal DATE_E As Date,  _
                    ByVal OKPO As String) As TLPURow
            Dim rowTLPURow As TLPURow = CType(Me.NewRow,TLPURow)
            Dim columnValuesArray() As Object = New Object() {MCOD, MO, TF_OKATO, C_OGRN, M_NAMES, M_NAMEF, POST_ID, ADRES, FAM_GV, IM_GV, OT_GV, FAM_BUX, IM_BUX, OT_BUX, TEL, FAX, E_MAIL, DATE_B, DATE_E, OKPO}
            rowTLPURow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTLPURow)
            Return rowTLPURow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TLPUDataTable = CType(MyBase.Clone,TLPUDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TLPUDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMCOD = MyBase.Columns("MCOD")
            Me.columnMO = MyBase.Columns("MO")
            Me.columnTF_OKATO = MyBase.Columns("TF_OKATO")
            Me.columnC_OGRN = MyBase.Columns("C_OGRN")
            Me.columnM_NAMES = MyBase.Columns("M_NAMES")
            Me.columnM_NAMEF = MyBase.Columns("M_NAMEF")
            Me.columnPOST_ID = MyBase.Columns("POST_ID")
            Me.columnADRES = MyBase.Columns("ADRES")
            Me.columnFAM_GV = MyBase.Columns("FAM_GV")
            Me.columnIM_GV = MyBase.Columns("IM_GV")
            Me.columnOT_GV = MyBase.Columns("OT_GV")
            Me.columnFAM_BUX = MyBase.Columns("FAM_BUX")
            Me.columnIM_BUX = MyBase.Columns("IM_BUX")
            Me.columnOT_BUX = MyBase.Columns("OT_BUX")
            Me.columnTEL = MyBase.Columns("TEL")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnE_MAIL = MyBase.Columns("E_MAIL")
            Me.columnDATE_B = MyBase.Columns("DATE_B")
            Me.columnDATE_E = MyBase.Columns("DATE_E")
            Me.columnOKPO = MyBase.Columns("OKPO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMCOD = New Global.System.Data.DataColumn("MCOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCOD)
            Me.columnMO = New Global.System.Data.DataColumn("MO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMO)
            Me.columnTF_OKATO = New Global.System.Data.DataColumn("TF_OKATO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTF_OKATO)
            Me.columnC_OGRN = New Global.System.Data.DataColumn("C_OGRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OGRN)
            Me.columnM_NAMES = New Global.System.Data.DataColumn("M_NAMES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_NAMES)
            Me.columnM_NAMEF = New Global.System.Data.DataColumn("M_NAMEF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM_NAMEF)
            Me.columnPOST_ID = New Global.System.Data.DataColumn("POST_ID", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOST_ID)
            Me.columnADRES = New Global.System.Data.DataColumn("ADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRES)
            Me.columnFAM_GV = New Global.System.Data.DataColumn("FAM_GV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAM_GV)
            Me.columnIM_GV = New Global.System.Data.DataColumn("IM_GV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIM_GV)
            Me.columnOT_GV = New Global.System.Data.DataColumn("OT_GV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT_GV)
            Me.columnFAM_BUX = New Global.System.Data.DataColumn("FAM_BUX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAM_BUX)
            Me.columnIM_BUX = New Global.System.Data.DataColumn("IM_BUX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIM_BUX)
            Me.columnOT_BUX = New Global.System.Data.DataColumn("OT_BUX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT_BUX)
            Me.columnTEL = New Global.System.Data.DataColumn("TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnE_MAIL = New Global.System.Data.DataColumn("E_MAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_MAIL)
            Me.columnDATE_B = New Global.System.Data.DataColumn("DATE_B", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_B)
            Me.columnDATE_E = New Global.System.Data.DataColumn("DATE_E", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_E)
            Me.columnOKPO = New Global.System.Data.DataColumn("OKPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOKPO)
            Me.columnMCOD.MaxLength = 14
            Me.columnC_OGRN.MaxLength = 30
            Me.columnM_NAMES.MaxLength = 100
            Me.columnM_NAMEF.MaxLength = 300
            Me.columnADRES.MaxLength = 400
            Me.columnFAM_GV.MaxLength = 80
            Me.columnIM_GV.MaxLength = 80
            Me.columnOT_GV.MaxLength = 80
            Me.columnFAM_BUX.MaxLength = 80
            Me.columnIM_BUX.MaxLength = 80
            Me.columnOT_BUX.MaxLength = 80
            Me.columnTEL.MaxLength = 80
            Me.columnFAX.MaxLength = 80
            Me.columnE_MAIL.MaxLength = 60
            Me.columnOKPO.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTLPURow() As TLPURow
            Return CType(Me.NewRow,TLPURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TLPURow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TLPURow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TLPURowChangedEvent) Is Nothing) Then
                RaiseEvent TLPURowChanged(Me, New TLPURowChangeEvent(CType(e.Row,TLPURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TLPURowChangingEvent) Is Nothing) Then
                RaiseEvent TLPURowChanging(Me, New TLPURowChangeEvent(CType(e.Row,TLPURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TLPURowDeletedEvent) Is Nothing) Then
                RaiseEvent TLPURowDeleted(Me, New TLPURowChangeEvent(CType(e.Row,TLPURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TLPURowDeletingEvent) Is Nothing) Then
                RaiseEvent TLPURowDeleting(Me, New TLPURowChangeEvent(CType(e.Row,TLPURow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTLPURow(ByVal row As TLPURow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TLPU1 = New TLPU1()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TLPUDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TLPURow
        Inherits Global.System.Data.DataRow
        
        Private tableTLPU As TLPUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTLPU = CType(Me.Table,TLPUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MCOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.MCODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCOD' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.MCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.MOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MO' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.MOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TF_OKATO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.TF_OKATOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TF_OKATO' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.TF_OKATOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OGRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.C_OGRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_OGRN' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.C_OGRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M_NAMES() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.M_NAMESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_NAMES' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.M_NAMESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M_NAMEF() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.M_NAMEFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M_NAMEF' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.M_NAMEFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POST_ID() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.POST_IDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POST_ID' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.POST_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.ADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADRES' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.ADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAM_GV() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.FAM_GVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAM_GV' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.FAM_GVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IM_GV() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.IM_GVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IM_GV' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.IM_GVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT_GV() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.OT_GVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT_GV' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.OT_GVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAM_BUX() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.FAM_BUXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAM_BUX' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.FAM_BUXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IM_BUX() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.IM_BUXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IM_BUX' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.IM_BUXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT_BUX() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.OT_BUXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT_BUX' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.OT_BUXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEL' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAX' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property E_MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.E_MAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E_MAIL' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.E_MAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_B() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.DATE_BColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_B' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.DATE_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_E() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.DATE_EColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_E' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.DATE_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OKPO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTLPU.OKPOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OKPO' in table 'TLPU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTLPU.OKPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMCODNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.MCODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMCODNull()
            Me(Me.tableTLPU.MCODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONull() As Boolean
            Return Me.IsNull(Me.tableTLPU.MOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONull()
            Me(Me.tableTLPU.MOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTF_OKATONull() As Boolean
            Return Me.IsNull(Me.tableTLPU.TF_OKATOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTF_OKATONull()
            Me(Me.tableTLPU.TF_OKATOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OGRNNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.C_OGRNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OGRNNull()
            Me(Me.tableTLPU.C_OGRNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM_NAMESNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.M_NAMESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM_NAMESNull()
            Me(Me.tableTLPU.M_NAMESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM_NAMEFNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.M_NAMEFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM_NAMEFNull()
            Me(Me.tableTLPU.M_NAMEFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOST_IDNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.POST_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOST_IDNull()
            Me(Me.tableTLPU.POST_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADRESNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.ADRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADRESNull()
            Me(Me.tableTLPU.ADRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAM_GVNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.FAM_GVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAM_GVNull()
            Me(Me.tableTLPU.FAM_GVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIM_GVNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.IM_GVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIM_GVNull()
            Me(Me.tableTLPU.IM_GVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOT_GVNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.OT_GVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOT_GVNull()
            Me(Me.tableTLPU.OT_GVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAM_BUXNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.FAM_BUXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAM_BUXNull()
            Me(Me.tableTLPU.FAM_BUXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIM_BUXNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.IM_BUXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIM_BUXNull()
            Me(Me.tableTLPU.IM_BUXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOT_BUXNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.OT_BUXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOT_BUXNull()
            Me(Me.tableTLPU.OT_BUXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTELNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTELNull()
            Me(Me.tableTLPU.TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tableTLPU.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE_MAILNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.E_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE_MAILNull()
            Me(Me.tableTLPU.E_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_BNull() As Boolean
            Return Me.IsNull(Me.tableTLPU.DATE_BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_BNull()
            Me(Me.tableTLPU.DATE_BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_ENull() As Boolean
            Return Me.IsNull(Me.tableTLPU.DATE_EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_ENull()
            Me(Me.tableTLPU.DATE_EColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOKPONull() As Boolean
            Return Me.IsNull(Me.tableTLPU.OKPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOKPONull()
            Me(Me.tableTLPU.OKPOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TLPURowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TLPURow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TLPURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TLPURow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
