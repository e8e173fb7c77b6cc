Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost17
    
    ''' <summary>
    ''' This typed DataSet holds a single table, REG_PERSONA. Its XML root name and schema provider
    ''' tie its wire format to the schema built in GetTypedDataSetSchema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("REG_PERSONA_OTKREPL1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class REG_PERSONA_OTKREPL1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Holds the typed table that this set exposes. InitClass sets it on construction. InitVars
        ''' resets it after deserialization, cloning, XML reading and table removal. If the table in
        ''' Tables is replaced by any other route, this field still points at the old object until
        ''' InitVars runs again.
        ''' </summary>
        Private tableREG_PERSONA As REG_PERSONADataTable
        
        ''' <summary>
        ''' The schema is included by default, so a serialized copy can be read back without prior
        ''' knowledge of its shape.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' The public constructor builds the whole schema in code through InitClass. A new instance
        ''' therefore starts with one empty REG_PERSONA table, no relations and no rows, and reads
        ''' no stored schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The base constructor leaves Tables and Relations empty. InitClass relies on this
            ' when it adds a table named REG_PERSONA without first looking for one.
            MyBase.New
            ' BeginInit and EndInit bracket the setup so column and constraint settings take
            ' effect together at EndInit.
            Me.BeginInit
            ' InitClass runs before the handlers below are attached, so the Tables.Add it performs
            ' does not reach SchemaChanged.
            Me.InitClass
            ' One delegate serves both collections, so table changes and relation changes go to
            ' the same SchemaChanged method.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            ' Relation removals trigger the same rebinding as table removals. InitClass defines no
            ' relations, so this matters only for relations a caller adds and later removes.
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The runtime serializer calls this constructor when it restores a saved copy of the set.
        ''' It handles the binary form in one branch and the XML form, with or without an embedded
        ''' schema, in the rest of the body.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The False argument tells the base constructor not to construct the schema itself.
            ' The code below does that, so the typed table is in place before row data is read.
            MyBase.New(info, context, false)
            ' For the binary form the base constructor has already restored the contents. The
            ' branch therefore only binds the cached table field and attaches the schema handlers.
            If (Me.IsBinarySerialized(info, context) = true) Then
                ' Passing False binds the set's table field alone and does not call the table's
                ' InitVars, so the column fields keep whatever the table's own constructor bound.
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                ' Returning here keeps the binary form out of the XML schema reading and the data
                ' loading below.
                Return
            End If
            ' The schema travels as a string under the key "XmlSchema" alongside the row data.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema, the incoming schema is read into a plain DataSet first. A typed
            ' REG_PERSONADataTable is added before the Merge, so the Merge fills that typed table.
            ' Merging straight in would add a plain DataTable, and the cast in InitVars would then
            ' fail.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' This plain set is used only to parse the schema string. Once Merge has carried
                ' its schema into this set, nothing uses it again.
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' When the incoming schema has no table named REG_PERSONA, no typed table is
                ' added. Merge then brings in whatever tables the schema defines as plain tables,
                ' and InitVars leaves the table field Nothing.
                If (Not (ds.Tables("REG_PERSONA")) Is Nothing) Then
                    ' The Friend constructor copies only table-level settings and creates no
                    ' columns. The new typed table starts empty, and the Merge below supplies its
                    ' columns.
                    MyBase.Tables.Add(New REG_PERSONADataTable(ds.Tables("REG_PERSONA")))
                End If
                ' The set-level settings are copied from the incoming schema so the typed set
                ' matches what was serialized.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                ' The locale copied here governs culture-sensitive string comparison and sorting
                ' for every table that does not set its own.
                Me.Locale = ds.Locale
                ' CaseSensitive copied here decides whether string comparisons in searches,
                ' filters and uniqueness checks distinguish letter case, for tables that inherit
                ' it.
                Me.CaseSensitive = ds.CaseSensitive
                ' If the serialized set had constraints switched off, this set has them off too.
                ' The unique rule on ID is then not checked while the rows below are loaded.
                Me.EnforceConstraints = ds.EnforceConstraints
                ' preserveChanges is False and missing columns are added. The columns of the typed
                ' table come from here. The plain set holds schema only at this point, so no rows
                ' arrive with it.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' The typed column fields are bound only after the Merge has created the columns.
                ' Calling InitVars earlier would leave them Nothing.
                Me.InitVars
            Else
                ' With ExcludeSchema the schema string is read straight into this set. No typed
                ' table is substituted first, unlike the branch above.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only after the schema above exists to receive it.
            Me.GetSerializationData(info, context)
            ' The handlers are attached after loading. SchemaChanged reacts only to removals,
            ' which rebind the cached table and column fields.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property REG_PERSONA() As REG_PERSONADataTable
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                ' The cached field is returned as it stands, with no lookup in Tables. It is
                ' Nothing when the set holds no table under that name, for example after the table
                ' has been removed.
                Return Me.tableREG_PERSONA
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                ' The value is read from this class's own field rather than from the base class.
                ' Clone copies this field to the clone.
                Return Me._schemaSerializationMode
            End Get
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Set
                ' Any mode can be stored here. InitClass resets it to IncludeSchema whenever a new
                ' instance is built through the public constructor or InitializeDerivedDataSet.
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                ' The base collection is returned unchanged. The Shadows property adds no
                ' behaviour beyond its attribute, which keeps designers from writing the
                ' collection out.
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Get
                ' Like Tables, this returns the base collection unchanged and only carries the
                ' attribute that hides it from designer serialization.
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' This builds the typed schema when the base class asks a derived set to set itself
            ' up. It is bracketed like the public constructor.
            Me.BeginInit
            ' InitClass adds a new table named REG_PERSONA, so this expects a set that does not
            ' yet hold a table of that name. A duplicate name would make that Add throw.
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            ' The base clone produces a copy of the schema, so the cached table field must be
            ' rebound to the copy's own table. The serialization mode is copied explicitly so the
            ' clone writes the same form.
            Dim cln As REG_PERSONA_OTKREPL1 = CType(MyBase.Clone,REG_PERSONA_OTKREPL1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            ' The base Clone copies structure but no rows. The returned set has the typed table,
            ' its columns, key and length limits, and an empty row collection.
            Return cln
        End Function
        
        ''' <summary>
        ''' The designer does not persist the collections, because InitClass rebuilds the table in
        ''' code on every construction.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning False stops designers from writing code for Tables. At run time the table
            ' therefore comes only from InitClass.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' The same holds for Relations, which InitClass leaves empty.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' The incoming XML is checked for an inline schema to choose between rebuilding the
            ' schema and reading data into the existing one.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset drops the table built by InitClass, so the schema in the XML alone shapes
                ' the new typed table.
                Me.Reset
                ' This plain set receives both the inline schema and the rows before they pass
                ' into the typed set through Merge.
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' This reads schema and rows together from the reader. The Merge below then
                ' carries both into the typed table.
                ds.ReadXml(reader)
                ' As in the serialization constructor, the plain REG_PERSONA table from the XML is
                ' replaced by an empty typed table of the same name, so Merge fills the typed
                ' class. Any other tables in the XML arrive as plain tables.
                If (Not (ds.Tables("REG_PERSONA")) Is Nothing) Then
                    MyBase.Tables.Add(New REG_PERSONADataTable(ds.Tables("REG_PERSONA")))
                End If
                ' The set name, prefix, namespace, locale, case rule and constraint setting are
                ' all taken from the incoming XML. They replace the values this instance held
                ' before the Reset.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Because preserveChanges is False, incoming values take precedence for rows
                ' matched by primary key. The typed table was just added empty, so every incoming
                ' row is added as a new row.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Only this call points the table field and the table's column fields at the table
                ' that Merge has just filled. Skipping it would leave the REG_PERSONA property and
                ' the column properties unusable after an XML read.
                Me.InitVars
            Else
                ' Without an inline schema the data is read into the existing typed table. The
                ' column fields are rebound afterwards in case reading changed the columns.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' The schema is written to memory and read back to turn the DataSet schema into an
            ' XmlSchema object.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' Passing Nothing as the encoding makes the writer emit UTF-8 into the memory stream.
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' The stream is rewound after writing. Otherwise XmlSchema.Read would start at the end
            ' and find no document.
            stream.Position = 0
            ' With no validation handler, XmlSchema.Read throws on a malformed schema rather than
            ' reporting errors through a callback.
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Callers that have just merged, read XML or cloned use this form. It binds the table
        ''' field and then every column field of the typed table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            ' This rebinds both the table field and the table's column fields.
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' The False form is used only by the binary branch of the serialization constructor. The
        ''' plain InitVars and SchemaChanged both pass True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' The cast fails with InvalidCastException if a plain DataTable named REG_PERSONA sits
            ' in Tables. When no such table exists the field becomes Nothing, and the column
            ' binding is skipped.
            Me.tableREG_PERSONA = CType(MyBase.Tables("REG_PERSONA"),REG_PERSONADataTable)
            ' When initTable is False, the table's own InitVars is not called from here.
            If (initTable = true) Then
                If (Not (Me.tableREG_PERSONA) Is Nothing) Then
                    Me.tableREG_PERSONA.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The set name equals the XmlRoot name on the class, so written XML uses the same root
            ' element.
            Me.DataSetName = "REG_PERSONA_OTKREPL1"
            ' An empty prefix makes the set's elements be written without a namespace prefix.
            Me.Prefix = ""
            ' GetTypedDataSetSchema reads this namespace for its wildcard, and GetTypedTableSchema
            ' reads it for a fixed attribute. A change here therefore changes both schema outputs
            ' as well as the written XML.
            Me.Namespace = "http://tempuri.org/REG_PERSONA_OTKREPL1.xsd"
            ' Constraints are enforced, so duplicate IDs and over-long strings are rejected when a
            ' row is added or changed.
            Me.EnforceConstraints = true
            ' The default mode puts the schema in every serialized copy. Switching to
            ' ExcludeSchema means the reader must already know the shape.
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' The table constructor names the table REG_PERSONA and builds all columns, the key
            ' and the length limits before the table joins the set.
            Me.tableREG_PERSONA = New REG_PERSONADataTable()
            ' The table is created here and added once. InitVars later finds it again by the name
            ' "REG_PERSONA" set in its constructor.
            MyBase.Tables.Add(Me.tableREG_PERSONA)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeREG_PERSONA() As Boolean
            ' Returning False stops designers from writing out the REG_PERSONA property, in line
            ' with ShouldSerializeTables.
            Return false
        End Function
        
        ''' <summary>
        ''' Both Tables and Relations raise this event. Add and Refresh actions fall through without
        ''' any effect.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Only removals rebind. After the table is removed, Tables("REG_PERSONA") yields
            ' Nothing, so the REG_PERSONA property stops handing out the detached table.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                ' InitVars looks Tables up by name again. After the typed table has been removed
                ' it finds nothing, so the field becomes Nothing and no column binding is
                ' attempted.
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' A fresh instance is built on every call only to produce the schema. The returned type is
        ''' a sequence of xs:any in the set's namespace, whose elements the added schema describes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Building a full instance runs InitClass, so the schema handed out comes from the
            ' columns, key and limits defined in code. The instance's rows play no part.
            Dim ds As REG_PERSONA_OTKREPL1 = New REG_PERSONA_OTKREPL1()
            ' The complex type only describes a wrapper. Its entire content is the wildcard
            ' sequence assembled below.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' The full schema goes into the caller's set, so the returned complex type can stay a
            ' wildcard.
            xs.Add(ds.GetSchemaSerializable)
            ' The wildcard admits elements from the set's namespace. The schema just added to xs
            ' declares what those elements look like.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ds.Namespace
            ' The sequence holds only this wildcard with its default occurrence counts, so exactly
            ' one element from that namespace is expected inside the wrapper.
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
        
        ''' <summary>
        ''' Typed handlers receive a REG_PERSONARowChangeEvent in place of the plain
        ''' DataRowChangeEventArgs.
        ''' </summary>
        Public Delegate Sub REG_PERSONARowChangeEventHandler(ByVal sender As Object, ByVal e As REG_PERSONARowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class REG_PERSONADataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Each column field is bound by InitClass at construction and rebound by InitVars
            ''' after loading, cloning or merging. It must never be used before one of those runs.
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
            
            ''' <summary>
            ''' CreateInstance and the set's InitClass use this constructor. It produces a table
            ''' with all 33 columns, the primary key on ID and every string length limit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass. Lookups by the name "REG_PERSONA" during
                ' deserialization and in InitVars rely on this exact string.
                Me.TableName = "REG_PERSONA"
                ' BeginInit and EndInit enclose InitClass here too, so column and constraint
                ' settings are applied together when EndInit runs.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Both callers pass a table that a plain DataSet has just read from a schema. The
            ''' typed table built here has no columns and receives them from Merge afterwards.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                ' The name is copied from the source table rather than fixed in code. The set's
                ' InitVars later finds this table by looking up REG_PERSONA.
                Me.TableName = table.TableName
                ' The table must belong to a DataSet, otherwise table.DataSet is Nothing and these
                ' reads throw. Settings equal to the parent set are left unset so the new table
                ' keeps inheriting them from whichever set it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name, so two equal cultures held as different
                ' objects count as the same.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    ' The namespace follows the same rule as the two settings above. A table whose
                    ' namespace equals its set's namespace keeps inheriting it, so a later change
                    ' to the set's namespace carries over to the table.
                    Me.Namespace = table.Namespace
                End If
                ' Unlike the three settings above, the prefix is copied even when it equals the
                ' set's prefix.
                Me.Prefix = table.Prefix
                ' Copying MinimumCapacity keeps the serialized table's preallocation size.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The serializer calls this when it restores a REG_PERSONADataTable from saved data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows, and this binds the typed column
                ' fields to them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' These properties hand callers the DataColumn objects for indexing rows, building
            ''' expressions or reading limits such as MaxLength. Access performs no lookup, only a
            ''' read of the cached field.
            ''' </summary>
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
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them.
                    ' Count can therefore exceed the number of rows a caller sees as live.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Item is the default property, so table(0) returns the first row already cast to
            ''' REG_PERSONARow. A row marked Deleted is still returned at its index.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As REG_PERSONARow
                Get
                    ' An index outside 0 to Count minus 1 throws from Rows rather than returning
                    ' Nothing.
                    Return CType(Me.Rows(index),REG_PERSONARow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base row events. The On overrides below raise them
            ''' after the base events, and only while a handler is attached.
            ''' </summary>
            Public Event REG_PERSONARowChanging As REG_PERSONARowChangeEventHandler
            
            Public Event REG_PERSONARowChanged As REG_PERSONARowChangeEventHandler
            
            Public Event REG_PERSONARowDeleting As REG_PERSONARowChangeEventHandler
            
            Public Event REG_PERSONARowDeleted As REG_PERSONARowChangeEventHandler
            
            ''' <summary>
            ''' The row must have been made by NewREG_PERSONARow on this table and must not have
            ''' been added yet. A row that already belongs to a table makes Rows.Add throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddREG_PERSONARow(ByVal row As REG_PERSONARow)
                ' Adding a row raises the Changing and Changed events with action Add and checks
                ' the row against the unique key on ID.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The value-type parameters cannot carry Nothing. To leave a date or number empty,
            ''' create the row with NewREG_PERSONARow, call the matching SetXNull, then add the row.
            ''' </summary>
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
                ' NewRow returns a detached typed row through NewRowFromBuilder. The next
                ' auto-increment ID has already been drawn at this point.
                Dim rowREG_PERSONARow As REG_PERSONARow = CType(Me.NewRow,REG_PERSONARow)
                ' The first slot is Nothing because ID is read-only and auto-incremented, so the
                ' table fills it with the next counter value. The array order must match the
                ' column order built in InitClass exactly: ID, SS, N_NAPR, and so on to PLAN_LECH.
                ' If a column is inserted or moved there without changing this array, values land
                ' in the wrong columns. A type mismatch then fails, and a same-typed swap (for
                ' example FAM and IM) goes through silently.
                rowREG_PERSONARow.ItemArray = New Object() {Nothing, SS, N_NAPR, DATE_NAPR, N_MZSR, FAM, IM, OT, W, DR, ADRES, SERIA_DOC, N_DOC, C_DOC, VIDAN_DOC, DOC_DATA, MO, SERIA_OMS, N_OMS, KOD_SMO, KOD_MKB, KOD_NOZOLOG, STATUS, STATUS_PRIKAZ, DATE_STATUS, MCOD, PCOD, FED, MUN, RABOTA, OBOSN, STANDART, PLAN_LECH}
                ' The row joins the table only here. A type or length error from the array
                ' assignment above, or a key error from this Add, leaves the table's rows as they
                ' were.
                Me.Rows.Add(rowREG_PERSONARow)
                ' The returned row is attached and stays in the Added state until AcceptChanges
                ' runs.
                Return rowREG_PERSONARow
            End Function
            
            ''' <summary>
            ''' FindByID relies on the primary key that InitClass defines on ID. It searches the key
            ''' index instead of scanning the rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Long) As REG_PERSONARow
                ' The ID is boxed into a one-element key array to match the single-column primary
                ' key. The result is Nothing when no row has that ID.
                Return CType(Me.Rows.Find(New Object() {ID}),REG_PERSONARow)
            End Function
            
            ''' <summary>
            ''' Implementing IEnumerable lets For Each run directly over the table. Each item comes
            ''' back as Object, and a loop variable typed REG_PERSONARow casts it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' The enumerator walks Rows as they stand, so rows marked Deleted are included.
                ' Reading their typed properties throws.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The clone holds its own column objects, and the column fields are rebound to
                ' them. Otherwise they would point at the columns of this table or of a discarded
                ' instance.
                Dim cln As REG_PERSONADataTable = CType(MyBase.Clone,REG_PERSONADataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base Clone and Copy call this, so they return the typed class rather than a
                ' plain DataTable.
                Return New REG_PERSONADataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Columns(name) gives Nothing for a name the current schema lacks. The matching
                ' field then stays Nothing, and that property's getter and setter fail when used.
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
                ' The lookups go by name, so the order of these lines does not matter. The column
                ' order in InitClass is different: it fixes each column's ordinal.
                Me.columnPLAN_LECH = MyBase.Columns("PLAN_LECH")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                ' ID is a Long, giving the auto-increment counter the full 64-bit range.
                Me.columnID = New System.Data.DataColumn("ID", GetType(Long), Nothing, System.Data.MappingType.Element)
                ' The order of the Columns.Add calls fixes the ordinals: ID is 0, SS is 1, N_NAPR
                ' is 2, and so on up to PLAN_LECH at 32, for 33 columns in all. AddREG_PERSONARow
                ' depends on exactly this order.
                MyBase.Columns.Add(Me.columnID)
                Me.columnSS = New System.Data.DataColumn("SS", GetType(String), Nothing, System.Data.MappingType.Element)
                ' Every column uses MappingType.Element, so in XML each value is written as a
                ' child element of its row, never as an attribute.
                MyBase.Columns.Add(Me.columnSS)
                ' N_NAPR is a Long, while the other code columns such as KOD_SMO and STATUS are
                ' Integer. Values passed in must fit those ranges, or the conversion throws.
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
                ' The last argument marks ID as the primary key. Rows.Find in FindByID needs that
                ' key, and without it Find throws instead of searching. With EnforceConstraints
                ' on, adding a second row with an existing ID throws a ConstraintException.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnID}, true))
                ' AutoIncrement keeps the default seed 0 and step 1. The first row added to an
                ' empty table gets ID 0, the next 1, then 2. Deleting row 1 does not reuse that
                ' number.
                Me.columnID.AutoIncrement = true
                ' ID is the only column that refuses DBNull. Every other column keeps the default
                ' AllowDBNull of True, which is why the row class offers IsXNull and SetXNull for
                ' every column except ID.
                Me.columnID.AllowDBNull = false
                ' ReadOnly blocks writes to ID once a row belongs to the table, so the ID property
                ' setter throws for attached rows. New IDs come only from the counter or from data
                ' loaded or merged in.
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
                ' A string longer than MaxLength is rejected with an ArgumentException. For
                ' example, a 15-character SS fails against the limit of 14.
                Me.columnSS.MaxLength = 14
                ' N_MZSR accepts up to 13 characters. A 13-character value passes and a
                ' 14-character one is refused.
                Me.columnN_MZSR.MaxLength = 13
                ' FAM, IM and OT share the same limit of 40 characters.
                Me.columnFAM.MaxLength = 40
                Me.columnIM.MaxLength = 40
                Me.columnOT.MaxLength = 40
                ' W holds at most one character, so "MM" is refused while "M" is accepted.
                Me.columnW.MaxLength = 1
                Me.columnADRES.MaxLength = 255
                ' SERIA_DOC and N_DOC share a limit of 10, and SERIA_OMS below has the same limit.
                Me.columnSERIA_DOC.MaxLength = 10
                Me.columnN_DOC.MaxLength = 10
                ' C_DOC allows two characters. A three-character code throws on assignment.
                Me.columnC_DOC.MaxLength = 2
                Me.columnVIDAN_DOC.MaxLength = 255
                ' MO allows five characters. The numeric and date columns have no length limit.
                Me.columnMO.MaxLength = 5
                Me.columnSERIA_OMS.MaxLength = 10
                ' N_OMS allows 15 characters, five more than SERIA_OMS.
                Me.columnN_OMS.MaxLength = 15
                ' The length limits set here are also written into the schema that
                ' GetSchemaSerializable produces, so readers of that schema see the same maximum
                ' lengths.
                Me.columnKOD_MKB.MaxLength = 20
                ' MCOD shares the 14-character limit of SS.
                Me.columnMCOD.MaxLength = 14
                ' PCOD allows 22 characters, so a 23-character code is refused.
                Me.columnPCOD.MaxLength = 22
                Me.columnRABOTA.MaxLength = 200
                ' OBOSN is the longest text column at 400 characters. ADRES and VIDAN_DOC allow
                ' 255.
                Me.columnOBOSN.MaxLength = 400
                ' Each of the 20 String columns now has a length limit. STANDART allows 12
                ' characters.
                Me.columnSTANDART.MaxLength = 12
            End Sub
            
            ''' <summary>
            ''' NewRow draws the next ID at once, so a row made here and never added still uses up
            ''' that number. The row stays detached until it is passed to the AddREG_PERSONARow
            ''' overload that takes a row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewREG_PERSONARow() As REG_PERSONARow
                Return CType(Me.NewRow,REG_PERSONARow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' This lets NewRow, and the loading and merging code, create REG_PERSONARow
                ' instead of a plain DataRow.
                Return New REG_PERSONARow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it builds row arrays, for example the result
                ' of Select, so those arrays can be cast to REG_PERSONARow arrays.
                Return GetType(REG_PERSONARow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base event fires first, so handlers on the plain RowChanged see the change
                ' before typed handlers. The typed event is raised only when someone has
                ' subscribed.
                MyBase.OnRowChanged(e)
                ' The check reads the hidden field that Visual Basic keeps for the event, which is
                ' Nothing while no handler is attached. No argument object is built in that case.
                If (Not (Me.REG_PERSONARowChangedEvent) Is Nothing) Then
                    ' The cast to REG_PERSONARow holds because NewRowFromBuilder creates only
                    ' typed rows for this table.
                    RaiseEvent REG_PERSONARowChanged(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The Changing and Deleting events fire before the change is applied. An exception
                ' thrown from a handler cancels the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.REG_PERSONARowChangingEvent) Is Nothing) Then
                    ' All four typed events use the same argument class. The Action value, copied
                    ' from the base event, tells handlers which kind of change is under way.
                    RaiseEvent REG_PERSONARowChanging(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row has been marked Deleted, so a handler that reads its
                ' typed properties gets an exception instead of the values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.REG_PERSONARowDeletedEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowDeleted(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Deleting fires before the row is marked Deleted, so a handler can still read the
                ' row's current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.REG_PERSONARowDeletingEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowDeleting(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveREG_PERSONARow(ByVal row As REG_PERSONARow)
                ' Rows.Remove drops the row at once rather than marking it Deleted. The removal
                ' therefore never shows in GetChanges or a diffgram. Call Delete on the row
                ' instead when a deletion must be sent on.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' This table-level schema is used when the typed table itself is serialized to XML on
            ''' its own, outside the set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A full set instance is built only to produce its schema and namespace. The
                ' instance's rows play no part.
                Dim ds As REG_PERSONA_OTKREPL1 = New REG_PERSONA_OTKREPL1()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' This wildcard admits an inline XML Schema before the data, from zero to any
                ' number of times.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue as MaxOccurs is the convention for an unbounded count.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax means elements are checked only against declarations that are available, and
                ' anything else passes.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Exactly one element from the diffgram namespace must follow, which carries the
                ' rows. MaxOccurs keeps its default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                ' The attribute called namespace carries the set's namespace as its fixed value,
                ' so it always matches InitClass.
                attribute1.Name = "namespace"
                ' The fixed attributes name the namespace and table type, so a reader can map the
                ' element back to this typed table.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "REG_PERSONADataTable"
                type.Attributes.Add(attribute2)
                ' The two wildcards define the content in order: any number of inline schemas
                ' first, then the one diffgram element.
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONARow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' This is the row's cached typed table. Every property and every IsXNull and SetXNull
            ''' method reaches its column objects through it.
            ''' </summary>
            Private tableREG_PERSONA As REG_PERSONADataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' The builder is supplied by the table, and it ties the row to that table and its
                ' record storage.
                MyBase.New(rb)
                ' The row caches its typed table once when built. Every property then reads
                ' columns through that table's fields.
                Me.tableREG_PERSONA = CType(Me.Table,REG_PERSONADataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Long
                Get
                    ' ID has no DBNull guard because the column disallows null and
                    ' auto-increments, so every row carries a value.
                    Return CType(Me(Me.tableREG_PERSONA.IDColumn),Long)
                End Get
                Set
                    ' The setter accepts any Long, but the column's ReadOnly flag refuses it once
                    ' the row is in the table. Only a row that has not been added yet accepts a
                    ' new ID here.
                    Me(Me.tableREG_PERSONA.IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SS() As String
                Get
                    Try 
                        ' DBNull cannot be cast to String, and the InvalidCastException is
                        ' rethrown as StrongTypingException. Check IsSSNull before reading a
                        ' column that may be empty. The same pattern guards every nullable column
                        ' below.
                        Return CType(Me(Me.tableREG_PERSONA.SSColumn),String)
                    Catch e As System.InvalidCastException
                        ' The StrongTypingException keeps the InvalidCastException as its inner
                        ' exception. Its message names the column and table that were read.
                        Throw New System.Data.StrongTypingException("The value for column 'SS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The string goes straight to the row. A value longer than 14 characters is
                    ' refused there by the column's MaxLength.
                    Me(Me.tableREG_PERSONA.SSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_NAPR() As Long
                Get
                    Try 
                        ' For Long columns the cast from DBNull fails in the same way, so a row
                        ' with no N_NAPR value throws StrongTypingException here rather than
                        ' returning 0.
                        Return CType(Me(Me.tableREG_PERSONA.N_NAPRColumn),Long)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'N_NAPR' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The parameter is a Long, so this setter cannot clear the column.
                    ' SetN_NAPRNull does that.
                    Me(Me.tableREG_PERSONA.N_NAPRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_NAPR() As Date
                Get
                    Try 
                        ' An empty DATE_NAPR throws rather than yielding a default date, so
                        ' callers check IsDATE_NAPRNull first.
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
                        ' Only InvalidCastException is translated. Reading a property of a row
                        ' marked Deleted throws the row's own exception, which passes through
                        ' unchanged.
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
                        ' Integer columns follow the same pattern. An empty KOD_SMO throws
                        ' StrongTypingException here and is never read as 0.
                        Return CType(Me(Me.tableREG_PERSONA.KOD_SMOColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KOD_SMO' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The parameter is an Integer, matching the column type, so the only way to
                    ' empty KOD_SMO is SetKOD_SMONull.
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
                ' IsNull reads the row's current value. It reports True both after SetSSNull and
                ' for a column that was never given a value, because new rows start with DBNull in
                ' every column except ID.
                Return Me.IsNull(Me.tableREG_PERSONA.SSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSSNull()
                ' The setter sets DBNull rather than Nothing. For the String columns, the typed
                ' setter with Nothing and this method should not be treated as the same.
                Me(Me.tableREG_PERSONA.SSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_NAPRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.N_NAPRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_NAPRNull()
                ' For Long, Date and Integer columns this is the only way to store DBNull, because
                ' their typed setters accept value types only.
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
                ' After SetDRNull, reading DR throws until a Date is assigned again.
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
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONARowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' The event arguments carry the typed row and the action that raised the event.
            ''' Handlers can read the row without casting from DataRow.
            ''' </summary>
            Private eventRow As REG_PERSONARow
            
            ''' <summary>
            ''' The action is stored exactly as the table's On override passed it, taken from the
            ''' base event's Action value.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' The constructor stores both values without checks. The table's On overrides are its
            ''' only callers here, and they always pass the row from the base event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As REG_PERSONARow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As REG_PERSONARow
                Get
                    ' The row is the same object that lives in the table, not a copy, so a handler
                    ' that changes it changes the table's row directly.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
