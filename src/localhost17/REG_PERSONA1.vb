' Defines a strongly typed ADO.NET DataSet with a single table of 33 person-record columns, plus a
' typed row class and an event-argument class for row changes. The set owns the table and caches
' it in a field. The table caches each DataColumn in its own field, and every row reads and writes
' through those cached columns. The InitVars methods must therefore rebuild both caches whenever
' the table or its columns are replaced, which happens after cloning, XML reading and
' deserialization. Row notifications from the base DataTable are re-raised as four typed events
' that carry the row and its DataRowAction.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost17
    
    ''' <summary>
    ''' XmlSchemaProviderAttribute names the shared GetTypedDataSetSchema method, which
    ''' XmlSerializer and web service description code call to get this type's schema instead of
    ''' reflecting over its members. SerializableAttribute works together with the protected
    ''' serialization constructor, and XmlRootAttribute fixes the root element name used when the
    ''' set is written as XML.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlRootAttribute("REG_PERSONA1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class REG_PERSONA1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Cached reference to the REG_PERSONA table inside MyBase.Tables. InitClass sets it, and
        ''' InitVars re-reads it by name. It becomes Nothing when no table of that name remains, so
        ''' the REG_PERSONA property can return Nothing after the table has been removed.
        ''' </summary>
        Private tableREG_PERSONA As REG_PERSONADataTable
        
        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema, so
        ''' unless a caller switches to ExcludeSchema, the receiving side finds an embedded schema
        ''' and rebuilds the typed table from it rather than reading the schema straight into the
        ''' instance.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket InitClass, so the table, its columns and its unique
            ' constraint are added as one initialization batch before the instance is used.
            Me.BeginInit
            Me.InitClass
            ' The handler is attached only after InitClass has added the table. SchemaChanged
            ' reacts only to removals, so a later removal of a table or relation re-runs InitVars
            ' and keeps the cached table field from pointing at a table that is no longer in the
            ' collection.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The third argument False tells the base constructor not to build the schema itself.
            ' The code below either keeps what the binary stream restored or rebuilds the schema
            ' from the stored XmlSchema string.
            MyBase.New(info, context, false)
            ' A binary-format stream already carries the typed table, rebuilt by the table's own
            ' serialization constructor, which calls its InitVars. Here only the set's cached
            ' table reference is refreshed, and InitVars(False) skips re-binding the columns a
            ' second time.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema string is stored under the entry named XmlSchema. GetValue throws
            ' SerializationException when that entry is absent, so this constructor needs a stream
            ' that contains it.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' With an embedded schema, the XML schema is loaded into a plain scratch DataSet
                ' first. The typed copy constructor then creates an empty REG_PERSONADataTable
                ' that carries only the scratch table's name and settings. Merge with
                ' MissingSchemaAction.Add supplies its columns and constraints, and InitVars then
                ' binds the cached fields to those merged columns.
                Dim ds As System.Data.DataSet = New System.Data.DataSet
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' When the stored schema has no table named REG_PERSONA, no typed table is added
                ' here, and the InitVars call that follows leaves the cached table field as
                ' Nothing.
                If (Not (ds.Tables("REG_PERSONA")) Is Nothing) Then
                    MyBase.Tables.Add(New REG_PERSONADataTable(ds.Tables("REG_PERSONA")))
                End If
                ' Set-level properties are copied from the scratch set so this instance matches
                ' what was serialized. Tables whose locale, namespace or case sensitivity matched
                ' their set's values were not given their own copies by the table copy
                ' constructor, so they take these set values.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges False and MissingSchemaAction.Add brings in any
                ' tables, columns and constraints that the scratch set has but this one lacks. It
                ' has to run before InitVars, or the column fields would find no columns to bind
                ' to.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' With ExcludeSchema, the schema string is read straight into this instance
                ' instead of going through a scratch set.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is read only after the schema exists, because GetSerializationData fills
            ' the tables and columns that the steps above created. Reversing the order would leave
            ' nothing to receive the values.
            Me.GetSerializationData(info, context)
            ' As in the public constructor, the removal handler is attached last, once the tables
            ' have been set up.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Typed access to the single table. It returns the field cached by InitClass or InitVars
        ''' rather than looking the table up, so it reflects the Tables collection as of the last
        ''' InitVars call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property REG_PERSONA() As REG_PERSONADataTable
            Get
                Return Me.tableREG_PERSONA
            End Get
        End Property
        
        ''' <summary>
        ''' Overrides the base property so the mode lives in this class's own field. The value
        ''' decides whether serialized output carries the schema, and Clone copies it to the new
        ''' instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base collection only to hide it from designer code serialization. It returns
        ''' the same MyBase.Tables object, so adding or removing tables through either name has the
        ''' same effect, including triggering SchemaChanged on removal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden in the same way as Tables. InitClass adds no relations, but removing any relation
        ''' still reaches SchemaChanged and thus InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Hook the base class calls to build the typed layout. It repeats the constructor's
        ''' BeginInit, InitClass and EndInit sequence, so any table or column added to InitClass
        ''' also appears in instances the base class initializes through this hook.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            ' The base copy is cast back to REG_PERSONA1, which needs the base to have created it
            ' from this object's runtime type. InitVars then re-reads the table field from the
            ' copy's own Tables collection, so the copy does not share the table reference held by
            ' this instance.
            Dim cln As REG_PERSONA1 = CType(MyBase.Clone,REG_PERSONA1)
            cln.InitVars
            ' The mode is kept in this class's private field, so it is carried over to the copy
            ' explicitly.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False here and in ShouldSerializeRelations keeps the designer from writing out
        ''' table and relation definitions, which InitClass recreates whenever an instance is built.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' XML counterpart of the serialization constructor. With an embedded schema, the
            ' document is read into a scratch set and rebuilt as a typed table exactly as in that
            ' constructor. Without one, the XML is read straight into this instance, and InitVars
            ' re-binds the cached table and columns.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset discards every table, including the one InitClass made. Without it, the
                ' Tables.Add below would throw DuplicateNameException, because a table named
                ' REG_PERSONA would already exist.
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet
                ' ReadXml on the scratch set reads both the inline schema and the rows, so the
                ' Merge below brings in data as well as structure.
                ds.ReadXml(reader)
                If (Not (ds.Tables("REG_PERSONA")) Is Nothing) Then
                    MyBase.Tables.Add(New REG_PERSONADataTable(ds.Tables("REG_PERSONA")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' InitVars has to follow the Merge so that the set's table field and every cached
                ' column field point at the merged objects rather than the discarded ones.
                Me.InitVars
            Else
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' Writes the current schema to an in-memory stream and parses it back as an XmlSchema
            ' object, which is what XML serialization and the two schema-provider methods consume.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' The writer leaves the stream positioned at its end. Rewinding to 0 is needed, or
            ' XmlSchema.Read would start at the end and find no content.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Re-reads the table by name. CType throws InvalidCastException if a table named
            ' REG_PERSONA exists but is a plain DataTable rather than a REG_PERSONADataTable. A
            ' missing table gives Nothing, which also skips the column re-binding below.
            Me.tableREG_PERSONA = CType(MyBase.Tables("REG_PERSONA"),REG_PERSONADataTable)
            If (initTable = true) Then
                If (Not (Me.tableREG_PERSONA) Is Nothing) Then
                    Me.tableREG_PERSONA.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "REG_PERSONA1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/REG_PERSONA1.xsd"
            ' With EnforceConstraints True, the unique ID constraint is checked each time a row is
            ' added or changed, rather than being deferred.
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' The table is created before it is added, so the cached field and the collection
            ' entry are the same object from the start. The typed constructor has already created
            ' its columns by then.
            Me.tableREG_PERSONA = New REG_PERSONADataTable
            MyBase.Tables.Add(Me.tableREG_PERSONA)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeREG_PERSONA() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Building a new instance runs InitClass, so the published schema always matches the
            ' current column layout rather than any data a caller holds.
            Dim ds As REG_PERSONA1 = New REG_PERSONA1
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
        
        ''' <summary>
        ''' Signature shared by the four typed row events. The argument pairs the row with the
        ''' DataRowAction that the base table reported.
        ''' </summary>
        Public Delegate Sub REG_PERSONARowChangeEventHandler(ByVal sender As Object, ByVal e As REG_PERSONARowChangeEvent)
        
        ''' <summary>
        ''' XmlSchemaProviderAttribute routes XML schema requests for the table type to
        ''' GetTypedTableSchema. The table also implements the non-generic IEnumerable, whose
        ''' enumerator yields the DataRow objects in Rows.
        ''' </summary>
        <System.SerializableAttribute(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONADataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Each column field below caches the DataColumn of the same name. InitClass fills them
            ''' on a new table, and InitVars re-reads them by name after cloning, merging or
            ''' deserialization, leaving Nothing for any name the table does not contain.
            ''' </summary>
            Private columnID As System.Data.DataColumn
            
            Private columnSS As System.Data.DataColumn
            
            Private columnN_NAPR As System.Data.DataColumn
            
            Private columnDATE_NAPR As System.Data.DataColumn
            
            Private columnN_MZSR As System.Data.DataColumn
            
            Private columnFAM As System.Data.DataColumn
            
            Private columnIM As System.Data.DataColumn
            
            Private columnOT As System.Data.DataColumn
            
            Private columnW As System.Data.DataColumn
            
            Private columnDR As System.Data.DataColumn
            
            Private columnADRES As System.Data.DataColumn
            
            Private columnSERIA_DOC As System.Data.DataColumn
            
            Private columnN_DOC As System.Data.DataColumn
            
            Private columnC_DOC As System.Data.DataColumn
            
            Private columnVIDAN_DOC As System.Data.DataColumn
            
            Private columnDOC_DATA As System.Data.DataColumn
            
            Private columnMO As System.Data.DataColumn
            
            Private columnSERIA_OMS As System.Data.DataColumn
            
            Private columnN_OMS As System.Data.DataColumn
            
            Private columnKOD_SMO As System.Data.DataColumn
            
            Private columnKOD_MKB As System.Data.DataColumn
            
            Private columnKOD_NOZOLOG As System.Data.DataColumn
            
            Private columnSTATUS As System.Data.DataColumn
            
            Private columnSTATUS_PRIKAZ As System.Data.DataColumn
            
            Private columnDATE_STATUS As System.Data.DataColumn
            
            Private columnMCOD As System.Data.DataColumn
            
            Private columnPCOD As System.Data.DataColumn
            
            Private columnFED As System.Data.DataColumn
            
            Private columnMUN As System.Data.DataColumn
            
            Private columnRABOTA As System.Data.DataColumn
            
            Private columnOBOSN As System.Data.DataColumn
            
            Private columnSTANDART As System.Data.DataColumn
            
            Private columnPLAN_LECH As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass, so the columns are created on a table already
                ' named REG_PERSONA, which is the name that the set's InitVars and constructors
                ' search for.
                Me.TableName = "REG_PERSONA"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two CultureInfo objects for the
                ' same culture count as equal, and the locale is then left to be inherited from
                ' the set.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns, constraints and rows from the stream.
                ' InitVars then binds the cached column fields to those restored columns, since
                ' InitClass does not run on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_NAPRColumn() As System.Data.DataColumn
                Get
                    Return Me.columnN_NAPR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_NAPRColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDATE_NAPR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_MZSRColumn() As System.Data.DataColumn
                Get
                    Return Me.columnN_MZSR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FAMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFAM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnIM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnOT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WColumn() As System.Data.DataColumn
                Get
                    Return Me.columnW
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DRColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ADRESColumn() As System.Data.DataColumn
                Get
                    Return Me.columnADRES
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SERIA_DOCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSERIA_DOC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_DOCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnN_DOC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property C_DOCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnC_DOC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property VIDAN_DOCColumn() As System.Data.DataColumn
                Get
                    Return Me.columnVIDAN_DOC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DOC_DATAColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDOC_DATA
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MOColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SERIA_OMSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSERIA_OMS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_OMSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnN_OMS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_SMOColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKOD_SMO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_MKBColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKOD_MKB
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_NOZOLOGColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKOD_NOZOLOG
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSTATUS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUS_PRIKAZColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSTATUS_PRIKAZ
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_STATUSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnDATE_STATUS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MCODColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMCOD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PCODColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPCOD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FEDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MUNColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMUN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RABOTAColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRABOTA
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OBOSNColumn() As System.Data.DataColumn
                Get
                    Return Me.columnOBOSN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STANDARTColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSTANDART
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PLAN_LECHColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPLAN_LECH
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As REG_PERSONARow
                Get
                    Return CType(Me.Rows(index),REG_PERSONARow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the On overrides further down, each after its
            ''' base call. Handlers of the untyped RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted events therefore run before the typed ones.
            ''' </summary>
            Public Event REG_PERSONARowChanging As REG_PERSONARowChangeEventHandler
            
            Public Event REG_PERSONARowChanged As REG_PERSONARowChangeEventHandler
            
            Public Event REG_PERSONARowDeleting As REG_PERSONARowChangeEventHandler
            
            Public Event REG_PERSONARowDeleted As REG_PERSONARowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddREG_PERSONARow(ByVal row As REG_PERSONARow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
                ' NewRow goes through NewRowFromBuilder, so the result is a detached
                ' REG_PERSONARow whose ID has already been drawn from the auto-increment counter.
                Dim rowREG_PERSONARow As REG_PERSONARow = CType(Me.NewRow,REG_PERSONARow)
                ' Array slots follow column ordinals: slot 0 is ID, slot 1 is SS, slot 2 is
                ' N_NAPR, and so on up to slot 32 for PLAN_LECH, giving 33 slots for 33 columns.
                ' Nothing in slot 0 lets ID keep the value NewRow assigned. Value-type parameters
                ' such as N_NAPR or DR are stored as given, so this overload cannot leave those
                ' columns DBNull; use the matching SetNull methods after the add instead.
                Dim columnValuesArray() As Object = New Object() {Nothing, SS, N_NAPR, DATE_NAPR, N_MZSR, FAM, IM, OT, W, DR, ADRES, SERIA_DOC, N_DOC, C_DOC, VIDAN_DOC, DOC_DATA, MO, SERIA_OMS, N_OMS, KOD_SMO, KOD_MKB, KOD_NOZOLOG, STATUS, STATUS_PRIKAZ, DATE_STATUS, MCOD, PCOD, FED, MUN, RABOTA, OBOSN, STANDART, PLAN_LECH}
                rowREG_PERSONARow.ItemArray = columnValuesArray
                ' Adding checks the unique ID constraint and raises the typed changing and changed
                ' events. If the constraint or a RowChanging handler throws, the row stays
                ' detached and the exception reaches the caller.
                Me.Rows.Add(rowREG_PERSONARow)
                Return rowREG_PERSONARow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Long) As REG_PERSONARow
                Return CType(Me.Rows.Find(New Object() {ID}),REG_PERSONARow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As REG_PERSONADataTable = CType(MyBase.Clone,REG_PERSONADataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New REG_PERSONADataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnID = New System.Data.DataColumn("ID", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnSS = New System.Data.DataColumn("SS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSS)
                Me.columnN_NAPR = New System.Data.DataColumn("N_NAPR", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_NAPR)
                Me.columnDATE_NAPR = New System.Data.DataColumn("DATE_NAPR", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_NAPR)
                Me.columnN_MZSR = New System.Data.DataColumn("N_MZSR", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_MZSR)
                Me.columnFAM = New System.Data.DataColumn("FAM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFAM)
                Me.columnIM = New System.Data.DataColumn("IM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIM)
                Me.columnOT = New System.Data.DataColumn("OT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOT)
                Me.columnW = New System.Data.DataColumn("W", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnW)
                Me.columnDR = New System.Data.DataColumn("DR", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDR)
                Me.columnADRES = New System.Data.DataColumn("ADRES", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnADRES)
                Me.columnSERIA_DOC = New System.Data.DataColumn("SERIA_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSERIA_DOC)
                Me.columnN_DOC = New System.Data.DataColumn("N_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_DOC)
                Me.columnC_DOC = New System.Data.DataColumn("C_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_DOC)
                Me.columnVIDAN_DOC = New System.Data.DataColumn("VIDAN_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVIDAN_DOC)
                Me.columnDOC_DATA = New System.Data.DataColumn("DOC_DATA", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDOC_DATA)
                Me.columnMO = New System.Data.DataColumn("MO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMO)
                Me.columnSERIA_OMS = New System.Data.DataColumn("SERIA_OMS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSERIA_OMS)
                Me.columnN_OMS = New System.Data.DataColumn("N_OMS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_OMS)
                Me.columnKOD_SMO = New System.Data.DataColumn("KOD_SMO", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_SMO)
                Me.columnKOD_MKB = New System.Data.DataColumn("KOD_MKB", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_MKB)
                Me.columnKOD_NOZOLOG = New System.Data.DataColumn("KOD_NOZOLOG", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_NOZOLOG)
                Me.columnSTATUS = New System.Data.DataColumn("STATUS", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS)
                Me.columnSTATUS_PRIKAZ = New System.Data.DataColumn("STATUS_PRIKAZ", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS_PRIKAZ)
                Me.columnDATE_STATUS = New System.Data.DataColumn("DATE_STATUS", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_STATUS)
                Me.columnMCOD = New System.Data.DataColumn("MCOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCOD)
                Me.columnPCOD = New System.Data.DataColumn("PCOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPCOD)
                Me.columnFED = New System.Data.DataColumn("FED", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFED)
                Me.columnMUN = New System.Data.DataColumn("MUN", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMUN)
                Me.columnRABOTA = New System.Data.DataColumn("RABOTA", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRABOTA)
                Me.columnOBOSN = New System.Data.DataColumn("OBOSN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOBOSN)
                Me.columnSTANDART = New System.Data.DataColumn("STANDART", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTANDART)
                Me.columnPLAN_LECH = New System.Data.DataColumn("PLAN_LECH", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPLAN_LECH)
                ' Constraint1 is a unique constraint on ID created with isPrimaryKey True, which
                ' also makes ID the table's PrimaryKey. FindByID and Rows.Find depend on that key
                ' being present.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnID}, true))
                ' With the default seed of 0 and step of 1, the first NewRow receives ID 0, the
                ' next one 1, and so on. A row that is created but never added still uses up its
                ' number.
                Me.columnID.AutoIncrement = true
                ' ID can never hold DBNull, which is why the ID row property has no DBNull
                ' handling and the row class offers no IsIDNull or SetIDNull pair.
                Me.columnID.AllowDBNull = false
                ' ReadOnly lets the auto-increment value be set on a new row, but any later
                ' assignment through the ID property throws ReadOnlyException once the row is in
                ' the table.
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
                ' MaxLength applies only to the string columns set in this block. Assigning a
                ' longer string throws ArgumentException, so SS accepts at most 14 characters and
                ' a 15-character value is rejected. Date, Long and Integer columns carry no length
                ' limit.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewREG_PERSONARow() As REG_PERSONARow
                Return CType(Me.NewRow,REG_PERSONARow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New REG_PERSONARow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(REG_PERSONARow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent REG_PERSONARowChanged(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent REG_PERSONARowChanging(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent REG_PERSONARowDeleted(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent REG_PERSONARowDeleting(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveREG_PERSONARow(ByVal row As REG_PERSONARow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As REG_PERSONA1 = New REG_PERSONA1
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how an XmlSchemaParticle expresses an unbounded maxOccurs,
                ' so any number of schema elements may precede the DiffGram element.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only where a matching declaration is
                ' known and accepts the rest unchecked.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' The namespace attribute is fixed to the namespace InitClass gives the set, read
                ' from the fresh instance, so the two values cannot drift apart.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "REG_PERSONADataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONARow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Owning table, captured once at construction. Because a row stays with the table that
            ''' created it, the cached column fields remain the right ones while that table's
            ''' InitVars is current.
            ''' </summary>
            Private tableREG_PERSONA As REG_PERSONADataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableREG_PERSONA = CType(Me.Table,REG_PERSONADataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Long
                Get
                    ' There is no DBNull guard because the ID column disallows nulls and
                    ' auto-increment fills it at NewRow. Assigning ID after the row is in the
                    ' table throws ReadOnlyException.
                    Return CType(Me(Me.tableREG_PERSONA.IDColumn),Long)
                End Get
                Set
                    Me(Me.tableREG_PERSONA.IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SS() As String
                Get
                    Try 
                        ' Reading a DBNull cell makes CType throw InvalidCastException, which is
                        ' rethrown as StrongTypingException with the original as the inner
                        ' exception. Call IsSSNull first when the column may be empty. Every other
                        ' nullable property below follows the same pattern.
                        Return CType(Me(Me.tableREG_PERSONA.SSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning to an attached row outside BeginEdit raises RowChanging and
                    ' RowChanged with DataRowAction.Change, so the typed events fire on each
                    ' property set. Inside BeginEdit they wait until EndEdit. A string longer than
                    ' 14 characters throws ArgumentException first.
                    Me(Me.tableREG_PERSONA.SSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_NAPR() As Long
                Get
                    Try 
                        ' N_NAPR is stored as Long. A value-type property cannot return Nothing,
                        ' so an empty cell can only show up as the StrongTypingException below.
                        Return CType(Me(Me.tableREG_PERSONA.N_NAPRColumn),Long)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'N_NAPR' in table 'REG_PERSONA' is DBNull."& _ 
                                "", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.N_NAPRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_NAPR() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.DATE_NAPRColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DATE_NAPR' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.DATE_NAPRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_MZSR() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.N_MZSRColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'N_MZSR' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.N_MZSRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FAM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.FAMColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FAM' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' FAM, IM and OT each accept up to 40 characters. A 41-character string throws
                    ' ArgumentException and leaves the cell unchanged.
                    Me(Me.tableREG_PERSONA.FAMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property IM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.IMColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'IM' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.IMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OT() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.OTColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OT' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.OTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property W() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.WColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'W' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' W holds at most one character, so assigning a two-character string throws
                    ' ArgumentException and the old value stays.
                    Me(Me.tableREG_PERSONA.WColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DR() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.DRColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DR' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' DR is a Date column, so the value is stored with any time part intact. Code
                    ' that compares only the date must strip the time itself.
                    Me(Me.tableREG_PERSONA.DRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ADRES() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.ADRESColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ADRES' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' ADRES and VIDAN_DOC share the 255-character limit set in InitClass. Longer
                    ' text is rejected rather than truncated.
                    Me(Me.tableREG_PERSONA.ADRESColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SERIA_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.SERIA_DOCColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SERIA_DOC' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.SERIA_DOCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.N_DOCColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'N_DOC' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.N_DOCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property C_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.C_DOCColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'C_DOC' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' C_DOC accepts at most two characters. Values are stored exactly as given,
                    ' with no padding or trimming.
                    Me(Me.tableREG_PERSONA.C_DOCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property VIDAN_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.VIDAN_DOCColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'VIDAN_DOC' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.VIDAN_DOCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DOC_DATA() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.DOC_DATAColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DOC_DATA' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.DOC_DATAColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MO() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.MOColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MO' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' MO is limited to five characters. An empty string is a valid value here and
                    ' is distinct from DBNull, which IsMONull reports.
                    Me(Me.tableREG_PERSONA.MOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SERIA_OMS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.SERIA_OMSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SERIA_OMS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.SERIA_OMSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_OMS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.N_OMSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'N_OMS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.N_OMSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_SMO() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.KOD_SMOColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KOD_SMO' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' KOD_SMO is an Integer column. Assigning Nothing to this property stores 0,
                    ' not DBNull, because VB converts Nothing to the type's default value; use
                    ' SetKOD_SMONull to clear the cell.
                    Me(Me.tableREG_PERSONA.KOD_SMOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_MKB() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.KOD_MKBColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KOD_MKB' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.KOD_MKBColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_NOZOLOG() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.KOD_NOZOLOGColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KOD_NOZOLOG' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.KOD_NOZOLOGColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.STATUSColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'STATUS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.STATUSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS_PRIKAZ() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.STATUS_PRIKAZColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'STATUS_PRIKAZ' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.STATUS_PRIKAZColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_STATUS() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.DATE_STATUSColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DATE_STATUS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.DATE_STATUSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.MCODColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MCOD' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.MCODColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.PCODColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PCOD' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.PCODColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FED() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.FEDColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FED' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.FEDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MUN() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.MUNColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MUN' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.MUNColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RABOTA() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.RABOTAColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'RABOTA' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.RABOTAColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OBOSN() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.OBOSNColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OBOSN' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' OBOSN has the largest limit of the string columns, at 400 characters.
                    Me(Me.tableREG_PERSONA.OBOSNColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STANDART() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.STANDARTColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'STANDART' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.STANDARTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PLAN_LECH() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.PLAN_LECHColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PLAN_LECH' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.PLAN_LECHColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.SSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSSNull()
                ' Stores DBNull.Value in the cell. It raises the same changing and changed events
                ' as an ordinary assignment, and afterwards the SS getter throws until a new
                ' string is assigned.
                Me(Me.tableREG_PERSONA.SSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_NAPRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.N_NAPRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_NAPRNull()
                Me(Me.tableREG_PERSONA.N_NAPRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_NAPRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.DATE_NAPRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_NAPRNull()
                Me(Me.tableREG_PERSONA.DATE_NAPRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_MZSRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.N_MZSRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_MZSRNull()
                Me(Me.tableREG_PERSONA.N_MZSRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFAMNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.FAMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFAMNull()
                Me(Me.tableREG_PERSONA.FAMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsIMNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.IMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIMNull()
                Me(Me.tableREG_PERSONA.IMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOTNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.OTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOTNull()
                Me(Me.tableREG_PERSONA.OTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.WColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWNull()
                Me(Me.tableREG_PERSONA.WColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.DRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDRNull()
                Me(Me.tableREG_PERSONA.DRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsADRESNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.ADRESColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetADRESNull()
                Me(Me.tableREG_PERSONA.ADRESColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSERIA_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.SERIA_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSERIA_DOCNull()
                Me(Me.tableREG_PERSONA.SERIA_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.N_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_DOCNull()
                Me(Me.tableREG_PERSONA.N_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsC_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.C_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetC_DOCNull()
                Me(Me.tableREG_PERSONA.C_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsVIDAN_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.VIDAN_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetVIDAN_DOCNull()
                Me(Me.tableREG_PERSONA.VIDAN_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDOC_DATANull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.DOC_DATAColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDOC_DATANull()
                Me(Me.tableREG_PERSONA.DOC_DATAColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMONull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.MOColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMONull()
                Me(Me.tableREG_PERSONA.MOColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSERIA_OMSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.SERIA_OMSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSERIA_OMSNull()
                Me(Me.tableREG_PERSONA.SERIA_OMSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_OMSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.N_OMSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_OMSNull()
                Me(Me.tableREG_PERSONA.N_OMSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_SMONull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.KOD_SMOColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_SMONull()
                Me(Me.tableREG_PERSONA.KOD_SMOColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_MKBNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.KOD_MKBColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_MKBNull()
                Me(Me.tableREG_PERSONA.KOD_MKBColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_NOZOLOGNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.KOD_NOZOLOGColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_NOZOLOGNull()
                Me(Me.tableREG_PERSONA.KOD_NOZOLOGColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.STATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUSNull()
                ' Integer columns such as STATUS can only be emptied through their SetNull method,
                ' because assigning Nothing to the Integer property stores 0.
                Me(Me.tableREG_PERSONA.STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUS_PRIKAZNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.STATUS_PRIKAZColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUS_PRIKAZNull()
                Me(Me.tableREG_PERSONA.STATUS_PRIKAZColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_STATUSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.DATE_STATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_STATUSNull()
                Me(Me.tableREG_PERSONA.DATE_STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMCODNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.MCODColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMCODNull()
                Me(Me.tableREG_PERSONA.MCODColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPCODNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.PCODColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPCODNull()
                Me(Me.tableREG_PERSONA.PCODColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFEDNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.FEDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFEDNull()
                Me(Me.tableREG_PERSONA.FEDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMUNNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.MUNColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMUNNull()
                Me(Me.tableREG_PERSONA.MUNColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsRABOTANull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.RABOTAColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRABOTANull()
                Me(Me.tableREG_PERSONA.RABOTAColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOBOSNNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.OBOSNColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOBOSNNull()
                Me(Me.tableREG_PERSONA.OBOSNColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTANDARTNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.STANDARTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTANDARTNull()
                Me(Me.tableREG_PERSONA.STANDARTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPLAN_LECHNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.PLAN_LECHColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPLAN_LECHNull()
                Me(Me.tableREG_PERSONA.PLAN_LECHColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        ''' <summary>
        ''' Event argument passed to the four typed row events. It captures the row and action at
        ''' the moment the table raised the event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONARowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As REG_PERSONARow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As REG_PERSONARow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                ' Stored as given, with no Nothing check. The table's four event overrides pass
                ' the row taken from the base event arguments, cast to REG_PERSONARow.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As REG_PERSONARow
                Get
                    ' During the Deleted event this is the deleted row itself, whose current
                    ' values can no longer be read through the typed properties.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    ' Reports Add for rows added to the table, Change for property assignments,
                    ' Delete for Remove or Delete, and Commit or Rollback when AcceptChanges or
                    ' RejectChanges affects the row.
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
