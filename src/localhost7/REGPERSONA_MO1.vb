Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.Diagnostics

Namespace localhost7
    
    ''' <summary>
    ''' A typed DataSet with two tables: REG_PERSONA, and REG_PERSONA_IZM, whose ID_OSNOV refers to
    ''' REG_PERSONA.ID. The serialization constructor and XmlSchemaProviderAttribute let it be
    ''' passed as XML or in binary form.
    ''' </summary>
    <Serializable(),  _
     DesignerCategoryAttribute("code"),  _
     ToolboxItem(True),  _
     XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     XmlRootAttribute("REGPERSONA_MO1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
     GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class REGPERSONA_MO1
        Inherits DataSet
        
        ''' <summary>
        ''' The typed handle on the REG_PERSONA table in Tables. InitClass sets it to the table it
        ''' creates, and InitVars rebinds it by name after loads, clones and removals. It is Nothing
        ''' whenever Tables holds no table of that name. The REG_PERSONA property returns it with no
        ''' further lookup.
        ''' </summary>
        Private tableREG_PERSONA As REG_PERSONADataTable
        
        ''' <summary>
        ''' The typed handle on REG_PERSONA_IZM. The same InitClass and InitVars calls that keep
        ''' tableREG_PERSONA in step with the collection also keep this one in step. A schema read
        ''' from XML without this table leaves it Nothing.
        ''' </summary>
        Private tableREG_PERSONA_IZM As REG_PERSONA_IZMDataTable
        
        ''' <summary>
        ''' Holds the relation from REG_PERSONA.ID to REG_PERSONA_IZM.ID_OSNOV. InitVars rebinds it
        ''' by name, and it becomes Nothing if no relation of that name exists. The row classes do
        ''' not read this field. They look the relation up by name in their table's ChildRelations
        ''' or ParentRelations on every call.
        ''' </summary>
        Private relationREG_PERSONA_REG_PERSONA_IZM As DataRelation
        
        ''' <summary>
        ''' IncludeSchema makes each XML payload carry its schema. With ExcludeSchema, the receiver
        ''' must already hold a matching schema.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds both tables and the relation. The collection handlers are attached after
        ''' InitClass, so building the initial schema does not run SchemaChanged.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The base constructor leaves an empty DataSet with no tables or relations. Every
            ' table, column, constraint and relation comes from InitClass below.
            MyBase.New
            ' BeginInit and EndInit bracket the whole schema build in InitClass, so the dataset
            ' counts as being initialized until both tables and the relation are in place.
            Me.BeginInit
            ' InitClass assigns the table and relation fields as it creates them, so this
            ' constructor needs no InitVars call.
            Me.InitClass
            ' One delegate instance is built and registered with both collections, so the same
            ' SchemaChanged method answers table changes and relation changes alike.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' The same handler serves both collections, because either kind of removal leaves
            ' stale fields.
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            ' EndInit closes the initialization begun above. Both handlers are attached by now, so
            ' any later removal of a table or relation rebinds the cached fields.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The runtime calls this constructor when an instance is deserialized. One path handles
        ''' the binary form and one the XML form. Both end with the SchemaChanged handler attached
        ''' to Tables and Relations, as in the public constructor.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Passing False leaves the XML schema and rows for the code further down to read.
            ' Nothing in this constructor calls InitClass.
            MyBase.New(info, context, false)
            ' In binary form the base constructor has already rebuilt the typed tables, and their
            ' own serialization constructor ran InitVars. Passing False therefore re-reads only
            ' the dataset-level table and relation fields.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                ' In the binary path the handlers are attached only after InitVars has bound the
                ' fields, so the restoration itself never triggers a rebind.
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                ' Return ends the binary path here, so none of the XML schema or row reading below
                ' runs for it.
                Return
            End If
            ' In XML form the schema arrives as a string under "XmlSchema", and
            ' GetSerializationData reads the rows afterwards.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema, the schema is first parsed into a plain DataSet. Each known
            ' table is then added here as a typed table, before Merge, so the rows that follow are
            ' created as typed rows.
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                ' This plain DataSet only parses the schema text. Merge then copies its
                ' definitions into this dataset, and it is dropped when the constructor ends.
                Dim ds As DataSet = New DataSet
                ' The schema string is wrapped in a StringReader and an XmlTextReader so that
                ' ReadXmlSchema can parse it as XML.
                ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
                ' A table absent from the incoming schema is not added, and its typed property
                ' then returns Nothing.
                If (Not (ds.Tables("REG_PERSONA")) Is Nothing) Then
                    ' The copy constructor carries over only the table name and settings. The
                    ' columns arrive through the Merge below.
                    MyBase.Tables.Add(New REG_PERSONADataTable(ds.Tables("REG_PERSONA")))
                End If
                ' The same check for REG_PERSONA_IZM. When the incoming schema lacks this table,
                ' InitVars later leaves tableREG_PERSONA_IZM Nothing. The relation field is then
                ' also Nothing, unless a relation of that name arrives with the schema.
                If (Not (ds.Tables("REG_PERSONA_IZM")) Is Nothing) Then
                    MyBase.Tables.Add(New REG_PERSONA_IZMDataTable(ds.Tables("REG_PERSONA_IZM")))
                End If
                ' The name, prefix, namespace, locale and case sensitivity are all taken from the
                ' parsed schema, so this instance matches the one that was serialized.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                ' EnforceConstraints is copied before Merge and before the rows arrive. When it is
                ' True, the unique constraint on each ID applies to the rows that
                ' GetSerializationData loads afterwards.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' MissingSchemaAction.Add creates the columns, constraints and relations from the
                ' parsed schema inside the typed tables added above.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' This must come after Merge, because the columns the typed fields point to exist
                ' only from this step on.
                Me.InitVars
            Else
                ' In the other mode the schema text is read straight into this dataset, without
                ' the step that first adds typed tables.
                Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' GetSerializationData fills the tables now present with the row data held in info. It
            ' must follow the schema steps, because a row can only be loaded once its table and
            ' columns exist.
            Me.GetSerializationData(info, context)
            ' The handlers are attached last on the XML path too, so neither the Merge nor the row
            ' loading above triggers SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached field rather than searching Tables, so the result reflects the last
        ''' InitClass or InitVars call. Browsable False hides it from property grids. Content tells
        ''' the designer to treat the table as content, not as a value to assign.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content),  _
         Browsable(false)>  _
        Public ReadOnly Property REG_PERSONA() As REG_PERSONADataTable
            Get
                Return Me.tableREG_PERSONA
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached REG_PERSONA_IZM table under the same rules as the REG_PERSONA
        ''' property: there is no lookup, and the result is Nothing when the table is absent.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content),  _
         Browsable(false)>  _
        Public ReadOnly Property REG_PERSONA_IZM() As REG_PERSONA_IZMDataTable
            Get
                Return Me.tableREG_PERSONA_IZM
            End Get
        End Property
        
        ''' <summary>
        ''' The base DataSet reads this property when it serializes the instance, to decide whether
        ''' the schema is written along with the data. The setter only stores the value and does not
        ''' touch the tables.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         BrowsableAttribute(true),  _
         DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base Tables only to attach DesignerSerializationVisibility.Hidden, so the
        ''' designer writes no code for the collection. It returns the same collection object, so
        ''' callers see no difference.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Shadows Relations for the same designer reason as Tables. The collection returned is the
        ''' base one, and it includes REG_PERSONA_REG_PERSONA_IZM.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' The base DataSet calls this override when it needs the typed schema created on an
        ''' instance. It runs the same BeginInit, InitClass and EndInit sequence as the public
        ''' constructor, but attaches no SchemaChanged handlers.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataSet
            ' MyBase.Clone copies the schema, not the rows, and leaves the typed fields of the
            ' copy unset. InitVars binds them to the clone's own tables. SchemaSerializationMode
            ' is copied explicitly so the clone is serialized the same way.
            Dim cln As REGPERSONA_MO1 = CType(MyBase.Clone,REGPERSONA_MO1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' The designer does not write the tables or relations into code, because InitClass
            ' rebuilds them whenever an instance is created.
            Return false
        End Function
        
        ''' <summary>
        ''' Returning False keeps the designer from writing code for REG_PERSONA_REG_PERSONA_IZM,
        ''' which InitClass adds again on every construction.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Called when the dataset is read back through XML serialization, with the reader placed
        ''' on the dataset's XML. The mode found in that XML decides between replacing the whole
        ''' schema and reading data into the existing one.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
            ' Reset drops the current tables, relations and rows, so the incoming XML alone
            ' defines the content. Each table removal fires SchemaChanged, so the typed fields are
            ' Nothing until InitVars runs at the end of this branch.
            If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                ' This plain DataSet receives both the schema and the data from the reader. Its
                ' two known tables are then wrapped as typed tables and merged into this dataset.
                Dim ds As DataSet = New DataSet
                ds.ReadXml(reader)
                ' Only tables named REG_PERSONA and REG_PERSONA_IZM are wrapped as typed tables.
                ' Any other table in the XML comes in through Merge as a plain DataTable.
                If (Not (ds.Tables("REG_PERSONA")) Is Nothing) Then
                    MyBase.Tables.Add(New REG_PERSONADataTable(ds.Tables("REG_PERSONA")))
                End If
                If (Not (ds.Tables("REG_PERSONA_IZM")) Is Nothing) Then
                    MyBase.Tables.Add(New REG_PERSONA_IZMDataTable(ds.Tables("REG_PERSONA_IZM")))
                End If
                ' As in the serialization constructor, the dataset-level settings follow the
                ' incoming XML. They are set before Merge copies the columns, relations and rows
                ' across.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' With preserveChanges False, incoming values win over current ones. After Reset
                ' there are no current rows, so every row comes from ds. MissingSchemaAction.Add
                ' builds the columns inside the typed tables added above.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' InitVars without an argument also rebinds each typed table's column fields.
                ' Those fields are empty after the copy constructors, which create no columns.
                Me.InitVars
            Else
                ' With ExcludeSchema the XML is read into the tables already present. InitVars
                ' then rebinds the typed fields.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces the dataset's full schema as an XmlSchema object, covering both tables and the
        ''' relation. GetTypedDataSetSchema and both GetTypedTableSchema methods call it on a fresh
        ''' instance.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' The stream exists only for this call. The XmlSchema returned is built from its
            ' contents.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
            ' The schema is written into memory first, so that an XmlSchema object can be read
            ' back from it.
            Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
            ' The stream is rewound to 0 before it is read. Without that the reader would start at
            ' the end and find no schema.
            stream.Position = 0
            ' Passing Nothing as the validation handler means a schema error during reading throws
            ' an exception instead of being reported to a callback.
            Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' The full rebind: the dataset fields plus each present table's column fields. The
        ''' loaders, Clone and SchemaChanged all use this form.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' With initTable False, only the two table fields and the relation field are rebound, and
        ''' each table's column fields stay as they are. The binary deserialization path uses this,
        ''' because those tables have already bound their own columns.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' CType throws InvalidCastException if a plain DataTable named REG_PERSONA is in the
            ' collection. This is why the loaders add typed tables before merging. When no such
            ' table exists, the field becomes Nothing.
            Me.tableREG_PERSONA = CType(MyBase.Tables("REG_PERSONA"),REG_PERSONADataTable)
            ' The column rebinding for REG_PERSONA is skipped when initTable is False, and also
            ' when the table is absent.
            If (initTable = true) Then
                If (Not (Me.tableREG_PERSONA) Is Nothing) Then
                    Me.tableREG_PERSONA.InitVars
                End If
            End If
            ' Same rule as for REG_PERSONA: a plain DataTable under this name makes the cast
            ' throw, and an absent table yields Nothing.
            Me.tableREG_PERSONA_IZM = CType(MyBase.Tables("REG_PERSONA_IZM"),REG_PERSONA_IZMDataTable)
            If (initTable = true) Then
                If (Not (Me.tableREG_PERSONA_IZM) Is Nothing) Then
                    Me.tableREG_PERSONA_IZM.InitVars
                End If
            End If
            ' The Relations indexer returns Nothing when no relation has this name.
            Me.relationREG_PERSONA_REG_PERSONA_IZM = Me.Relations("REG_PERSONA_REG_PERSONA_IZM")
        End Sub
        
        ''' <summary>
        ''' Builds the fixed schema in three steps: the dataset settings, the two tables, then the
        ''' relation. The relation is built from the IDColumn and ID_OSNOVColumn fields, which exist
        ''' only once both tables have been created, so this order must hold.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The dataset name and namespace set the XML root element and namespace. XML read back
            ' from elsewhere is matched against these names and against the table and column names
            ' below.
            Me.DataSetName = "REGPERSONA_MO1"
            ' An empty prefix writes the dataset's elements without a namespace prefix.
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/REGPERSONA_MO1.xsd"
            ' With this on, the unique constraint on each ID is checked as rows are added or
            ' merged.
            Me.EnforceConstraints = true
            ' The field initializer already holds IncludeSchema. Setting it here as well means
            ' InitializeDerivedDataSet ends in the same mode as a newly constructed instance.
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            ' Each table's own constructor builds its columns and primary key before the table is
            ' added. The column fields the relation needs are therefore ready.
            Me.tableREG_PERSONA = New REG_PERSONADataTable
            MyBase.Tables.Add(Me.tableREG_PERSONA)
            ' REG_PERSONA_IZM is created and added second. It holds ID_OSNOV, the child side of
            ' the relation.
            Me.tableREG_PERSONA_IZM = New REG_PERSONA_IZMDataTable
            MyBase.Tables.Add(Me.tableREG_PERSONA_IZM)
            ' The relation is created with createConstraints set to False, so no foreign key
            ' exists. An IZM row may carry an ID_OSNOV that matches no REG_PERSONA row, and
            ' deleting or removing a REG_PERSONA row neither cascades to its IZM rows nor is
            ' refused. The link is only a value match of REG_PERSONA.ID to
            ' REG_PERSONA_IZM.ID_OSNOV, which GetREG_PERSONA_IZMRows and the REG_PERSONARow
            ' property use to find rows.
            Me.relationREG_PERSONA_REG_PERSONA_IZM = New DataRelation("REG_PERSONA_REG_PERSONA_IZM", New DataColumn() {Me.tableREG_PERSONA.IDColumn}, New DataColumn() {Me.tableREG_PERSONA_IZM.ID_OSNOVColumn}, false)
            ' In the public constructor, this Add runs before the SchemaChanged handlers are
            ' attached. SchemaChanged also ignores additions.
            Me.Relations.Add(Me.relationREG_PERSONA_REG_PERSONA_IZM)
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeREG_PERSONA() As Boolean
            ' The designer does not serialize this table's content through the typed property.
            Return false
        End Function
        
        ''' <summary>
        ''' As with REG_PERSONA, the designer serializes nothing for REG_PERSONA_IZM through its
        ''' typed property.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeREG_PERSONA_IZM() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Attached to both Tables.CollectionChanged and Relations.CollectionChanged. e.Action
        ''' reports whether an item was added, removed, or the whole collection refreshed.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Only removals rebind the cached fields, so no field keeps pointing at a removed
            ' table or relation. Tables or relations added later are not picked up here.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                ' InitVars looks every name up again. A removed table or relation therefore leaves
                ' its field Nothing, and the column fields of the remaining tables are rebound
                ' too.
                Me.InitVars
            End If
        End Sub
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The XmlSchemaProviderAttribute on the class names this method, and the XML
            ' serializer calls it to describe the type, for example in web service descriptions.
            ' It adds the dataset's full schema to xs and returns a type whose content is any
            ' element in the dataset's namespace. It builds a throwaway instance on each call.
            Dim ds As REGPERSONA_MO1 = New REGPERSONA_MO1
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            ' GetSchemaSerializable writes this dataset's schema to memory and reads it back.
            ' Adding that schema to xs lets the returned type refer to the elements it declares.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            ' The any particle admits elements from the dataset's namespace. InitClass sets that
            ' namespace, and the schema just added to xs is written in it.
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            ' The sequence holding the single any element becomes the whole content model of the
            ' returned type.
            type.Particle = sequence
            Return type
        End Function
        
        ''' <summary>
        ''' Handler type for the typed REG_PERSONA row events. The sender is the table.
        ''' </summary>
        Public Delegate Sub REG_PERSONARowChangeEventHandler(ByVal sender As Object, ByVal e As REG_PERSONARowChangeEvent)
        
        ''' <summary>
        ''' Handler type for the typed REG_PERSONA_IZM row events. The table passes itself as the
        ''' sender and wraps the row and action in a REG_PERSONA_IZMRowChangeEvent.
        ''' </summary>
        Public Delegate Sub REG_PERSONA_IZMRowChangeEventHandler(ByVal sender As Object, ByVal e As REG_PERSONA_IZMRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONADataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' A typed REG_PERSONA table with 33 columns. ID is an auto-increment primary key, and
            ''' every other column may be DBNull, subject to the MaxLength limits set in InitClass.
            ''' </summary>
            Private columnID As DataColumn
            
            ''' <summary>
            ''' Each column field holds the DataColumn that InitClass created or that InitVars found
            ''' by name. The typed row properties and the IsXxxNull and SetXxxNull methods reach the
            ''' row's values through these fields, so a field left Nothing breaks every member that
            ''' uses it.
            ''' </summary>
            Private columnSS As DataColumn
            
            ''' <summary>
            ''' N_NAPR holds Long values, as ID does. The other numeric columns in this table use
            ''' Integer.
            ''' </summary>
            Private columnN_NAPR As DataColumn
            
            ''' <summary>
            ''' DATE_NAPR is one of four Date columns, together with DR, DOC_DATA and DATE_STATUS.
            ''' </summary>
            Private columnDATE_NAPR As DataColumn
            
            Private columnN_MZSR As DataColumn
            
            Private columnFAM As DataColumn
            
            Private columnIM As DataColumn
            
            Private columnOT As DataColumn
            
            Private columnW As DataColumn
            
            Private columnDR As DataColumn
            
            Private columnADRES As DataColumn
            
            Private columnSERIA_DOC As DataColumn
            
            Private columnN_DOC As DataColumn
            
            Private columnC_DOC As DataColumn
            
            Private columnVIDAN_DOC As DataColumn
            
            Private columnDOC_DATA As DataColumn
            
            Private columnMO As DataColumn
            
            Private columnSERIA_OMS As DataColumn
            
            Private columnN_OMS As DataColumn
            
            ''' <summary>
            ''' KOD_SMO holds Integer values. So do KOD_NOZOLOG, STATUS, STATUS_PRIKAZ, FED, MUN and
            ''' PLAN_LECH.
            ''' </summary>
            Private columnKOD_SMO As DataColumn
            
            ''' <summary>
            ''' KOD_MKB holds String values, unlike the Integer KOD_SMO and KOD_NOZOLOG beside it.
            ''' </summary>
            Private columnKOD_MKB As DataColumn
            
            Private columnKOD_NOZOLOG As DataColumn
            
            Private columnSTATUS As DataColumn
            
            Private columnSTATUS_PRIKAZ As DataColumn
            
            Private columnDATE_STATUS As DataColumn
            
            Private columnMCOD As DataColumn
            
            Private columnPCOD As DataColumn
            
            Private columnFED As DataColumn
            
            Private columnMUN As DataColumn
            
            Private columnRABOTA As DataColumn
            
            Private columnOBOSN As DataColumn
            
            Private columnSTANDART As DataColumn
            
            Private columnPLAN_LECH As DataColumn
            
            ''' <summary>
            ''' Builds a complete REG_PERSONA table with all its columns and its key. The dataset's
            ''' InitClass uses this constructor, and so does CreateInstance.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                ' The name is set before InitClass. The dataset's InitVars and loaders find this
                ' table by the name REG_PERSONA.
                Me.TableName = "REG_PERSONA"
                Me.BeginInit
                ' InitClass runs inside BeginInit and EndInit and adds the 33 columns, the primary
                ' key and the MaxLength limits.
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' The dataset's loaders call this with a table from a freshly parsed DataSet.
            ''' InitClass does not run here, so the new table starts with no columns until Merge
            ''' adds them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' This constructor requires table.DataSet to be set. Case sensitivity, locale and
                ' namespace are copied only when they differ from that dataset's, so otherwise the
                ' new table follows the dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form. Two separate CultureInfo objects for
                ' the same culture therefore count as equal, and the locale is not copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case, whatever the owning dataset
                ' holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when a table is deserialized. The base constructor restores the columns and
            ''' rows, and InitVars then binds the column fields to them by name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' ID sits at column index 0 and holds Long values. It is the primary key that FindByID
            ''' searches and the parent column of REG_PERSONA_REG_PERSONA_IZM.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IDColumn() As DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            ''' <summary>
            ''' SS sits at column index 1 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SSColumn() As DataColumn
                Get
                    Return Me.columnSS
                End Get
            End Property
            
            ''' <summary>
            ''' N_NAPR sits at column index 2 and holds Long values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_NAPRColumn() As DataColumn
                Get
                    Return Me.columnN_NAPR
                End Get
            End Property
            
            ''' <summary>
            ''' DATE_NAPR sits at column index 3 and holds Date values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_NAPRColumn() As DataColumn
                Get
                    Return Me.columnDATE_NAPR
                End Get
            End Property
            
            ''' <summary>
            ''' N_MZSR sits at column index 4 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_MZSRColumn() As DataColumn
                Get
                    Return Me.columnN_MZSR
                End Get
            End Property
            
            ''' <summary>
            ''' FAM sits at column index 5 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FAMColumn() As DataColumn
                Get
                    Return Me.columnFAM
                End Get
            End Property
            
            ''' <summary>
            ''' IM sits at column index 6 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IMColumn() As DataColumn
                Get
                    Return Me.columnIM
                End Get
            End Property
            
            ''' <summary>
            ''' OT sits at column index 7 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OTColumn() As DataColumn
                Get
                    Return Me.columnOT
                End Get
            End Property
            
            ''' <summary>
            ''' W sits at column index 8 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WColumn() As DataColumn
                Get
                    Return Me.columnW
                End Get
            End Property
            
            ''' <summary>
            ''' DR sits at column index 9 and holds Date values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DRColumn() As DataColumn
                Get
                    Return Me.columnDR
                End Get
            End Property
            
            ''' <summary>
            ''' ADRES sits at column index 10 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ADRESColumn() As DataColumn
                Get
                    Return Me.columnADRES
                End Get
            End Property
            
            ''' <summary>
            ''' SERIA_DOC sits at column index 11 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SERIA_DOCColumn() As DataColumn
                Get
                    Return Me.columnSERIA_DOC
                End Get
            End Property
            
            ''' <summary>
            ''' N_DOC sits at column index 12 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_DOCColumn() As DataColumn
                Get
                    Return Me.columnN_DOC
                End Get
            End Property
            
            ''' <summary>
            ''' C_DOC sits at column index 13 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property C_DOCColumn() As DataColumn
                Get
                    Return Me.columnC_DOC
                End Get
            End Property
            
            ''' <summary>
            ''' VIDAN_DOC sits at column index 14 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property VIDAN_DOCColumn() As DataColumn
                Get
                    Return Me.columnVIDAN_DOC
                End Get
            End Property
            
            ''' <summary>
            ''' DOC_DATA sits at column index 15 and holds Date values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DOC_DATAColumn() As DataColumn
                Get
                    Return Me.columnDOC_DATA
                End Get
            End Property
            
            ''' <summary>
            ''' MO sits at column index 16 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MOColumn() As DataColumn
                Get
                    Return Me.columnMO
                End Get
            End Property
            
            ''' <summary>
            ''' SERIA_OMS sits at column index 17 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SERIA_OMSColumn() As DataColumn
                Get
                    Return Me.columnSERIA_OMS
                End Get
            End Property
            
            ''' <summary>
            ''' N_OMS sits at column index 18 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_OMSColumn() As DataColumn
                Get
                    Return Me.columnN_OMS
                End Get
            End Property
            
            ''' <summary>
            ''' KOD_SMO sits at column index 19 and holds Integer values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_SMOColumn() As DataColumn
                Get
                    Return Me.columnKOD_SMO
                End Get
            End Property
            
            ''' <summary>
            ''' KOD_MKB sits at column index 20 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_MKBColumn() As DataColumn
                Get
                    Return Me.columnKOD_MKB
                End Get
            End Property
            
            ''' <summary>
            ''' KOD_NOZOLOG sits at column index 21 and holds Integer values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_NOZOLOGColumn() As DataColumn
                Get
                    Return Me.columnKOD_NOZOLOG
                End Get
            End Property
            
            ''' <summary>
            ''' STATUS sits at column index 22 and holds Integer values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUSColumn() As DataColumn
                Get
                    Return Me.columnSTATUS
                End Get
            End Property
            
            ''' <summary>
            ''' STATUS_PRIKAZ sits at column index 23 and holds Integer values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUS_PRIKAZColumn() As DataColumn
                Get
                    Return Me.columnSTATUS_PRIKAZ
                End Get
            End Property
            
            ''' <summary>
            ''' DATE_STATUS sits at column index 24 and holds Date values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_STATUSColumn() As DataColumn
                Get
                    Return Me.columnDATE_STATUS
                End Get
            End Property
            
            ''' <summary>
            ''' MCOD sits at column index 25 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MCODColumn() As DataColumn
                Get
                    Return Me.columnMCOD
                End Get
            End Property
            
            ''' <summary>
            ''' PCOD sits at column index 26 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PCODColumn() As DataColumn
                Get
                    Return Me.columnPCOD
                End Get
            End Property
            
            ''' <summary>
            ''' FED sits at column index 27 and holds Integer values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FEDColumn() As DataColumn
                Get
                    Return Me.columnFED
                End Get
            End Property
            
            ''' <summary>
            ''' MUN sits at column index 28 and holds Integer values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MUNColumn() As DataColumn
                Get
                    Return Me.columnMUN
                End Get
            End Property
            
            ''' <summary>
            ''' RABOTA sits at column index 29 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RABOTAColumn() As DataColumn
                Get
                    Return Me.columnRABOTA
                End Get
            End Property
            
            ''' <summary>
            ''' OBOSN sits at column index 30 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OBOSNColumn() As DataColumn
                Get
                    Return Me.columnOBOSN
                End Get
            End Property
            
            ''' <summary>
            ''' STANDART sits at column index 31 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STANDARTColumn() As DataColumn
                Get
                    Return Me.columnSTANDART
                End Get
            End Property
            
            ''' <summary>
            ''' PLAN_LECH sits at column index 32, the last position, and holds Integer values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PLAN_LECHColumn() As DataColumn
                Get
                    Return Me.columnPLAN_LECH
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             BrowsableAttribute(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows in the Deleted state until AcceptChanges.
                    ' Item(index) and the enumerator can therefore hand back such a row, and
                    ' reading its fields throws DeletedRowInaccessibleException.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As REG_PERSONARow
                Get
                    ' The cast succeeds because NewRowFromBuilder makes every row of this table a
                    ' REG_PERSONARow. An index outside 0 to Count minus 1 throws
                    ' IndexOutOfRangeException.
                    Return CType(Me.Rows(index),REG_PERSONARow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised by OnRowChanging before a change is applied to a REG_PERSONA row. Subscribers
            ''' to the base RowChanging event are notified first.
            ''' </summary>
            Public Event REG_PERSONARowChanging As REG_PERSONARowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowChanged once a change has been applied, after the base RowChanged
            ''' subscribers have run.
            ''' </summary>
            Public Event REG_PERSONARowChanged As REG_PERSONARowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleting while the row's values can still be read.
            ''' </summary>
            Public Event REG_PERSONARowDeleting As REG_PERSONARowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted after the deletion has been applied to the row.
            ''' </summary>
            Public Event REG_PERSONARowDeleted As REG_PERSONARowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddREG_PERSONARow(ByVal row As REG_PERSONARow)
                ' The row must come from this table's NewREG_PERSONARow and must not already
                ' belong to a table, or Rows.Add throws. Its ID is checked against the unique
                ' constraint on add.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Date, Integer and Long parameters cannot express DBNull. A Date left at Nothing is
            ''' stored as 01/01/0001, and an Integer left at 0 is stored as 0. To leave such a
            ''' column empty, build the row with NewREG_PERSONARow, call the matching SetXxxNull,
            ''' and add it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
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
                ' NewRow goes through NewRowFromBuilder, so the cast to REG_PERSONARow succeeds.
                ' The row is not yet in Rows at this point.
                Dim rowREG_PERSONARow As REG_PERSONARow = CType(Me.NewRow,REG_PERSONARow)
                ' The array is applied to columns by position, so its order must match the column
                ' order in InitClass: index 0 is ID, index 32 is PLAN_LECH, 33 entries for 33
                ' columns. Nothing at index 0 lets AutoIncrement supply the ID. A string argument
                ' passed as Nothing is skipped by ItemArray, and that column stays DBNull.
                Dim columnValuesArray() As Object = New Object() {Nothing, SS, N_NAPR, DATE_NAPR, N_MZSR, FAM, IM, OT, W, DR, ADRES, SERIA_DOC, N_DOC, C_DOC, VIDAN_DOC, DOC_DATA, MO, SERIA_OMS, N_OMS, KOD_SMO, KOD_MKB, KOD_NOZOLOG, STATUS, STATUS_PRIKAZ, DATE_STATUS, MCOD, PCOD, FED, MUN, RABOTA, OBOSN, STANDART, PLAN_LECH}
                ' Assigning ItemArray converts each entry to its column's type. A value that
                ' cannot be converted throws here, before the row joins the table.
                rowREG_PERSONARow.ItemArray = columnValuesArray
                ' Rows.Add applies the unique ID constraint and raises RowChanging and RowChanged,
                ' and with them the typed REG_PERSONARowChanging and REG_PERSONARowChanged events.
                Me.Rows.Add(rowREG_PERSONARow)
                ' The returned row already carries its ID, which the ID property reads.
                Return rowREG_PERSONARow
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Long) As REG_PERSONARow
                ' Returns Nothing when no row has this ID.
                Return CType(Me.Rows.Find(New Object() {ID}),REG_PERSONARow)
            End Function
            
            ''' <summary>
            ''' Implements IEnumerable by handing out the Rows enumerator. Each item comes back
            ''' typed as Object but is a REG_PERSONARow, and rows in the Deleted state are included.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                ' The cloned table has its columns but not its typed column fields, so InitVars
                ' binds them by name.
                Dim cln As REG_PERSONADataTable = CType(MyBase.Clone,REG_PERSONADataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy create new tables through this method, so the copies are
                ' REG_PERSONADataTable and not a plain DataTable.
                Return New REG_PERSONADataTable
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Columns are bound by name. A column absent from a loaded schema leaves its field
                ' Nothing, and any typed property or IsXxxNull call that uses that column then
                ' fails.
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
            
            <DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                ' The order of these Add calls fixes each column's position, from ID at 0 to
                ' PLAN_LECH at 32. AddREG_PERSONARow's value array depends on this order. So does
                ' AddREG_PERSONA_IZMRow, which reads element 0 of its parent row as the ID.
                Me.columnID = New DataColumn("ID", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnSS = New DataColumn("SS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSS)
                Me.columnN_NAPR = New DataColumn("N_NAPR", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_NAPR)
                Me.columnDATE_NAPR = New DataColumn("DATE_NAPR", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_NAPR)
                Me.columnN_MZSR = New DataColumn("N_MZSR", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_MZSR)
                Me.columnFAM = New DataColumn("FAM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFAM)
                Me.columnIM = New DataColumn("IM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIM)
                Me.columnOT = New DataColumn("OT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOT)
                Me.columnW = New DataColumn("W", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnW)
                Me.columnDR = New DataColumn("DR", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDR)
                Me.columnADRES = New DataColumn("ADRES", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnADRES)
                Me.columnSERIA_DOC = New DataColumn("SERIA_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSERIA_DOC)
                Me.columnN_DOC = New DataColumn("N_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_DOC)
                Me.columnC_DOC = New DataColumn("C_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_DOC)
                Me.columnVIDAN_DOC = New DataColumn("VIDAN_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVIDAN_DOC)
                Me.columnDOC_DATA = New DataColumn("DOC_DATA", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDOC_DATA)
                Me.columnMO = New DataColumn("MO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMO)
                Me.columnSERIA_OMS = New DataColumn("SERIA_OMS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSERIA_OMS)
                Me.columnN_OMS = New DataColumn("N_OMS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_OMS)
                Me.columnKOD_SMO = New DataColumn("KOD_SMO", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_SMO)
                Me.columnKOD_MKB = New DataColumn("KOD_MKB", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_MKB)
                Me.columnKOD_NOZOLOG = New DataColumn("KOD_NOZOLOG", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_NOZOLOG)
                Me.columnSTATUS = New DataColumn("STATUS", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS)
                Me.columnSTATUS_PRIKAZ = New DataColumn("STATUS_PRIKAZ", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS_PRIKAZ)
                Me.columnDATE_STATUS = New DataColumn("DATE_STATUS", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_STATUS)
                Me.columnMCOD = New DataColumn("MCOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCOD)
                Me.columnPCOD = New DataColumn("PCOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPCOD)
                Me.columnFED = New DataColumn("FED", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFED)
                Me.columnMUN = New DataColumn("MUN", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMUN)
                Me.columnRABOTA = New DataColumn("RABOTA", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRABOTA)
                Me.columnOBOSN = New DataColumn("OBOSN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOBOSN)
                Me.columnSTANDART = New DataColumn("STANDART", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTANDART)
                Me.columnPLAN_LECH = New DataColumn("PLAN_LECH", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' PLAN_LECH is added last, at position 32, which matches the last entry of
                ' AddREG_PERSONARow's array.
                MyBase.Columns.Add(Me.columnPLAN_LECH)
                ' Passing True as isPrimaryKey makes ID the primary key. FindByID relies on that,
                ' because Rows.Find throws MissingPrimaryKeyException on a table without one.
                ' EnforceConstraints is True, so adding a row whose ID already exists throws
                ' ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
                ' AutoIncrement uses the default seed 0 and step 1. In a new empty table the first
                ' row gets ID 0, the next gets 1, and so on. The counter belongs to this table
                ' only, so a REG_PERSONA_IZM row can have the same ID as an unrelated REG_PERSONA
                ' row.
                Me.columnID.AutoIncrement = true
                ' AllowDBNull False refuses any attempt to clear ID to DBNull. AutoIncrement keeps
                ' the column filled on rows made by NewRow.
                Me.columnID.AllowDBNull = false
                ' Once a row belongs to the table, assigning ID through the row's setter throws
                ' ReadOnlyException. The value comes from AutoIncrement or from data loaded with
                ' the rows.
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
                ' MaxLength is checked when a value is assigned, and counts characters. A
                ' 15-character SS, or a 41-character FAM, is rejected with an exception instead of
                ' being cut short. W accepts at most one character and C_DOC at most two.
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
                ' OBOSN allows up to 400 characters, the widest limit in this table. ADRES and
                ' VIDAN_DOC follow at 255.
                Me.columnOBOSN.MaxLength = 400
                ' The Long, Date and Integer columns get no MaxLength here. The limits above apply
                ' only to String columns.
                Me.columnSTANDART.MaxLength = 12
            End Sub
            
            ''' <summary>
            ''' The row returned is detached and does not count in Rows until AddREG_PERSONARow adds
            ''' it. Its ID already holds the next AutoIncrement value, and the other columns start
            ''' as DBNull, so SetXxxNull calls are needed only for columns that were assigned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Function NewREG_PERSONARow() As REG_PERSONARow
                Return CType(Me.NewRow,REG_PERSONARow)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This makes NewRow produce REG_PERSONARow instances. The casts in
                ' NewREG_PERSONARow, AddREG_PERSONARow and Item depend on it.
                Return New REG_PERSONARow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type when it creates arrays of its rows, so such arrays
            ''' hold REG_PERSONARow elements.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(REG_PERSONARow)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers hear of the change
                ' before typed ones. The typed argument is built only when something is
                ' subscribed; REG_PERSONARowChangedEvent is the event's backing field.
                MyBase.OnRowChanged(e)
                If (Not (Me.REG_PERSONARowChangedEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowChanged(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is applied. An exception thrown by a subscriber stops the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.REG_PERSONARowChangingEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowChanging(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after the deletion has been applied. Unlike in OnRowDeleting, a handler here
            ''' can no longer read the row's current values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.REG_PERSONARowDeletedEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowDeleted(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the row's state becomes Deleted, so handlers can still read its
                ' values here.
                MyBase.OnRowDeleting(e)
                If (Not (Me.REG_PERSONARowDeletingEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowDeleting(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveREG_PERSONARow(ByVal row As REG_PERSONARow)
                ' Rows.Remove takes the row out at once rather than marking it Deleted, so it
                ' leaves no pending deletion for GetChanges. IZM rows that point at its ID stay in
                ' REG_PERSONA_IZM. Calling Delete on the row, by contrast, keeps it as a Deleted
                ' change until AcceptChanges.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XmlSchemaProviderAttribute on this class names this method. It registers the whole
            ''' dataset schema in xs and describes the table as an optional run of XML Schema
            ''' elements followed by one diffgram element, with fixed namespace and tableTypeName
            ''' attributes.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' A throwaway dataset supplies the schema and the namespace. Nothing is read from
                ' the caller except xs.
                Dim ds As REGPERSONA_MO1 = New REGPERSONA_MO1
                ' The full dataset schema, with both tables, is registered even though this type
                ' describes a single table.
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                ' The first any element admits elements from the XML Schema namespace, so an
                ' inline schema may come before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs 0 with MaxOccurs set to Decimal.MaxValue lets that part appear any
                ' number of times, including none.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates an element where a declaration for it is known and
                ' accepts it otherwise.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                ' The second any element admits the diffgram that carries the rows.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one
                ' diffgram element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' The namespace attribute is fixed to the dataset namespace set in InitClass.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' The fixed tableTypeName names this class, REG_PERSONADataTable.
                attribute2.FixedValue = "REG_PERSONADataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONA_IZMDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' A typed REG_PERSONA_IZM table with the same columns as REG_PERSONA plus ID_OSNOV,
            ''' which holds the ID of the REG_PERSONA row this record refers to.
            ''' </summary>
            Private columnID As DataColumn
            
            ''' <summary>
            ''' The only column that REG_PERSONA lacks. It is the child side of
            ''' REG_PERSONA_REG_PERSONA_IZM and holds a REG_PERSONA ID as a Long.
            ''' </summary>
            Private columnID_OSNOV As DataColumn
            
            ''' <summary>
            ''' From SS on, these fields mirror REG_PERSONADataTable's column fields in name and
            ''' type, each one position later.
            ''' </summary>
            Private columnSS As DataColumn
            
            Private columnN_NAPR As DataColumn
            
            Private columnDATE_NAPR As DataColumn
            
            Private columnN_MZSR As DataColumn
            
            Private columnFAM As DataColumn
            
            Private columnIM As DataColumn
            
            Private columnOT As DataColumn
            
            Private columnW As DataColumn
            
            Private columnDR As DataColumn
            
            Private columnADRES As DataColumn
            
            Private columnSERIA_DOC As DataColumn
            
            Private columnN_DOC As DataColumn
            
            Private columnC_DOC As DataColumn
            
            Private columnVIDAN_DOC As DataColumn
            
            Private columnDOC_DATA As DataColumn
            
            Private columnMO As DataColumn
            
            Private columnSERIA_OMS As DataColumn
            
            Private columnN_OMS As DataColumn
            
            Private columnKOD_SMO As DataColumn
            
            Private columnKOD_MKB As DataColumn
            
            Private columnKOD_NOZOLOG As DataColumn
            
            Private columnSTATUS As DataColumn
            
            Private columnSTATUS_PRIKAZ As DataColumn
            
            Private columnDATE_STATUS As DataColumn
            
            Private columnMCOD As DataColumn
            
            Private columnPCOD As DataColumn
            
            Private columnFED As DataColumn
            
            Private columnMUN As DataColumn
            
            Private columnRABOTA As DataColumn
            
            Private columnOBOSN As DataColumn
            
            Private columnSTANDART As DataColumn
            
            Private columnPLAN_LECH As DataColumn
            
            ''' <summary>
            ''' Builds a complete REG_PERSONA_IZM table with its 34 columns and its key. The
            ''' dataset's InitClass and CreateInstance both use this constructor.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                ' The dataset's InitVars and loaders find this table by the name REG_PERSONA_IZM,
                ' and the relation's child side is found through it.
                Me.TableName = "REG_PERSONA_IZM"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Follows the same rules as REG_PERSONADataTable's copy constructor. No columns are
            ''' created here, and the table argument must belong to a DataSet.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locale is compared by string form, as in the REG_PERSONA copy constructor.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever the dataset holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base restores columns and rows, and InitVars binds
            ''' the fields by name, ID_OSNOV included.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This table's own key, at column index 0. It is independent of REG_PERSONA.ID.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IDColumn() As DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            ''' <summary>
            ''' ID_OSNOV sits at column index 1 and holds Long values. The dataset's InitClass hands
            ''' this column to the relation as its child column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ID_OSNOVColumn() As DataColumn
                Get
                    Return Me.columnID_OSNOV
                End Get
            End Property
            
            ''' <summary>
            ''' SS sits at column index 2. Every column from here on has the same name and type as
            ''' in REG_PERSONA, one index later.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SSColumn() As DataColumn
                Get
                    Return Me.columnSS
                End Get
            End Property
            
            ''' <summary>
            ''' N_NAPR sits at column index 3 and holds Long values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_NAPRColumn() As DataColumn
                Get
                    Return Me.columnN_NAPR
                End Get
            End Property
            
            ''' <summary>
            ''' DATE_NAPR sits at column index 4 and holds Date values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_NAPRColumn() As DataColumn
                Get
                    Return Me.columnDATE_NAPR
                End Get
            End Property
            
            ''' <summary>
            ''' N_MZSR sits at column index 5 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_MZSRColumn() As DataColumn
                Get
                    Return Me.columnN_MZSR
                End Get
            End Property
            
            ''' <summary>
            ''' FAM sits at column index 6 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FAMColumn() As DataColumn
                Get
                    Return Me.columnFAM
                End Get
            End Property
            
            ''' <summary>
            ''' IM sits at column index 7 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IMColumn() As DataColumn
                Get
                    Return Me.columnIM
                End Get
            End Property
            
            ''' <summary>
            ''' OT sits at column index 8 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OTColumn() As DataColumn
                Get
                    Return Me.columnOT
                End Get
            End Property
            
            ''' <summary>
            ''' W sits at column index 9 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WColumn() As DataColumn
                Get
                    Return Me.columnW
                End Get
            End Property
            
            ''' <summary>
            ''' DR sits at column index 10 and holds Date values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DRColumn() As DataColumn
                Get
                    Return Me.columnDR
                End Get
            End Property
            
            ''' <summary>
            ''' ADRES sits at column index 11 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ADRESColumn() As DataColumn
                Get
                    Return Me.columnADRES
                End Get
            End Property
            
            ''' <summary>
            ''' SERIA_DOC sits at column index 12 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SERIA_DOCColumn() As DataColumn
                Get
                    Return Me.columnSERIA_DOC
                End Get
            End Property
            
            ''' <summary>
            ''' N_DOC sits at column index 13 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_DOCColumn() As DataColumn
                Get
                    Return Me.columnN_DOC
                End Get
            End Property
            
            ''' <summary>
            ''' C_DOC sits at column index 14 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property C_DOCColumn() As DataColumn
                Get
                    Return Me.columnC_DOC
                End Get
            End Property
            
            ''' <summary>
            ''' VIDAN_DOC sits at column index 15 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property VIDAN_DOCColumn() As DataColumn
                Get
                    Return Me.columnVIDAN_DOC
                End Get
            End Property
            
            ''' <summary>
            ''' DOC_DATA sits at column index 16 and holds Date values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DOC_DATAColumn() As DataColumn
                Get
                    Return Me.columnDOC_DATA
                End Get
            End Property
            
            ''' <summary>
            ''' MO sits at column index 17 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MOColumn() As DataColumn
                Get
                    Return Me.columnMO
                End Get
            End Property
            
            ''' <summary>
            ''' SERIA_OMS sits at column index 18 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SERIA_OMSColumn() As DataColumn
                Get
                    Return Me.columnSERIA_OMS
                End Get
            End Property
            
            ''' <summary>
            ''' N_OMS sits at column index 19 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_OMSColumn() As DataColumn
                Get
                    Return Me.columnN_OMS
                End Get
            End Property
            
            ''' <summary>
            ''' KOD_SMO sits at column index 20 and holds Integer values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_SMOColumn() As DataColumn
                Get
                    Return Me.columnKOD_SMO
                End Get
            End Property
            
            ''' <summary>
            ''' KOD_MKB sits at column index 21 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_MKBColumn() As DataColumn
                Get
                    Return Me.columnKOD_MKB
                End Get
            End Property
            
            ''' <summary>
            ''' KOD_NOZOLOG sits at column index 22 and holds Integer values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_NOZOLOGColumn() As DataColumn
                Get
                    Return Me.columnKOD_NOZOLOG
                End Get
            End Property
            
            ''' <summary>
            ''' STATUS sits at column index 23 and holds Integer values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUSColumn() As DataColumn
                Get
                    Return Me.columnSTATUS
                End Get
            End Property
            
            ''' <summary>
            ''' STATUS_PRIKAZ sits at column index 24 and holds Integer values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUS_PRIKAZColumn() As DataColumn
                Get
                    Return Me.columnSTATUS_PRIKAZ
                End Get
            End Property
            
            ''' <summary>
            ''' DATE_STATUS sits at column index 25 and holds Date values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_STATUSColumn() As DataColumn
                Get
                    Return Me.columnDATE_STATUS
                End Get
            End Property
            
            ''' <summary>
            ''' MCOD sits at column index 26 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MCODColumn() As DataColumn
                Get
                    Return Me.columnMCOD
                End Get
            End Property
            
            ''' <summary>
            ''' PCOD sits at column index 27 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PCODColumn() As DataColumn
                Get
                    Return Me.columnPCOD
                End Get
            End Property
            
            ''' <summary>
            ''' FED sits at column index 28 and holds Integer values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FEDColumn() As DataColumn
                Get
                    Return Me.columnFED
                End Get
            End Property
            
            ''' <summary>
            ''' MUN sits at column index 29 and holds Integer values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MUNColumn() As DataColumn
                Get
                    Return Me.columnMUN
                End Get
            End Property
            
            ''' <summary>
            ''' RABOTA sits at column index 30 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RABOTAColumn() As DataColumn
                Get
                    Return Me.columnRABOTA
                End Get
            End Property
            
            ''' <summary>
            ''' OBOSN sits at column index 31 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OBOSNColumn() As DataColumn
                Get
                    Return Me.columnOBOSN
                End Get
            End Property
            
            ''' <summary>
            ''' STANDART sits at column index 32 and holds String values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STANDARTColumn() As DataColumn
                Get
                    Return Me.columnSTANDART
                End Get
            End Property
            
            ''' <summary>
            ''' PLAN_LECH sits at column index 33, the last of the 34 columns, and holds Integer
            ''' values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PLAN_LECHColumn() As DataColumn
                Get
                    Return Me.columnPLAN_LECH
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             BrowsableAttribute(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Includes Deleted rows until AcceptChanges, as in REG_PERSONADataTable.Count.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As REG_PERSONA_IZMRow
                Get
                    ' The cast relies on NewRowFromBuilder producing REG_PERSONA_IZMRow for every
                    ' row. An out-of-range index throws IndexOutOfRangeException.
                    Return CType(Me.Rows(index),REG_PERSONA_IZMRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging for this table, raised by OnRowChanging only while
            ''' a handler is attached.
            ''' </summary>
            Public Event REG_PERSONA_IZMRowChanging As REG_PERSONA_IZMRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowChanged, raised once the change has been applied.
            ''' </summary>
            Public Event REG_PERSONA_IZMRowChanged As REG_PERSONA_IZMRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleting, raised while the row can still be read.
            ''' </summary>
            Public Event REG_PERSONA_IZMRowDeleting As REG_PERSONA_IZMRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleted, raised after the deletion has been applied.
            ''' </summary>
            Public Event REG_PERSONA_IZMRowDeleted As REG_PERSONA_IZMRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddREG_PERSONA_IZMRow(ByVal row As REG_PERSONA_IZMRow)
                ' The row must come from NewREG_PERSONA_IZMRow. Its ID_OSNOV is not checked
                ' against REG_PERSONA.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The same limits on value-typed parameters apply as in AddREG_PERSONARow. Use
            ''' NewREG_PERSONA_IZMRow with SetXxxNull when a date or number must stay DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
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
                ' NewRow returns a detached REG_PERSONA_IZMRow whose ID already comes from this
                ' table's own AutoIncrement counter.
                Dim rowREG_PERSONA_IZMRow As REG_PERSONA_IZMRow = CType(Me.NewRow,REG_PERSONA_IZMRow)
                ' Element (0) of the parent row is its first column, ID, so ID_OSNOV receives the
                ' parent's ID. For example, a parent with ID 5 yields ID_OSNOV 5, and that
                ' parent's GetREG_PERSONA_IZMRows then returns the new row. Passing Nothing as the
                ' parent throws NullReferenceException. The order rule of AddREG_PERSONARow
                ' applies here with 34 entries, ID_OSNOV at index 1.
                Dim columnValuesArray() As Object = New Object() {Nothing, parentREG_PERSONARowByREG_PERSONA_REG_PERSONA_IZM(0), SS, N_NAPR, DATE_NAPR, N_MZSR, FAM, IM, OT, W, DR, ADRES, SERIA_DOC, N_DOC, C_DOC, VIDAN_DOC, DOC_DATA, MO, SERIA_OMS, N_OMS, KOD_SMO, KOD_MKB, KOD_NOZOLOG, STATUS, STATUS_PRIKAZ, DATE_STATUS, MCOD, PCOD, FED, MUN, RABOTA, OBOSN, STANDART, PLAN_LECH}
                ' Each entry is converted to its column's type, so a value that cannot be
                ' converted throws before the row is added.
                rowREG_PERSONA_IZMRow.ItemArray = columnValuesArray
                ' Adding checks the unique constraint on this table's ID and raises the change
                ' events. It makes no check that ID_OSNOV matches a REG_PERSONA row.
                Me.Rows.Add(rowREG_PERSONA_IZMRow)
                ' The returned row is already linked. Its REG_PERSONARow property finds the parent
                ' passed in, as long as that parent is still in REG_PERSONA.
                Return rowREG_PERSONA_IZMRow
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Long) As REG_PERSONA_IZMRow
                ' This searches this table's own ID, not ID_OSNOV. To find the changes made to one
                ' REG_PERSONA row, call GetREG_PERSONA_IZMRows on that row.
                Return CType(Me.Rows.Find(New Object() {ID}),REG_PERSONA_IZMRow)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Returns the Rows enumerator, so each item is a REG_PERSONA_IZMRow typed as
                ' Object, and Deleted rows are included.
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' As in REG_PERSONADataTable.Clone, the base copies the columns through
            ''' CreateInstance, and InitVars then binds the copy's fields.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As REG_PERSONA_IZMDataTable = CType(MyBase.Clone,REG_PERSONA_IZMDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base Clone and Copy create a REG_PERSONA_IZMDataTable rather than a
                ' plain DataTable.
                Return New REG_PERSONA_IZMDataTable
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Binds by name, as in REG_PERSONADataTable.InitVars, and ID_OSNOV is included.
                ' Without ID_OSNOV the relation cannot be rebuilt from these fields.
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
            
            ''' <summary>
            ''' The column order is fixed by these Add calls: ID at 0, ID_OSNOV at 1, and the
            ''' REG_PERSONA columns from 2 to 33. AddREG_PERSONA_IZMRow's value array relies on this
            ''' order.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnID = New DataColumn("ID", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                ' ID_OSNOV carries no constraint of its own. It may be DBNull or hold an ID that
                ' is not in REG_PERSONA.
                Me.columnID_OSNOV = New DataColumn("ID_OSNOV", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID_OSNOV)
                Me.columnSS = New DataColumn("SS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSS)
                Me.columnN_NAPR = New DataColumn("N_NAPR", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_NAPR)
                Me.columnDATE_NAPR = New DataColumn("DATE_NAPR", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_NAPR)
                Me.columnN_MZSR = New DataColumn("N_MZSR", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_MZSR)
                Me.columnFAM = New DataColumn("FAM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFAM)
                Me.columnIM = New DataColumn("IM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIM)
                Me.columnOT = New DataColumn("OT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOT)
                Me.columnW = New DataColumn("W", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnW)
                Me.columnDR = New DataColumn("DR", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDR)
                Me.columnADRES = New DataColumn("ADRES", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnADRES)
                Me.columnSERIA_DOC = New DataColumn("SERIA_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSERIA_DOC)
                Me.columnN_DOC = New DataColumn("N_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_DOC)
                Me.columnC_DOC = New DataColumn("C_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_DOC)
                Me.columnVIDAN_DOC = New DataColumn("VIDAN_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVIDAN_DOC)
                Me.columnDOC_DATA = New DataColumn("DOC_DATA", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDOC_DATA)
                Me.columnMO = New DataColumn("MO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMO)
                Me.columnSERIA_OMS = New DataColumn("SERIA_OMS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSERIA_OMS)
                Me.columnN_OMS = New DataColumn("N_OMS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_OMS)
                Me.columnKOD_SMO = New DataColumn("KOD_SMO", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_SMO)
                Me.columnKOD_MKB = New DataColumn("KOD_MKB", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_MKB)
                Me.columnKOD_NOZOLOG = New DataColumn("KOD_NOZOLOG", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_NOZOLOG)
                Me.columnSTATUS = New DataColumn("STATUS", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS)
                Me.columnSTATUS_PRIKAZ = New DataColumn("STATUS_PRIKAZ", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS_PRIKAZ)
                Me.columnDATE_STATUS = New DataColumn("DATE_STATUS", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_STATUS)
                Me.columnMCOD = New DataColumn("MCOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCOD)
                Me.columnPCOD = New DataColumn("PCOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPCOD)
                Me.columnFED = New DataColumn("FED", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFED)
                Me.columnMUN = New DataColumn("MUN", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMUN)
                Me.columnRABOTA = New DataColumn("RABOTA", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRABOTA)
                Me.columnOBOSN = New DataColumn("OBOSN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOBOSN)
                Me.columnSTANDART = New DataColumn("STANDART", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTANDART)
                Me.columnPLAN_LECH = New DataColumn("PLAN_LECH", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPLAN_LECH)
                ' REG_PERSONA_IZM has its own primary key and its own AutoIncrement sequence
                ' starting at 0, independent of REG_PERSONA.ID.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
                ' These ID settings match REG_PERSONA's. The value is filled by AutoIncrement, is
                ' never DBNull, is read-only once the row is in the table, and is unique.
                Me.columnID.AutoIncrement = true
                Me.columnID.AllowDBNull = false
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
                ' The string limits repeat those of REG_PERSONA, so a value that fits a column of
                ' one table fits the same column of the other.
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
                ' ID_OSNOV and the Long, Date and Integer columns get no MaxLength.
                Me.columnSTANDART.MaxLength = 12
            End Sub
            
            ''' <summary>
            ''' The row starts with ID_OSNOV as DBNull, so it is unlinked until ID_OSNOV or
            ''' REG_PERSONARow is set. Every other column except ID also starts as DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Function NewREG_PERSONA_IZMRow() As REG_PERSONA_IZMRow
                Return CType(Me.NewRow,REG_PERSONA_IZMRow)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This makes NewRow produce REG_PERSONA_IZMRow instances. The casts elsewhere in
                ' this class depend on it.
                Return New REG_PERSONA_IZMRow(builder)
            End Function
            
            ''' <summary>
            ''' GetChildRows builds its result array with this row type. That is why
            ''' GetREG_PERSONA_IZMRows can cast the result to REG_PERSONA_IZMRow().
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(REG_PERSONA_IZMRow)
            End Function
            
            ''' <summary>
            ''' Base RowChanged subscribers run first. The typed REG_PERSONA_IZMRowChanged event
            ''' follows only when a handler is attached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.REG_PERSONA_IZMRowChangedEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONA_IZMRowChanged(Me, New REG_PERSONA_IZMRowChangeEvent(CType(e.Row,REG_PERSONA_IZMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The typed Changing event comes after the base one, and both run before the new
            ''' values are committed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.REG_PERSONA_IZMRowChangingEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONA_IZMRowChanging(Me, New REG_PERSONA_IZMRowChangeEvent(CType(e.Row,REG_PERSONA_IZMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after the deletion has been applied, so a typed handler here can no longer read
            ''' the row's current values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.REG_PERSONA_IZMRowDeletedEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONA_IZMRowDeleted(Me, New REG_PERSONA_IZMRowChangeEvent(CType(e.Row,REG_PERSONA_IZMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The typed Deleting event fires while the row, including its ID_OSNOV, can still be
            ''' read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.REG_PERSONA_IZMRowDeletingEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONA_IZMRowDeleting(Me, New REG_PERSONA_IZMRowChangeEvent(CType(e.Row,REG_PERSONA_IZMRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveREG_PERSONA_IZMRow(ByVal row As REG_PERSONA_IZMRow)
                ' Removes the row outright, with no Deleted state left behind. The parent
                ' REG_PERSONA row is not touched.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Gives the same description as REG_PERSONADataTable.GetTypedTableSchema: the full
            ''' dataset schema, an optional inline schema, one diffgram, and fixed namespace and
            ''' tableTypeName attributes.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As REGPERSONA_MO1 = New REGPERSONA_MO1
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' Here tableTypeName names this class, REG_PERSONA_IZMDataTable.
                attribute2.FixedValue = "REG_PERSONA_IZMDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONARow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed access to one REG_PERSONA row. The getters throw StrongTypingException on
            ''' DBNull, so pair them with the IsXxxNull checks.
            ''' </summary>
            Private tableREG_PERSONA As REG_PERSONADataTable
            
            ''' <summary>
            ''' Friend: rows are created only by the table's NewRow, which passes the builder on
            ''' through NewRowFromBuilder.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The row caches its owning table, so every typed property reads through that
                ' table's column fields. Those fields are only valid after InitClass or InitVars
                ' has run on the table.
                Me.tableREG_PERSONA = CType(Me.Table,REG_PERSONADataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Long
                Get
                    ' No DBNull guard is needed here, because AllowDBNull is False and
                    ' AutoIncrement fills ID when the row is created.
                    Return CType(Me(Me.tableREG_PERSONA.IDColumn),Long)
                End Get
                Set
                    Me(Me.tableREG_PERSONA.IDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property SS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.SSColumn),String)
                    Catch e As InvalidCastException
                        ' A DBNull value makes CType throw InvalidCastException, which is rethrown
                        ' as StrongTypingException naming the column. Every column except ID
                        ' allows DBNull, so call IsSSNull before reading a value that may be
                        ' empty.
                        Throw New StrongTypingException("The value for column 'SS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a string longer than 14 characters throws, because of the
                    ' MaxLength set in the table's InitClass. On a row already in the table, each
                    ' assignment also raises the row change events.
                    Me(Me.tableREG_PERSONA.SSColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property N_NAPR() As Long
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.N_NAPRColumn),Long)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_NAPR' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes a Long, so it cannot store DBNull. SetN_NAPRNull clears the
                    ' value instead.
                    Me(Me.tableREG_PERSONA.N_NAPRColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_NAPR() As Date
                Get
                    Try 
                        ' A date that was never set, or was cleared, is DBNull and throws here. It
                        ' is never turned into a default date.
                        Return CType(Me(Me.tableREG_PERSONA.DATE_NAPRColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_NAPR' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Date is stored as given, time of day included. SetDATE_NAPRNull is the
                    ' only way to clear it.
                    Me(Me.tableREG_PERSONA.DATE_NAPRColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property N_MZSR() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.N_MZSRColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_MZSR' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' N_MZSR accepts at most 13 characters, and a longer value throws.
                    Me(Me.tableREG_PERSONA.N_MZSRColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property FAM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.FAMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FAM' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' FAM accepts at most 40 characters, the same limit as IM and OT.
                    Me(Me.tableREG_PERSONA.FAMColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.IMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'IM' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' IM accepts at most 40 characters.
                    Me(Me.tableREG_PERSONA.IMColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property OT() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.OTColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OT' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' OT accepts at most 40 characters.
                    Me(Me.tableREG_PERSONA.OTColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property W() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.WColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'W' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' W accepts a single character at most. A two-character string throws.
                    Me(Me.tableREG_PERSONA.WColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property DR() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.DRColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DR' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' DR takes a Date and has no length limit. Use SetDRNull to leave it empty.
                    Me(Me.tableREG_PERSONA.DRColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ADRES() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.ADRESColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ADRES' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' ADRES accepts up to 255 characters.
                    Me(Me.tableREG_PERSONA.ADRESColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property SERIA_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.SERIA_DOCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SERIA_DOC' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' SERIA_DOC accepts up to 10 characters.
                    Me(Me.tableREG_PERSONA.SERIA_DOCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property N_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.N_DOCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_DOC' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' N_DOC is stored as a String of up to 10 characters.
                    Me(Me.tableREG_PERSONA.N_DOCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property C_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.C_DOCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_DOC' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' C_DOC accepts at most two characters.
                    Me(Me.tableREG_PERSONA.C_DOCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property VIDAN_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.VIDAN_DOCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'VIDAN_DOC' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' VIDAN_DOC accepts up to 255 characters.
                    Me(Me.tableREG_PERSONA.VIDAN_DOCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property DOC_DATA() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.DOC_DATAColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DOC_DATA' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' DOC_DATA takes a Date. A value of Nothing stores the default date, not
                    ' DBNull.
                    Me(Me.tableREG_PERSONA.DOC_DATAColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property MO() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.MOColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MO' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' MO accepts at most 5 characters.
                    Me(Me.tableREG_PERSONA.MOColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property SERIA_OMS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.SERIA_OMSColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SERIA_OMS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' SERIA_OMS accepts up to 10 characters.
                    Me(Me.tableREG_PERSONA.SERIA_OMSColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property N_OMS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.N_OMSColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_OMS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' N_OMS accepts up to 15 characters.
                    Me(Me.tableREG_PERSONA.N_OMSColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_SMO() As Integer
                Get
                    Try 
                        ' A DBNull KOD_SMO throws rather than reading as 0. Check IsKOD_SMONull
                        ' first.
                        Return CType(Me(Me.tableREG_PERSONA.KOD_SMOColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KOD_SMO' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Integer setter cannot express DBNull. Assigning 0 stores 0, and
                    ' SetKOD_SMONull clears the column.
                    Me(Me.tableREG_PERSONA.KOD_SMOColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_MKB() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.KOD_MKBColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KOD_MKB' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' KOD_MKB accepts up to 20 characters.
                    Me(Me.tableREG_PERSONA.KOD_MKBColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_NOZOLOG() As Integer
                Get
                    Try 
                        ' A DBNull KOD_NOZOLOG throws here, just as KOD_SMO does. Check
                        ' IsKOD_NOZOLOGNull first.
                        Return CType(Me(Me.tableREG_PERSONA.KOD_NOZOLOGColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KOD_NOZOLOG' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.KOD_NOZOLOGColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.STATUSColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'STATUS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' STATUS stores any Integer. No range is enforced by the table.
                    Me(Me.tableREG_PERSONA.STATUSColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS_PRIKAZ() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.STATUS_PRIKAZColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'STATUS_PRIKAZ' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' STATUS_PRIKAZ stores any Integer, and SetSTATUS_PRIKAZNull clears it.
                    Me(Me.tableREG_PERSONA.STATUS_PRIKAZColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_STATUS() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.DATE_STATUSColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_STATUS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' DATE_STATUS takes a Date. Use SetDATE_STATUSNull for an empty value.
                    Me(Me.tableREG_PERSONA.DATE_STATUSColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property MCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.MCODColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MCOD' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' MCOD accepts up to 14 characters.
                    Me(Me.tableREG_PERSONA.MCODColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property PCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.PCODColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PCOD' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' PCOD accepts up to 22 characters.
                    Me(Me.tableREG_PERSONA.PCODColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property FED() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.FEDColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FED' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' FED stores any Integer. Clear it with SetFEDNull.
                    Me(Me.tableREG_PERSONA.FEDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property MUN() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.MUNColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MUN' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' MUN stores any Integer. Clear it with SetMUNNull.
                    Me(Me.tableREG_PERSONA.MUNColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property RABOTA() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.RABOTAColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RABOTA' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' RABOTA accepts up to 200 characters.
                    Me(Me.tableREG_PERSONA.RABOTAColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property OBOSN() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.OBOSNColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OBOSN' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' OBOSN accepts up to 400 characters, the widest String column.
                    Me(Me.tableREG_PERSONA.OBOSNColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property STANDART() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.STANDARTColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'STANDART' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' STANDART accepts up to 12 characters.
                    Me(Me.tableREG_PERSONA.STANDARTColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property PLAN_LECH() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.PLAN_LECHColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PLAN_LECH' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' PLAN_LECH stores any Integer. Clear it with SetPLAN_LECHNull.
                    Me(Me.tableREG_PERSONA.PLAN_LECHColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsSSNull() As Boolean
                ' This is the only way to read an empty column without an exception. The SS
                ' property throws StrongTypingException when the value is DBNull.
                Return Me.IsNull(Me.tableREG_PERSONA.SSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSSNull()
                ' Any column except ID can be cleared this way. The SS getter then throws until a
                ' value is assigned again.
                Me(Me.tableREG_PERSONA.SSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_NAPRNull() As Boolean
                ' True when N_NAPR holds DBNull. Check it before reading N_NAPR, whose getter
                ' throws in that case.
                Return Me.IsNull(Me.tableREG_PERSONA.N_NAPRColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_NAPRNull()
                ' Afterwards IsN_NAPRNull returns True until a value is assigned again.
                Me(Me.tableREG_PERSONA.N_NAPRColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_NAPRNull() As Boolean
                ' Check before reading DATE_NAPR. A cleared date throws rather than reading as a
                ' default date.
                Return Me.IsNull(Me.tableREG_PERSONA.DATE_NAPRColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_NAPRNull()
                Me(Me.tableREG_PERSONA.DATE_NAPRColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_MZSRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.N_MZSRColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_MZSRNull()
                Me(Me.tableREG_PERSONA.N_MZSRColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsFAMNull() As Boolean
                ' Check before reading FAM, whose getter throws on DBNull.
                Return Me.IsNull(Me.tableREG_PERSONA.FAMColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFAMNull()
                ' Setting DBNull is a value change, so on a row already in the table it raises
                ' RowChanging and RowChanged like any assignment.
                Me(Me.tableREG_PERSONA.FAMColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsIMNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.IMColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIMNull()
                Me(Me.tableREG_PERSONA.IMColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsOTNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.OTColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOTNull()
                Me(Me.tableREG_PERSONA.OTColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsWNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.WColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWNull()
                Me(Me.tableREG_PERSONA.WColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsDRNull() As Boolean
                ' Check before reading DR.
                Return Me.IsNull(Me.tableREG_PERSONA.DRColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDRNull()
                Me(Me.tableREG_PERSONA.DRColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsADRESNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.ADRESColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetADRESNull()
                Me(Me.tableREG_PERSONA.ADRESColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsSERIA_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.SERIA_DOCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSERIA_DOCNull()
                Me(Me.tableREG_PERSONA.SERIA_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.N_DOCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_DOCNull()
                Me(Me.tableREG_PERSONA.N_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsC_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.C_DOCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetC_DOCNull()
                Me(Me.tableREG_PERSONA.C_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsVIDAN_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.VIDAN_DOCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetVIDAN_DOCNull()
                Me(Me.tableREG_PERSONA.VIDAN_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsDOC_DATANull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.DOC_DATAColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDOC_DATANull()
                Me(Me.tableREG_PERSONA.DOC_DATAColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsMONull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.MOColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMONull()
                Me(Me.tableREG_PERSONA.MOColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsSERIA_OMSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.SERIA_OMSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSERIA_OMSNull()
                Me(Me.tableREG_PERSONA.SERIA_OMSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_OMSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.N_OMSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_OMSNull()
                Me(Me.tableREG_PERSONA.N_OMSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_SMONull() As Boolean
                ' Check before reading KOD_SMO. DBNull and 0 are distinct, and only this method
                ' tells them apart without an exception.
                Return Me.IsNull(Me.tableREG_PERSONA.KOD_SMOColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_SMONull()
                Me(Me.tableREG_PERSONA.KOD_SMOColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_MKBNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.KOD_MKBColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_MKBNull()
                Me(Me.tableREG_PERSONA.KOD_MKBColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_NOZOLOGNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.KOD_NOZOLOGColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_NOZOLOGNull()
                Me(Me.tableREG_PERSONA.KOD_NOZOLOGColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUSNull() As Boolean
                ' Check before reading STATUS.
                Return Me.IsNull(Me.tableREG_PERSONA.STATUSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUSNull()
                Me(Me.tableREG_PERSONA.STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUS_PRIKAZNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.STATUS_PRIKAZColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUS_PRIKAZNull()
                Me(Me.tableREG_PERSONA.STATUS_PRIKAZColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_STATUSNull() As Boolean
                ' Check before reading DATE_STATUS.
                Return Me.IsNull(Me.tableREG_PERSONA.DATE_STATUSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_STATUSNull()
                Me(Me.tableREG_PERSONA.DATE_STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsMCODNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.MCODColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMCODNull()
                Me(Me.tableREG_PERSONA.MCODColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPCODNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.PCODColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPCODNull()
                Me(Me.tableREG_PERSONA.PCODColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsFEDNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.FEDColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFEDNull()
                Me(Me.tableREG_PERSONA.FEDColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsMUNNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.MUNColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMUNNull()
                Me(Me.tableREG_PERSONA.MUNColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsRABOTANull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.RABOTAColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRABOTANull()
                Me(Me.tableREG_PERSONA.RABOTAColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsOBOSNNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.OBOSNColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOBOSNNull()
                Me(Me.tableREG_PERSONA.OBOSNColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTANDARTNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.STANDARTColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTANDARTNull()
                Me(Me.tableREG_PERSONA.STANDARTColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPLAN_LECHNull() As Boolean
                ' Check before reading PLAN_LECH.
                Return Me.IsNull(Me.tableREG_PERSONA.PLAN_LECHColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPLAN_LECHNull()
                ' PLAN_LECH is the last column that can be cleared. ID is the only column that
                ' cannot be.
                Me(Me.tableREG_PERSONA.PLAN_LECHColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function GetREG_PERSONA_IZMRows() As REG_PERSONA_IZMRow()
                ' Returns the IZM rows whose ID_OSNOV equals this row's ID, or an empty array when
                ' there are none. The relation is looked up by name on every call, so it must
                ' exist in the dataset's current schema.
                Return CType(Me.GetChildRows(Me.Table.ChildRelations("REG_PERSONA_REG_PERSONA_IZM")),REG_PERSONA_IZMRow())
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONA_IZMRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed access to one REG_PERSONA_IZM row. REG_PERSONARow follows ID_OSNOV to the
            ''' linked REG_PERSONA row.
            ''' </summary>
            Private tableREG_PERSONA_IZM As REG_PERSONA_IZMDataTable
            
            <DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Same caching as REG_PERSONARow: the properties rely on the table's column fields
                ' being bound.
                Me.tableREG_PERSONA_IZM = CType(Me.Table,REG_PERSONA_IZMDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Long
                Get
                    ' As in REG_PERSONARow.ID, this value is filled by AutoIncrement and cannot be
                    ' DBNull. It is this table's own key, not the parent's ID.
                    Return CType(Me(Me.tableREG_PERSONA_IZM.IDColumn),Long)
                End Get
                Set
                    ' This table's ID column is ReadOnly, as in REG_PERSONA, so the setter cannot
                    ' change a row already in the table.
                    Me(Me.tableREG_PERSONA_IZM.IDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ID_OSNOV() As Long
                Get
                    Try 
                        ' DBNull means the row is linked to no REG_PERSONA row. Reading it then
                        ' throws, so check IsID_OSNOVNull first.
                        Return CType(Me(Me.tableREG_PERSONA_IZM.ID_OSNOVColumn),Long)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ID_OSNOV' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a value relinks the row to the REG_PERSONA row with that ID. No
                    ' check is made that such a row exists, so REG_PERSONARow may then return
                    ' Nothing.
                    Me(Me.tableREG_PERSONA_IZM.ID_OSNOVColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property SS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.SSColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Same limit as REG_PERSONARow.SS: at most 14 characters.
                    Me(Me.tableREG_PERSONA_IZM.SSColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property N_NAPR() As Long
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.N_NAPRColumn),Long)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_NAPR' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Takes a Long and so cannot store DBNull. SetN_NAPRNull clears the value.
                    Me(Me.tableREG_PERSONA_IZM.N_NAPRColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_NAPR() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.DATE_NAPRColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_NAPR' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Date is stored as given. SetDATE_NAPRNull clears it.
                    Me(Me.tableREG_PERSONA_IZM.DATE_NAPRColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property N_MZSR() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.N_MZSRColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_MZSR' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' At most 13 characters, as in REG_PERSONA.
                    Me(Me.tableREG_PERSONA_IZM.N_MZSRColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property FAM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.FAMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FAM' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' At most 40 characters, as in REG_PERSONA.
                    Me(Me.tableREG_PERSONA_IZM.FAMColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property IM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.IMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'IM' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.IMColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property OT() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.OTColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OT' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.OTColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property W() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.WColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'W' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A single character at most. Anything longer throws.
                    Me(Me.tableREG_PERSONA_IZM.WColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property DR() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.DRColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DR' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.DRColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property ADRES() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.ADRESColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ADRES' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Up to 255 characters.
                    Me(Me.tableREG_PERSONA_IZM.ADRESColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property SERIA_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.SERIA_DOCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SERIA_DOC' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.SERIA_DOCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property N_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.N_DOCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_DOC' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.N_DOCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property C_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.C_DOCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_DOC' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' At most two characters.
                    Me(Me.tableREG_PERSONA_IZM.C_DOCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property VIDAN_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.VIDAN_DOCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'VIDAN_DOC' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.VIDAN_DOCColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property DOC_DATA() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.DOC_DATAColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DOC_DATA' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.DOC_DATAColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property MO() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.MOColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MO' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' At most 5 characters.
                    Me(Me.tableREG_PERSONA_IZM.MOColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property SERIA_OMS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.SERIA_OMSColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SERIA_OMS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.SERIA_OMSColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property N_OMS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.N_OMSColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_OMS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.N_OMSColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_SMO() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.KOD_SMOColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KOD_SMO' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Integer setter cannot express DBNull. SetKOD_SMONull clears the column.
                    Me(Me.tableREG_PERSONA_IZM.KOD_SMOColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_MKB() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.KOD_MKBColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KOD_MKB' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Up to 20 characters.
                    Me(Me.tableREG_PERSONA_IZM.KOD_MKBColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_NOZOLOG() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.KOD_NOZOLOGColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KOD_NOZOLOG' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.KOD_NOZOLOGColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.STATUSColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'STATUS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.STATUSColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS_PRIKAZ() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.STATUS_PRIKAZColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'STATUS_PRIKAZ' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.STATUS_PRIKAZColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_STATUS() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.DATE_STATUSColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_STATUS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Takes a Date. SetDATE_STATUSNull leaves it empty.
                    Me(Me.tableREG_PERSONA_IZM.DATE_STATUSColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property MCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.MCODColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MCOD' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.MCODColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property PCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.PCODColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PCOD' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Up to 22 characters.
                    Me(Me.tableREG_PERSONA_IZM.PCODColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property FED() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.FEDColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FED' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.FEDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property MUN() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.MUNColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MUN' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.MUNColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property RABOTA() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.RABOTAColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RABOTA' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Up to 200 characters.
                    Me(Me.tableREG_PERSONA_IZM.RABOTAColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property OBOSN() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.OBOSNColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OBOSN' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Up to 400 characters.
                    Me(Me.tableREG_PERSONA_IZM.OBOSNColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property STANDART() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.STANDARTColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'STANDART' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Up to 12 characters.
                    Me(Me.tableREG_PERSONA_IZM.STANDARTColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property PLAN_LECH() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.PLAN_LECHColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PLAN_LECH' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Takes an Integer. SetPLAN_LECHNull clears the column.
                    Me(Me.tableREG_PERSONA_IZM.PLAN_LECHColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Property REG_PERSONARow() As REG_PERSONARow
                Get
                    ' Returns Nothing when ID_OSNOV is DBNull. Because the relation has no
                    ' constraint, it also returns Nothing when no REG_PERSONA row has that ID.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("REG_PERSONA_REG_PERSONA_IZM")),REG_PERSONARow)
                End Get
                Set
                    ' Copies the given row's ID into ID_OSNOV. Assigning Nothing sets ID_OSNOV to
                    ' DBNull.
                    Me.SetParentRow(value, Me.Table.ParentRelations("REG_PERSONA_REG_PERSONA_IZM"))
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsID_OSNOVNull() As Boolean
                ' True for an unlinked row. REG_PERSONARow then returns Nothing, and reading
                ' ID_OSNOV throws.
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.ID_OSNOVColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetID_OSNOVNull()
                ' Clearing ID_OSNOV unlinks the row, and REG_PERSONARow then returns Nothing.
                Me(Me.tableREG_PERSONA_IZM.ID_OSNOVColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsSSNull() As Boolean
                ' Check before reading SS, whose getter throws on DBNull.
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.SSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSSNull()
                Me(Me.tableREG_PERSONA_IZM.SSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_NAPRNull() As Boolean
                ' Check before reading N_NAPR.
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.N_NAPRColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_NAPRNull()
                Me(Me.tableREG_PERSONA_IZM.N_NAPRColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_NAPRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.DATE_NAPRColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_NAPRNull()
                Me(Me.tableREG_PERSONA_IZM.DATE_NAPRColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_MZSRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.N_MZSRColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_MZSRNull()
                Me(Me.tableREG_PERSONA_IZM.N_MZSRColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsFAMNull() As Boolean
                ' Check before reading FAM.
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.FAMColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFAMNull()
                Me(Me.tableREG_PERSONA_IZM.FAMColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsIMNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.IMColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIMNull()
                Me(Me.tableREG_PERSONA_IZM.IMColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsOTNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.OTColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOTNull()
                Me(Me.tableREG_PERSONA_IZM.OTColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsWNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.WColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWNull()
                Me(Me.tableREG_PERSONA_IZM.WColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsDRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.DRColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDRNull()
                Me(Me.tableREG_PERSONA_IZM.DRColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsADRESNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.ADRESColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetADRESNull()
                Me(Me.tableREG_PERSONA_IZM.ADRESColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsSERIA_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.SERIA_DOCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSERIA_DOCNull()
                Me(Me.tableREG_PERSONA_IZM.SERIA_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.N_DOCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_DOCNull()
                Me(Me.tableREG_PERSONA_IZM.N_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsC_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.C_DOCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetC_DOCNull()
                Me(Me.tableREG_PERSONA_IZM.C_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsVIDAN_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.VIDAN_DOCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetVIDAN_DOCNull()
                Me(Me.tableREG_PERSONA_IZM.VIDAN_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsDOC_DATANull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.DOC_DATAColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDOC_DATANull()
                Me(Me.tableREG_PERSONA_IZM.DOC_DATAColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsMONull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.MOColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMONull()
                Me(Me.tableREG_PERSONA_IZM.MOColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsSERIA_OMSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.SERIA_OMSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSERIA_OMSNull()
                Me(Me.tableREG_PERSONA_IZM.SERIA_OMSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_OMSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.N_OMSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_OMSNull()
                Me(Me.tableREG_PERSONA_IZM.N_OMSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_SMONull() As Boolean
                ' Check before reading KOD_SMO.
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.KOD_SMOColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_SMONull()
                Me(Me.tableREG_PERSONA_IZM.KOD_SMOColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_MKBNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.KOD_MKBColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_MKBNull()
                Me(Me.tableREG_PERSONA_IZM.KOD_MKBColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_NOZOLOGNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.KOD_NOZOLOGColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_NOZOLOGNull()
                Me(Me.tableREG_PERSONA_IZM.KOD_NOZOLOGColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.STATUSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUSNull()
                Me(Me.tableREG_PERSONA_IZM.STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUS_PRIKAZNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.STATUS_PRIKAZColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUS_PRIKAZNull()
                Me(Me.tableREG_PERSONA_IZM.STATUS_PRIKAZColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_STATUSNull() As Boolean
                ' Check before reading DATE_STATUS.
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.DATE_STATUSColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_STATUSNull()
                Me(Me.tableREG_PERSONA_IZM.DATE_STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsMCODNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.MCODColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMCODNull()
                Me(Me.tableREG_PERSONA_IZM.MCODColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPCODNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.PCODColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPCODNull()
                Me(Me.tableREG_PERSONA_IZM.PCODColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsFEDNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.FEDColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFEDNull()
                Me(Me.tableREG_PERSONA_IZM.FEDColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsMUNNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.MUNColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMUNNull()
                Me(Me.tableREG_PERSONA_IZM.MUNColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsRABOTANull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.RABOTAColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRABOTANull()
                Me(Me.tableREG_PERSONA_IZM.RABOTAColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsOBOSNNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.OBOSNColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOBOSNNull()
                Me(Me.tableREG_PERSONA_IZM.OBOSNColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTANDARTNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.STANDARTColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTANDARTNull()
                Me(Me.tableREG_PERSONA_IZM.STANDARTColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Function IsPLAN_LECHNull() As Boolean
                ' Check before reading PLAN_LECH.
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.PLAN_LECHColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPLAN_LECHNull()
                Me(Me.tableREG_PERSONA_IZM.PLAN_LECHColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONARowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Carries the row and the DataRowAction, such as Add, Change or Delete, to the typed
            ''' row events.
            ''' </summary>
            Private eventRow As REG_PERSONARow
            
            ''' <summary>
            ''' The DataRowAction taken from the base event, for example Add when Rows.Add runs or
            ''' Change when a column is set on an attached row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The table's OnRowXxx overrides build this from the base event's row and action. Both
            ''' values are stored as given.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As REG_PERSONARow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The row the event concerns. In the Deleted event its current values can no longer be
            ''' read.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As REG_PERSONARow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The action that raised the event, such as Add, Change or Delete.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONA_IZMRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The REG_PERSONA_IZMRow that the event concerns, taken from the base event's row.
            ''' </summary>
            Private eventRow As REG_PERSONA_IZMRow
            
            ''' <summary>
            ''' The DataRowAction reported by the base event for this row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Built by REG_PERSONA_IZMDataTable's OnRowXxx overrides only when a typed handler is
            ''' attached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As REG_PERSONA_IZMRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The row whose change or deletion raised the event. Its ID_OSNOV can be read here
            ''' except after the deletion has been applied.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As REG_PERSONA_IZMRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The action reported by the base event, such as Add, Change or Delete.
            ''' </summary>
            <DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
