Namespace localhost7
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("REGPERSONA1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class REGPERSONA1
    Inherits Global.System.Data.DataSet
    
    Private tableREG_PERSONA As REG_PERSONADataTable
    
    Private tableREG_PERSONA_IZM As REG_PERSONA_IZMDataTable
    
    Private relationREG_PERSONA_REG_PERSONA_IZM As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("REG_PERSONA")) Is Nothing) Then
                MyBase.Tables.Add(New REG_PERSONADataTable(ds.Tables("REG_PERSONA")))
            End If
            If (Not (ds.Tables("REG_PERSONA_IZM")) Is Nothing) Then
                MyBase.Tables.Add(New REG_PERSONA_IZMDataTable(ds.Tables("REG_PERSONA_IZM")))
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
    Public ReadOnly Property REG_PERSONA() As REG_PERSONADataTable
        Get
            Return Me.tableREG_PERSONA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property REG_PERSONA_IZM() As REG_PERSONA_IZMDataTable
        Get
            Return Me.tableREG_PERSONA_IZM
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
        Dim cln As REGPERSONA1 = CType(MyBase.Clone,REGPERSONA1)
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
            If (Not (ds.Tables("REG_PERSONA")) Is Nothing) Then
                MyBase.Tables.Add(New REG_PERSONADataTable(ds.Tables("REG_PERSONA")))
            End If
            If (Not (ds.Tables("REG_PERSONA_IZM")) Is Nothing) Then
                MyBase.Tables.Add(New REG_PERSONA_IZMDataTable(ds.Tables("REG_PERSONA_IZM")))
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
        Me.tableREG_PERSONA = CType(MyBase.Tables("REG_PERSONA"),REG_PERSONADataTable)
        If (initTable = true) Then
            If (Not (Me.tableREG_PERSONA) Is Nothing) Then
                Me.tableREG_PERSONA.InitVars
            End If
        End If
        Me.tableREG_PERSONA_IZM = CType(MyBase.Tables("REG_PERSONA_IZM"),REG_PERSONA_IZMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableREG_PERSONA_IZM) Is Nothing) Then
                Me.tableREG_PERSONA_IZM.InitVars
            End If
        End If
        Me.relationREG_PERSONA_REG_PERSONA_IZM = Me.Relations("REG_PERSONA_REG_PERSONA_IZM")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "REGPERSONA1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/REGPERSONA1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableREG_PERSONA = New REG_PERSONADataTable()
        MyBase.Tables.Add(Me.tableREG_PERSONA)
        Me.tableREG_PERSONA_IZM = New REG_PERSONA_IZMDataTable()
        MyBase.Tables.Add(Me.tableREG_PERSONA_IZM)
        Me.relationREG_PERSONA_REG_PERSONA_IZM = New Global.System.Data.DataRelation("REG_PERSONA_REG_PERSONA_IZM", New Global.System.Data.DataColumn() {Me.tableREG_PERSONA.IDColumn}, New Global.System.Data.DataColumn() {Me.tableREG_PERSONA_IZM.ID_OSNOVColumn}, false)
        Me.Relations.Add(Me.relationREG_PERSONA_REG_PERSONA_IZM)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeREG_PERSONA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeREG_PERSONA_IZM() As Boolean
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
        Dim ds As REGPERSONA1 = New REGPERSONA1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub REG_PERSONARowChangeEventHandler(ByVal sender As Object, ByVal e As REG_PERSONARowChangeEvent)
    
    Public Delegate Sub REG_PERSONA_IZMRowChangeEventHandler(ByVal sender As Object, ByVal e As REG_PERSONA_IZMRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class REG_PERSONADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnSS As Global.System.Data.DataColumn
        
        Private columnN_NAPR As Global.System.Data.DataColumn
        
        Private columnDATE_NAPR As Global.System.Data.DataColumn
        
        Private columnN_MZSR As Global.System.Data.DataColumn
        
        Private columnFAM As Global.System.Data.DataColumn
        
        Private columnIM As Global.System.Data.DataColumn
        
        Private columnOT As Global.System.Data.DataColumn
        
        Private columnW As Global.System.Data.DataColumn
        
        Private columnDR As Global.System.Data.DataColumn
        
        Private columnADRES As Global.System.Data.DataColumn
        
        Private columnSERIA_DOC As Global.System.Data.DataColumn
        
        Private columnN_DOC As Global.System.Data.DataColumn
        
        Private columnC_DOC As Global.System.Data.DataColumn
        
        Private columnVIDAN_DOC As Global.System.Data.DataColumn
        
        Private columnDOC_DATA As Global.System.Data.DataColumn
        
        Private columnMO As Global.System.Data.DataColumn
        
        Private columnSERIA_OMS As Global.System.Data.DataColumn
        
        Private columnN_OMS As Global.System.Data.DataColumn
        
        Private columnKOD_SMO As Global.System.Data.DataColumn
        
        Private columnKOD_MKB As Global.System.Data.DataColumn
        
        Private columnKOD_NOZOLOG As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnSTATUS_PRIKAZ As Global.System.Data.DataColumn
        
        Private columnDATE_STATUS As Global.System.Data.DataColumn
        
        Private columnMCOD As Global.System.Data.DataColumn
        
        Private columnPCOD As Global.System.Data.DataColumn
        
        Private columnFED As Global.System.Data.DataColumn
        
        Private columnMUN As Global.System.Data.DataColumn
        
        Private columnRABOTA As Global.System.Data.DataColumn
        
        Private columnOBOSN As Global.System.Data.DataColumn
        
        Private columnSTANDART As Global.System.Data.DataColumn
        
        Private columnPLAN_LECH As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "REG_PERSONA"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_NAPRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_NAPR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_NAPRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_NAPR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_MZSRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_MZSR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SERIA_DOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERIA_DOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_DOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_DOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_DOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_DOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIDAN_DOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIDAN_DOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_DATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_DATA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SERIA_OMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERIA_OMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_OMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_OMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOD_SMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOD_SMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOD_MKBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOD_MKB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOD_NOZOLOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOD_NOZOLOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STATUS_PRIKAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS_PRIKAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_STATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MCODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RABOTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRABOTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBOSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBOSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STANDARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTANDART
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PLAN_LECHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLAN_LECH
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As REG_PERSONARow
            Get
                Return CType(Me.Rows(index),REG_PERSONARow)
            End Get
        End Property
        
        Public Event REG_PERSONARowChanging As REG_PERSONARowChangeEventHandler
        
        Public Event REG_PERSONARowChanged As REG_PERSONARowChangeEventHandler
        
        Public Event REG_PERSONARowDeleting As REG_PERSONARowChangeEventHandler
        
        Public Event REG_PERSONARowDeleted As REG_PERSONARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddREG_PERSONARow(ByVal row As REG_PERSONARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddREG_PERSONARow( _
                    ByVal SS As String,  _
                    ByVal N_NAPR As Long,  _
                    ByVal DATE_NAPR As Date,  _
                    ByVal N_MZSR As String,  _
                    ByVal FAM As String,  _
                    ByVal IM As String,  _
                    ByVal OT As String,  _
                    ByVal W As String,  _
                    ByVal DR As Date,  _
                    ByVal ADRES As String,  _
                    ByVal SERIA_DOC As String,  _
                    ByVal N_DOC As String,  _
                    ByVal C_DOC As String,  _
                    ByVal VIDAN_DOC As String,  _
                    ByVal DOC_DATA As Date,  _
                    ByVal MO As String,  _
                    ByVal SERIA_OMS As String,  _
                    ByVal N_OMS As String,  _
                    ByVal KOD_SMO As Integer,  _
                    ByVal KOD_MKB As String,  _
                    ByVal KOD_NOZOLOG As Integer,  _
                    ByVal STATUS As Integer,  _
                    ByVal STATUS_PRIKAZ As Integer,  _
                    ByVal DATE_STATUS As Date,  _
                    ByVal MCOD As String,  _
                    ByVal PCOD As String,  _
                    ByVal FED As Integer,  _
                    ByVal MUN As Integer,  _
                    ByVal RABOTA As String,  _
                    ByVal OBOSN As String,  _
                    ByVal STANDART As String,  _
                    ByVal PLAN_LECH As Integer) As REG_PERSONARow
            Dim rowREG_PERSONARow As REG_PERSONARow = CType(Me.NewRow,REG_PERSONARow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SS, N_NAPR, DATE_NAPR, N_MZSR, FAM, IM, OT, W, DR, ADRES, SERIA_DOC, N_DOC, C_DOC, VIDAN_DOC, DOC_DATA, MO, SERIA_OMS, N_OMS, KOD_SMO, KOD_MKB, KOD_NOZOLOG, STATUS, STATUS_PRIKAZ, DATE_STATUS, MCOD, PCOD, FED, MUN, RABOTA, OBOSN, STANDART, PLAN_LECH}
            rowREG_PERSONARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowREG_PERSONARow)
            Return rowREG_PERSONARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As REG_PERSONARow
            Return CType(Me.Rows.Find(New Object() {ID}),REG_PERSONARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As REG_PERSONADataTable = CType(MyBase.Clone,REG_PERSONADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New REG_PERSONADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnSS = MyBase.Columns("SS")
            Me.columnN_NAPR = MyBase.Columns("N_NAPR")
            Me.columnDATE_NAPR = MyBase.Columns("DATE_NAPR")
            Me.columnN_MZSR = MyBase.Columns("N_MZSR")
            Me.columnFAM = MyBase.Columns("FAM")
            Me.columnIM = MyBase.Columns("IM")
            Me.columnOT = MyBase.Columns("OT")
            Me.columnW = MyBase.Columns("W")
            Me.columnDR = MyBase.Columns("DR")
            Me.columnADRES = MyBase.Columns("ADRES")
            Me.columnSERIA_DOC = MyBase.Columns("SERIA_DOC")
            Me.columnN_DOC = MyBase.Columns("N_DOC")
            Me.columnC_DOC = MyBase.Columns("C_DOC")
            Me.columnVIDAN_DOC = MyBase.Columns("VIDAN_DOC")
            Me.columnDOC_DATA = MyBase.Columns("DOC_DATA")
            Me.columnMO = MyBase.Columns("MO")
            Me.columnSERIA_OMS = MyBase.Columns("SERIA_OMS")
            Me.columnN_OMS = MyBase.Columns("N_OMS")
            Me.columnKOD_SMO = MyBase.Columns("KOD_SMO")
            Me.columnKOD_MKB = MyBase.Columns("KOD_MKB")
            Me.columnKOD_NOZOLOG = MyBase.Columns("KOD_NOZOLOG")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnSTATUS_PRIKAZ = MyBase.Columns("STATUS_PRIKAZ")
            Me.columnDATE_STATUS = MyBase.Columns("DATE_STATUS")
            Me.columnMCOD = MyBase.Columns("MCOD")
            Me.columnPCOD = MyBase.Columns("PCOD")
            Me.columnFED = MyBase.Columns("FED")
            Me.columnMUN = MyBase.Columns("MUN")
            Me.columnRABOTA = MyBase.Columns("RABOTA")
            Me.columnOBOSN = MyBase.Columns("OBOSN")
            Me.columnSTANDART = MyBase.Columns("STANDART")
            Me.columnPLAN_LECH = MyBase.Columns("PLAN_LECH")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnSS = New Global.System.Data.DataColumn("SS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS)
            Me.columnN_NAPR = New Global.System.Data.DataColumn("N_NAPR", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_NAPR)
            Me.columnDATE_NAPR = New Global.System.Data.DataColumn("DATE_NAPR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_NAPR)
            Me.columnN_MZSR = New Global.System.Data.DataColumn("N_MZSR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_MZSR)
            Me.columnFAM = New Global.System.Data.DataColumn("FAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAM)
            Me.columnIM = New Global.System.Data.DataColumn("IM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIM)
            Me.columnOT = New Global.System.Data.DataColumn("OT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT)
            Me.columnW = New Global.System.Data.DataColumn("W", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW)
            Me.columnDR = New Global.System.Data.DataColumn("DR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDR)
            Me.columnADRES = New Global.System.Data.DataColumn("ADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRES)
            Me.columnSERIA_DOC = New Global.System.Data.DataColumn("SERIA_DOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIA_DOC)
            Me.columnN_DOC = New Global.System.Data.DataColumn("N_DOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_DOC)
            Me.columnC_DOC = New Global.System.Data.DataColumn("C_DOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_DOC)
            Me.columnVIDAN_DOC = New Global.System.Data.DataColumn("VIDAN_DOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIDAN_DOC)
            Me.columnDOC_DATA = New Global.System.Data.DataColumn("DOC_DATA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_DATA)
            Me.columnMO = New Global.System.Data.DataColumn("MO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMO)
            Me.columnSERIA_OMS = New Global.System.Data.DataColumn("SERIA_OMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIA_OMS)
            Me.columnN_OMS = New Global.System.Data.DataColumn("N_OMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_OMS)
            Me.columnKOD_SMO = New Global.System.Data.DataColumn("KOD_SMO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOD_SMO)
            Me.columnKOD_MKB = New Global.System.Data.DataColumn("KOD_MKB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOD_MKB)
            Me.columnKOD_NOZOLOG = New Global.System.Data.DataColumn("KOD_NOZOLOG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOD_NOZOLOG)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnSTATUS_PRIKAZ = New Global.System.Data.DataColumn("STATUS_PRIKAZ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS_PRIKAZ)
            Me.columnDATE_STATUS = New Global.System.Data.DataColumn("DATE_STATUS", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_STATUS)
            Me.columnMCOD = New Global.System.Data.DataColumn("MCOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCOD)
            Me.columnPCOD = New Global.System.Data.DataColumn("PCOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCOD)
            Me.columnFED = New Global.System.Data.DataColumn("FED", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFED)
            Me.columnMUN = New Global.System.Data.DataColumn("MUN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUN)
            Me.columnRABOTA = New Global.System.Data.DataColumn("RABOTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRABOTA)
            Me.columnOBOSN = New Global.System.Data.DataColumn("OBOSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBOSN)
            Me.columnSTANDART = New Global.System.Data.DataColumn("STANDART", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTANDART)
            Me.columnPLAN_LECH = New Global.System.Data.DataColumn("PLAN_LECH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLAN_LECH)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnSS.MaxLength = 14
            Me.columnN_MZSR.MaxLength = 13
            Me.columnFAM.MaxLength = 40
            Me.columnIM.MaxLength = 40
            Me.columnOT.MaxLength = 40
            Me.columnW.MaxLength = 1
            Me.columnADRES.MaxLength = 255
            Me.columnSERIA_DOC.MaxLength = 10
            Me.columnN_DOC.MaxLength = 10
            Me.columnC_DOC.MaxLength = 2
            Me.columnVIDAN_DOC.MaxLength = 255
            Me.columnMO.MaxLength = 5
            Me.columnSERIA_OMS.MaxLength = 10
            Me.columnN_OMS.MaxLength = 15
            Me.columnKOD_MKB.MaxLength = 20
            Me.columnMCOD.MaxLength = 14
            Me.columnPCOD.MaxLength = 22
            Me.columnRABOTA.MaxLength = 200
            Me.columnOBOSN.MaxLength = 400
            Me.columnSTANDART.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewREG_PERSONARow() As REG_PERSONARow
            Return CType(Me.NewRow,REG_PERSONARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New REG_PERSONARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(REG_PERSONARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.REG_PERSONARowChangedEvent) Is Nothing) Then
                RaiseEvent REG_PERSONARowChanged(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.REG_PERSONARowChangingEvent) Is Nothing) Then
                RaiseEvent REG_PERSONARowChanging(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.REG_PERSONARowDeletedEvent) Is Nothing) Then
                RaiseEvent REG_PERSONARowDeleted(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.REG_PERSONARowDeletingEvent) Is Nothing) Then
                RaiseEvent REG_PERSONARowDeleting(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveREG_PERSONARow(ByVal row As REG_PERSONARow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As REGPERSONA1 = New REGPERSONA1()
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
            attribute2.FixedValue = "REG_PERSONADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class REG_PERSONA_IZMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnID_OSNOV As Global.System.Data.DataColumn
        
        Private columnSS As Global.System.Data.DataColumn
        
        Private columnN_NAPR As Global.System.Data.DataColumn
        
        Private columnDATE_NAPR As Global.System.Data.DataColumn
        
        Private columnN_MZSR As Global.System.Data.DataColumn
        
        Private columnFAM As Global.System.Data.DataColumn
        
        Private columnIM As Global.System.Data.DataColumn
        
        Private columnOT As Global.System.Data.DataColumn
        
        Private columnW As Global.System.Data.DataColumn
        
        Private columnDR As Global.System.Data.DataColumn
        
        Private columnADRES As Global.System.Data.DataColumn
        
        Private columnSERIA_DOC As Global.System.Data.DataColumn
        
        Private columnN_DOC As Global.System.Data.DataColumn
        
        Private columnC_DOC As Global.System.Data.DataColumn
        
        Private columnVIDAN_DOC As Global.System.Data.DataColumn
        
        Private columnDOC_DATA As Global.System.Data.DataColumn
        
        Private columnMO As Global.System.Data.DataColumn
        
        Private columnSERIA_OMS As Global.System.Data.DataColumn
        
        Private columnN_OMS As Global.System.Data.DataColumn
        
        Private columnKOD_SMO As Global.System.Data.DataColumn
        
        Private columnKOD_MKB As Global.System.Data.DataColumn
        
        Private columnKOD_NOZOLOG As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnSTATUS_PRIKAZ As Global.System.Data.DataColumn
        
        Private columnDATE_STATUS As Global.System.Data.DataColumn
        
        Private columnMCOD As Global.System.Data.DataColumn
        
        Private columnPCOD As Global.System.Data.DataColumn
        
        Private columnFED As Global.System.Data.DataColumn
        
        Private columnMUN As Global.System.Data.DataColumn
        
        Private columnRABOTA As Global.System.Data.DataColumn
        
        Private columnOBOSN As Global.System.Data.DataColumn
        
        Private columnSTANDART As Global.System.Data.DataColumn
        
        Private columnPLAN_LECH As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "REG_PERSONA_IZM"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_OSNOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_OSNOV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_NAPRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_NAPR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_NAPRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_NAPR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_MZSRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_MZSR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SERIA_DOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERIA_DOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_DOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_DOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_DOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_DOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VIDAN_DOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVIDAN_DOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOC_DATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_DATA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SERIA_OMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERIA_OMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_OMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_OMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOD_SMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOD_SMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOD_MKBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOD_MKB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOD_NOZOLOGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOD_NOZOLOG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STATUS_PRIKAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS_PRIKAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_STATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MCODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RABOTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRABOTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBOSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBOSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STANDARTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTANDART
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PLAN_LECHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLAN_LECH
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As REG_PERSONA_IZMRow
            Get
                Return CType(Me.Rows(index),REG_PERSONA_IZMRow)
            End Get
        End Property
        
        Public Event REG_PERSONA_IZMRowChanging As REG_PERSONA_IZMRowChangeEventHandler
        
        Public Event REG_PERSONA_IZMRowChanged As REG_PERSONA_IZMRowChangeEventHandler
        
        Public Event REG_PERSONA_IZMRowDeleting As REG_PERSONA_IZMRowChangeEventHandler
        
        Public Event REG_PERSONA_IZMRowDeleted As REG_PERSONA_IZMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddREG_PERSONA_IZMRow(ByVal row As REG_PERSONA_IZMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddREG_PERSONA_IZMRow( _
                    ByVal parentREG_PERSONARowByREG_PERSONA_REG_PERSONA_IZM As REG_PERSONARow,  _
                    ByVal SS As String,  _
                    ByVal N_NAPR As Long,  _
                    ByVal DATE_NAPR As Date,  _
                    ByVal N_MZSR As String,  _
                    ByVal FAM As String,  _
                    ByVal IM As String,  _
                    ByVal OT As String,  _
                    ByVal W As String,  _
                    ByVal DR As Date,  _
                    ByVal ADRES As String,  _
                    ByVal SERIA_DOC As String,  _
                    ByVal N_DOC As String,  _
                    ByVal C_DOC As String,  _
                    ByVal VIDAN_DOC As String,  _
                    ByVal DOC_DATA As Date,  _
                    ByVal MO As String,  _
                    ByVal SERIA_OMS As String,  _
                    ByVal N_OMS As String,  _
                    ByVal KOD_SMO As Integer,  _
                    ByVal KOD_MKB As String,  _
                    ByVal KOD_NOZOLOG As Integer,  _
                    ByVal STATUS As Integer,  _
                    ByVal STATUS_PRIKAZ As Integer,  _
                    ByVal DATE_STATUS As Date,  _
                    ByVal MCOD As String,  _
                    ByVal PCOD As String,  _
                    ByVal FED As Integer,  _
                    ByVal MUN As Integer,  _
                    ByVal RABOTA As String,  _
                    ByVal OBOSN As String,  _
                    ByVal STANDART As String,  _
                    ByVal PLAN_LECH As Integer) As REG_PERSONA_IZMRow
            Dim rowREG_PERSONA_IZMRow As REG_PERSONA_IZMRow = CType(Me.NewRow,REG_PERSONA_IZMRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, parentREG_PERSONARowByREG_PERSONA_REG_PERSONA_IZM(0), SS, N_NAPR, DATE_NAPR, N_MZSR, FAM, IM, OT, W, DR, ADRES, SERIA_DOC, N_DOC, C_DOC, VIDAN_DOC, DOC_DATA, MO, SERIA_OMS, N_OMS, KOD_SMO, KOD_MKB, KOD_NOZOLOG, STATUS, STATUS_PRIKAZ, DATE_STATUS, MCOD, PCOD, FED, MUN, RABOTA, OBOSN, STANDART, PLAN_LECH}
            rowREG_PERSONA_IZMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowREG_PERSONA_IZMRow)
            Return rowREG_PERSONA_IZMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Long) As REG_PERSONA_IZMRow
            Return CType(Me.Rows.Find(New Object() {ID}),REG_PERSONA_IZMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As REG_PERSONA_IZMDataTable = CType(MyBase.Clone,REG_PERSONA_IZMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New REG_PERSONA_IZMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnID_OSNOV = MyBase.Columns("ID_OSNOV")
            Me.columnSS = MyBase.Columns("SS")
            Me.columnN_NAPR = MyBase.Columns("N_NAPR")
            Me.columnDATE_NAPR = MyBase.Columns("DATE_NAPR")
            Me.columnN_MZSR = MyBase.Columns("N_MZSR")
            Me.columnFAM = MyBase.Columns("FAM")
            Me.columnIM = MyBase.Columns("IM")
            Me.columnOT = MyBase.Columns("OT")
            Me.columnW = MyBase.Columns("W")
            Me.columnDR = MyBase.Columns("DR")
            Me.columnADRES = MyBase.Columns("ADRES")
            Me.columnSERIA_DOC = MyBase.Columns("SERIA_DOC")
            Me.columnN_DOC = MyBase.Columns("N_DOC")
            Me.columnC_DOC = MyBase.Columns("C_DOC")
            Me.columnVIDAN_DOC = MyBase.Columns("VIDAN_DOC")
            Me.columnDOC_DATA = MyBase.Columns("DOC_DATA")
            Me.columnMO = MyBase.Columns("MO")
            Me.columnSERIA_OMS = MyBase.Columns("SERIA_OMS")
            Me.columnN_OMS = MyBase.Columns("N_OMS")
            Me.columnKOD_SMO = MyBase.Columns("KOD_SMO")
            Me.columnKOD_MKB = MyBase.Columns("KOD_MKB")
            Me.columnKOD_NOZOLOG = MyBase.Columns("KOD_NOZOLOG")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnSTATUS_PRIKAZ = MyBase.Columns("STATUS_PRIKAZ")
            Me.columnDATE_STATUS = MyBase.Columns("DATE_STATUS")
            Me.columnMCOD = MyBase.Columns("MCOD")
            Me.columnPCOD = MyBase.Columns("PCOD")
            Me.columnFED = MyBase.Columns("FED")
            Me.columnMUN = MyBase.Columns("MUN")
            Me.columnRABOTA = MyBase.Columns("RABOTA")
            Me.columnOBOSN = MyBase.Columns("OBOSN")
            Me.columnSTANDART = MyBase.Columns("STANDART")
            Me.columnPLAN_LECH = MyBase.Columns("PLAN_LECH")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnID_OSNOV = New Global.System.Data.DataColumn("ID_OSNOV", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_OSNOV)
            Me.columnSS = New Global.System.Data.DataColumn("SS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS)
            Me.columnN_NAPR = New Global.System.Data.DataColumn("N_NAPR", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_NAPR)
            Me.columnDATE_NAPR = New Global.System.Data.DataColumn("DATE_NAPR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_NAPR)
            Me.columnN_MZSR = New Global.System.Data.DataColumn("N_MZSR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_MZSR)
            Me.columnFAM = New Global.System.Data.DataColumn("FAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAM)
            Me.columnIM = New Global.System.Data.DataColumn("IM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIM)
            Me.columnOT = New Global.System.Data.DataColumn("OT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT)
            Me.columnW = New Global.System.Data.DataColumn("W", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW)
            Me.columnDR = New Global.System.Data.DataColumn("DR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDR)
            Me.columnADRES = New Global.System.Data.DataColumn("ADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRES)
            Me.columnSERIA_DOC = New Global.System.Data.DataColumn("SERIA_DOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIA_DOC)
            Me.columnN_DOC = New Global.System.Data.DataColumn("N_DOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_DOC)
            Me.columnC_DOC = New Global.System.Data.DataColumn("C_DOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_DOC)
            Me.columnVIDAN_DOC = New Global.System.Data.DataColumn("VIDAN_DOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVIDAN_DOC)
            Me.columnDOC_DATA = New Global.System.Data.DataColumn("DOC_DATA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_DATA)
            Me.columnMO = New Global.System.Data.DataColumn("MO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMO)
            Me.columnSERIA_OMS = New Global.System.Data.DataColumn("SERIA_OMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIA_OMS)
            Me.columnN_OMS = New Global.System.Data.DataColumn("N_OMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_OMS)
            Me.columnKOD_SMO = New Global.System.Data.DataColumn("KOD_SMO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOD_SMO)
            Me.columnKOD_MKB = New Global.System.Data.DataColumn("KOD_MKB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOD_MKB)
            Me.columnKOD_NOZOLOG = New Global.System.Data.DataColumn("KOD_NOZOLOG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOD_NOZOLOG)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnSTATUS_PRIKAZ = New Global.System.Data.DataColumn("STATUS_PRIKAZ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS_PRIKAZ)
            Me.columnDATE_STATUS = New Global.System.Data.DataColumn("DATE_STATUS", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_STATUS)
            Me.columnMCOD = New Global.System.Data.DataColumn("MCOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCOD)
            Me.columnPCOD = New Global.System.Data.DataColumn("PCOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCOD)
            Me.columnFED = New Global.System.Data.DataColumn("FED", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFED)
            Me.columnMUN = New Global.System.Data.DataColumn("MUN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUN)
            Me.columnRABOTA = New Global.System.Data.DataColumn("RABOTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRABOTA)
            Me.columnOBOSN = New Global.System.Data.DataColumn("OBOSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBOSN)
            Me.columnSTANDART = New Global.System.Data.DataColumn("STANDART", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTANDART)
            Me.columnPLAN_LECH = New Global.System.Data.DataColumn("PLAN_LECH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLAN_LECH)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnSS.MaxLength = 14
            Me.columnN_MZSR.MaxLength = 13
            Me.columnFAM.MaxLength = 40
            Me.columnIM.MaxLength = 40
            Me.columnOT.MaxLength = 40
            Me.columnW.MaxLength = 1
            Me.columnADRES.MaxLength = 255
            Me.columnSERIA_DOC.MaxLength = 10
            Me.columnN_DOC.MaxLength = 10
            Me.columnC_DOC.MaxLength = 2
            Me.columnVIDAN_DOC.MaxLength = 255
            Me.columnMO.MaxLength = 5
            Me.columnSERIA_OMS.MaxLength = 10
            Me.columnN_OMS.MaxLength = 15
            Me.columnKOD_MKB.MaxLength = 20
            Me.columnMCOD.MaxLength = 14
            Me.columnPCOD.MaxLength = 22
            Me.columnRABOTA.MaxLength = 200
            Me.columnOBOSN.MaxLength = 400
            Me.columnSTANDART.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewREG_PERSONA_IZMRow() As REG_PERSONA_IZMRow
            Return CType(Me.NewRow,REG_PERSONA_IZMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New REG_PERSONA_IZMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(REG_PERSONA_IZMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.REG_PERSONA_IZMRowChangedEvent) Is Nothing) Then
                RaiseEvent REG_PERSONA_IZMRowChanged(Me, New REG_PERSONA_IZMRowChangeEvent(CType(e.Row,REG_PERSONA_IZMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.REG_PERSONA_IZMRowChangingEvent) Is Nothing) Then
                RaiseEvent REG_PERSONA_IZMRowChanging(Me, New REG_PERSONA_IZMRowChangeEvent(CType(e.Row,REG_PERSONA_IZMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.REG_PERSONA_IZMRowDeletedEvent) Is Nothing) Then
                RaiseEvent REG_PERSONA_IZMRowDeleted(Me, New REG_PERSONA_IZMRowChangeEvent(CType(e.Row,REG_PERSONA_IZMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.REG_PERSONA_IZMRowDeletingEvent) Is Nothing) Then
                RaiseEvent REG_PERSONA_IZMRowDeleting(Me, New REG_PERSONA_IZMRowChangeEvent(CType(e.Row,REG_PERSONA_IZMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveREG_PERSONA_IZMRow(ByVal row As REG_PERSONA_IZMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As REGPERSONA1 = New REGPERSONA1()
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
            attribute2.FixedValue = "REG_PERSONA_IZMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class REG_PERSONARow
        Inherits Global.System.Data.DataRow
        
        Private tableREG_PERSONA As REG_PERSONADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableREG_PERSONA = CType(Me.Table,REG_PERSONADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableREG_PERSONA.IDColumn),Long)
            End Get
            Set
                Me(Me.tableREG_PERSONA.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SS() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.SSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.SSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_NAPR() As Long
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.N_NAPRColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_NAPR' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.N_NAPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_NAPR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.DATE_NAPRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_NAPR' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.DATE_NAPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_MZSR() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.N_MZSRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_MZSR' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.N_MZSRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.FAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAM' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.FAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IM() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.IMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IM' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.IMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.OTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.OTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property W() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.WColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'W' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.DRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DR' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.DRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.ADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADRES' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.ADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SERIA_DOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.SERIA_DOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERIA_DOC' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.SERIA_DOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_DOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.N_DOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_DOC' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.N_DOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_DOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.C_DOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_DOC' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.C_DOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIDAN_DOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.VIDAN_DOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIDAN_DOC' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.VIDAN_DOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_DATA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.DOC_DATAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_DATA' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.DOC_DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MO() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.MOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MO' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.MOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SERIA_OMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.SERIA_OMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERIA_OMS' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.SERIA_OMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_OMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.N_OMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_OMS' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.N_OMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOD_SMO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.KOD_SMOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOD_SMO' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.KOD_SMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOD_MKB() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.KOD_MKBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOD_MKB' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.KOD_MKBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOD_NOZOLOG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.KOD_NOZOLOGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOD_NOZOLOG' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.KOD_NOZOLOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STATUS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.STATUSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATUS' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STATUS_PRIKAZ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.STATUS_PRIKAZColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATUS_PRIKAZ' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.STATUS_PRIKAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_STATUS() As Date
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.DATE_STATUSColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_STATUS' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.DATE_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MCOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.MCODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCOD' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.MCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PCOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.PCODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCOD' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.PCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FED() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.FEDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FED' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.FEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.MUNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUN' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.MUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RABOTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.RABOTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RABOTA' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.RABOTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBOSN() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.OBOSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBOSN' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.OBOSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STANDART() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.STANDARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STANDART' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.STANDARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLAN_LECH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA.PLAN_LECHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLAN_LECH' in table 'REG_PERSONA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA.PLAN_LECHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.SSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSNull()
            Me(Me.tableREG_PERSONA.SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_NAPRNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.N_NAPRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_NAPRNull()
            Me(Me.tableREG_PERSONA.N_NAPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_NAPRNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.DATE_NAPRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_NAPRNull()
            Me(Me.tableREG_PERSONA.DATE_NAPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_MZSRNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.N_MZSRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_MZSRNull()
            Me(Me.tableREG_PERSONA.N_MZSRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAMNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.FAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAMNull()
            Me(Me.tableREG_PERSONA.FAMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.IMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMNull()
            Me(Me.tableREG_PERSONA.IMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.OTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTNull()
            Me(Me.tableREG_PERSONA.OTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.WColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWNull()
            Me(Me.tableREG_PERSONA.WColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDRNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.DRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDRNull()
            Me(Me.tableREG_PERSONA.DRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADRESNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.ADRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADRESNull()
            Me(Me.tableREG_PERSONA.ADRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERIA_DOCNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.SERIA_DOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERIA_DOCNull()
            Me(Me.tableREG_PERSONA.SERIA_DOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_DOCNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.N_DOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_DOCNull()
            Me(Me.tableREG_PERSONA.N_DOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_DOCNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.C_DOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_DOCNull()
            Me(Me.tableREG_PERSONA.C_DOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDAN_DOCNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.VIDAN_DOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDAN_DOCNull()
            Me(Me.tableREG_PERSONA.VIDAN_DOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOC_DATANull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.DOC_DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOC_DATANull()
            Me(Me.tableREG_PERSONA.DOC_DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.MOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONull()
            Me(Me.tableREG_PERSONA.MOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERIA_OMSNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.SERIA_OMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERIA_OMSNull()
            Me(Me.tableREG_PERSONA.SERIA_OMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_OMSNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.N_OMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_OMSNull()
            Me(Me.tableREG_PERSONA.N_OMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOD_SMONull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.KOD_SMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOD_SMONull()
            Me(Me.tableREG_PERSONA.KOD_SMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOD_MKBNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.KOD_MKBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOD_MKBNull()
            Me(Me.tableREG_PERSONA.KOD_MKBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOD_NOZOLOGNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.KOD_NOZOLOGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOD_NOZOLOGNull()
            Me(Me.tableREG_PERSONA.KOD_NOZOLOGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTATUSNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTATUSNull()
            Me(Me.tableREG_PERSONA.STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTATUS_PRIKAZNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.STATUS_PRIKAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTATUS_PRIKAZNull()
            Me(Me.tableREG_PERSONA.STATUS_PRIKAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.DATE_STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_STATUSNull()
            Me(Me.tableREG_PERSONA.DATE_STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMCODNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.MCODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMCODNull()
            Me(Me.tableREG_PERSONA.MCODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCODNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.PCODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCODNull()
            Me(Me.tableREG_PERSONA.PCODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEDNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.FEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEDNull()
            Me(Me.tableREG_PERSONA.FEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUNNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.MUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUNNull()
            Me(Me.tableREG_PERSONA.MUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRABOTANull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.RABOTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRABOTANull()
            Me(Me.tableREG_PERSONA.RABOTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBOSNNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.OBOSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBOSNNull()
            Me(Me.tableREG_PERSONA.OBOSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTANDARTNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.STANDARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTANDARTNull()
            Me(Me.tableREG_PERSONA.STANDARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLAN_LECHNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA.PLAN_LECHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLAN_LECHNull()
            Me(Me.tableREG_PERSONA.PLAN_LECHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetREG_PERSONA_IZMRows() As REG_PERSONA_IZMRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("REG_PERSONA_REG_PERSONA_IZM")),REG_PERSONA_IZMRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class REG_PERSONA_IZMRow
        Inherits Global.System.Data.DataRow
        
        Private tableREG_PERSONA_IZM As REG_PERSONA_IZMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableREG_PERSONA_IZM = CType(Me.Table,REG_PERSONA_IZMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Long
            Get
                Return CType(Me(Me.tableREG_PERSONA_IZM.IDColumn),Long)
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_OSNOV() As Long
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.ID_OSNOVColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_OSNOV' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.ID_OSNOVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SS() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.SSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.SSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_NAPR() As Long
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.N_NAPRColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_NAPR' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.N_NAPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_NAPR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.DATE_NAPRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_NAPR' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.DATE_NAPRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_MZSR() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.N_MZSRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_MZSR' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.N_MZSRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.FAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAM' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.FAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IM() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.IMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IM' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.IMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.OTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.OTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property W() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.WColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'W' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.DRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DR' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.DRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.ADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADRES' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.ADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SERIA_DOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.SERIA_DOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERIA_DOC' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.SERIA_DOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_DOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.N_DOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_DOC' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.N_DOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_DOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.C_DOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_DOC' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.C_DOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VIDAN_DOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.VIDAN_DOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VIDAN_DOC' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.VIDAN_DOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOC_DATA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.DOC_DATAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_DATA' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.DOC_DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MO() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.MOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MO' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.MOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SERIA_OMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.SERIA_OMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERIA_OMS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.SERIA_OMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_OMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.N_OMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_OMS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.N_OMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOD_SMO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.KOD_SMOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOD_SMO' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.KOD_SMOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOD_MKB() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.KOD_MKBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOD_MKB' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.KOD_MKBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOD_NOZOLOG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.KOD_NOZOLOGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOD_NOZOLOG' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.KOD_NOZOLOGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STATUS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.STATUSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATUS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STATUS_PRIKAZ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.STATUS_PRIKAZColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATUS_PRIKAZ' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.STATUS_PRIKAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_STATUS() As Date
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.DATE_STATUSColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_STATUS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.DATE_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MCOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.MCODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCOD' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.MCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PCOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.PCODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCOD' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.PCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FED() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.FEDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FED' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.FEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.MUNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUN' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.MUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RABOTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.RABOTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RABOTA' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.RABOTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBOSN() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.OBOSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBOSN' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.OBOSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STANDART() As String
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.STANDARTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STANDART' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.STANDARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLAN_LECH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREG_PERSONA_IZM.PLAN_LECHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLAN_LECH' in table 'REG_PERSONA_IZM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREG_PERSONA_IZM.PLAN_LECHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REG_PERSONARow() As REG_PERSONARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("REG_PERSONA_REG_PERSONA_IZM")),REG_PERSONARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("REG_PERSONA_REG_PERSONA_IZM"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_OSNOVNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.ID_OSNOVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_OSNOVNull()
            Me(Me.tableREG_PERSONA_IZM.ID_OSNOVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.SSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSNull()
            Me(Me.tableREG_PERSONA_IZM.SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_NAPRNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.N_NAPRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_NAPRNull()
            Me(Me.tableREG_PERSONA_IZM.N_NAPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_NAPRNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.DATE_NAPRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_NAPRNull()
            Me(Me.tableREG_PERSONA_IZM.DATE_NAPRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_MZSRNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.N_MZSRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_MZSRNull()
            Me(Me.tableREG_PERSONA_IZM.N_MZSRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAMNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.FAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAMNull()
            Me(Me.tableREG_PERSONA_IZM.FAMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.IMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMNull()
            Me(Me.tableREG_PERSONA_IZM.IMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.OTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTNull()
            Me(Me.tableREG_PERSONA_IZM.OTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.WColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWNull()
            Me(Me.tableREG_PERSONA_IZM.WColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDRNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.DRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDRNull()
            Me(Me.tableREG_PERSONA_IZM.DRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADRESNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.ADRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADRESNull()
            Me(Me.tableREG_PERSONA_IZM.ADRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERIA_DOCNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.SERIA_DOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERIA_DOCNull()
            Me(Me.tableREG_PERSONA_IZM.SERIA_DOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_DOCNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.N_DOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_DOCNull()
            Me(Me.tableREG_PERSONA_IZM.N_DOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_DOCNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.C_DOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_DOCNull()
            Me(Me.tableREG_PERSONA_IZM.C_DOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVIDAN_DOCNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.VIDAN_DOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVIDAN_DOCNull()
            Me(Me.tableREG_PERSONA_IZM.VIDAN_DOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOC_DATANull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.DOC_DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOC_DATANull()
            Me(Me.tableREG_PERSONA_IZM.DOC_DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.MOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONull()
            Me(Me.tableREG_PERSONA_IZM.MOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERIA_OMSNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.SERIA_OMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERIA_OMSNull()
            Me(Me.tableREG_PERSONA_IZM.SERIA_OMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_OMSNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.N_OMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_OMSNull()
            Me(Me.tableREG_PERSONA_IZM.N_OMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOD_SMONull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.KOD_SMOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOD_SMONull()
            Me(Me.tableREG_PERSONA_IZM.KOD_SMOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOD_MKBNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.KOD_MKBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOD_MKBNull()
            Me(Me.tableREG_PERSONA_IZM.KOD_MKBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOD_NOZOLOGNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.KOD_NOZOLOGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOD_NOZOLOGNull()
            Me(Me.tableREG_PERSONA_IZM.KOD_NOZOLOGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTATUSNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTATUSNull()
            Me(Me.tableREG_PERSONA_IZM.STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTATUS_PRIKAZNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.STATUS_PRIKAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTATUS_PRIKAZNull()
            Me(Me.tableREG_PERSONA_IZM.STATUS_PRIKAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.DATE_STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_STATUSNull()
            Me(Me.tableREG_PERSONA_IZM.DATE_STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMCODNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.MCODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMCODNull()
            Me(Me.tableREG_PERSONA_IZM.MCODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCODNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.PCODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCODNull()
            Me(Me.tableREG_PERSONA_IZM.PCODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEDNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.FEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEDNull()
            Me(Me.tableREG_PERSONA_IZM.FEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUNNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.MUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUNNull()
            Me(Me.tableREG_PERSONA_IZM.MUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRABOTANull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.RABOTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRABOTANull()
            Me(Me.tableREG_PERSONA_IZM.RABOTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBOSNNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.OBOSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBOSNNull()
            Me(Me.tableREG_PERSONA_IZM.OBOSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTANDARTNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.STANDARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTANDARTNull()
            Me(Me.tableREG_PERSONA_IZM.STANDARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLAN_LECHNull() As Boolean
            Return Me.IsNull(Me.tableREG_PERSONA_IZM.PLAN_LECHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLAN_LECHNull()
            Me(Me.tableREG_PERSONA_IZM.PLAN_LECHColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class REG_PERSONARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As REG_PERSONARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As REG_PERSONARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As REG_PERSONARow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class REG_PERSONA_IZMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As REG_PERSONA_IZMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As REG_PERSONA_IZMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As REG_PERSONA_IZMRow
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
