' Builds an in-memory container with two related tables, REG_PERSONA and REG_PERSONA_IZM, on top
' of System.Data.DataSet, and gives each table a typed table class, a typed row class and typed
' row-change event data. InitClass creates both tables, their columns, their ID primary keys and a
' relation from REG_PERSONA.ID to REG_PERSONA_IZM.ID_OSNOV. The container and each table keep
' references to these objects in fields. InitVars rebinds those fields by name after the container
' is cloned, deserialized, read from XML or has a table or relation removed. Typed row properties
' read and write cells through the cached column fields. Static schema methods describe the
' container and each table to XmlSerializer.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost7
    
    ''' <summary>
    ''' Typed container that holds the two tables and the relation built by InitClass. The fields
    ''' below only refer to entries that live in the base Tables and Relations collections, so
    ''' anything that replaces those entries must be followed by InitVars. XmlSchemaProvider sends
    ''' XmlSerializer to GetTypedDataSetSchema for the type's schema, and XmlRoot fixes the root
    ''' element name used when the container is serialized as XML. Because the class derives from
    ''' DataSet, all base behaviour applies unchanged, including change tracking, GetChanges,
    ''' WriteXml and Merge.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("REGPERSONA_MCOD1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class REGPERSONA_MCOD1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Reference to the table stored under the name REG_PERSONA in the base Tables collection.
        ''' InitVars sets it to Nothing when no table of that name is present, for example after the
        ''' table is removed or when a deserialized schema lacked it. Code that reads the
        ''' REG_PERSONA property must therefore handle Nothing.
        ''' </summary>
        Private tableREG_PERSONA As REG_PERSONADataTable
        
        ''' <summary>
        ''' Reference to the child table REG_PERSONA_IZM, whose ID_OSNOV column is matched against
        ''' REG_PERSONA.ID by the relation below. InitVars rebinds it by name in the same way as the
        ''' parent field. Any table stored under this name must be a REG_PERSONA_IZMDataTable, or
        ''' the cast in InitVars throws InvalidCastException.
        ''' </summary>
        Private tableREG_PERSONA_IZM As REG_PERSONA_IZMDataTable
        
        ''' <summary>
        ''' Reference to the relation REG_PERSONA_REG_PERSONA_IZM, with parent REG_PERSONA.ID and
        ''' child REG_PERSONA_IZM.ID_OSNOV. InitClass creates it without constraints, so no foreign
        ''' key constraint exists. A child row may hold an ID_OSNOV that matches no parent, and
        ''' removing or deleting a parent does nothing to its children.
        ''' </summary>
        Private relationREG_PERSONA_REG_PERSONA_IZM As System.Data.DataRelation
        
        ''' <summary>
        ''' Backing value of the SchemaSerializationMode property. It starts as IncludeSchema, so
        ''' serialized output carries the schema unless a caller sets ExcludeSchema. Clone copies it
        ''' to the copy. The deserialization paths do not read it; they ask the incoming data which
        ''' mode it was written with.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds an empty, ready-to-use container. BeginInit and EndInit wrap InitClass so the
        ''' name, tables, keys and relation are set up as one initialisation step. The schema-change
        ''' handler is attached to both collections only after InitClass has run, so the tables and
        ''' relation added during construction do not reach SchemaChanged. Any table or relation
        ''' removed later reruns InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            ' One delegate instance serves both the Tables and the Relations collection.
            ' SchemaChanged looks only at the action and not at the sender, so it handles both
            ' collections the same way.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            ' EndInit closes the initialisation opened by BeginInit above. The tables and relation
            ' from InitClass are fully in place when the constructor returns.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor, used when the container is rebuilt from a
        ''' SerializationInfo. It passes False as the last base argument, so the base class does not
        ''' build the schema here; this constructor decides how the schema is restored.
        ''' Binary-format data takes the short branch and returns early. XML-format data first reads
        ''' the stored schema text and then loads the rows with GetSerializationData. Event handlers
        ''' are attached at the end of both branches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            ' Binary branch. InitVars(False) refreshes only the container's table and relation
            ' fields and skips each table's InitVars. A typed table restored through its own
            ' deserialization constructor has already bound its columns there. After the handlers
            ' are attached, Return skips every XML-path step below.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' XML branch. The schema travels as a string under the key XmlSchema in info. It has
            ' to be applied before the rows, because GetSerializationData can only put values into
            ' tables and columns that already exist.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' DetermineSchemaSerializationMode reports the mode recorded with the incoming data,
            ' not this object's own setting. With IncludeSchema, the sent schema is staged in a
            ' scratch set and merged in. Otherwise the schema text is applied to this object
            ' directly.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' A plain DataSet serves as a staging area, so the incoming schema can be examined
                ' table by table before anything is added here. Only the two expected names get
                ' typed wrappers. Any other table in the staged schema still arrives through the
                ' Merge below, as an ordinary DataTable.
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' When the staged schema has a REG_PERSONA table, a typed REG_PERSONADataTable is
                ' added in its place through the Friend copy constructor. That constructor copies
                ' the name and a few settings but no columns, so the new table has no columns
                ' until Merge supplies them. If the name is absent, nothing is added and InitVars
                ' later leaves the field Nothing.
                If (Not (ds.Tables("REG_PERSONA")) Is Nothing) Then
                    MyBase.Tables.Add(New REG_PERSONADataTable(ds.Tables("REG_PERSONA")))
                End If
                ' Same step for the child table. Both wrappers must be in place before Merge, so
                ' that Merge fills these typed objects instead of creating plain tables with the
                ' same names.
                If (Not (ds.Tables("REG_PERSONA_IZM")) Is Nothing) Then
                    MyBase.Tables.Add(New REG_PERSONA_IZMDataTable(ds.Tables("REG_PERSONA_IZM")))
                End If
                ' The staged set's name, prefix, namespace, locale, case sensitivity and
                ' constraint enforcement flag are copied onto this container. The container then
                ' takes the sender's values instead of the ones a freshly built container would
                ' have.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' The staged set holds only schema at this point, so this Merge moves structure
                ' and no rows: columns into the empty typed tables, plus constraints, relations
                ' and any unexpected tables. MissingSchemaAction.Add allows these additions, and
                ' preserveChanges False has no rows to protect. InitVars then binds the table,
                ' column and relation fields to what the merge produced; without it the typed
                ' column properties would return Nothing.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' ExcludeSchema branch: the stored schema string is read straight into this
                ' container through ReadXmlSchema, without staging or merging.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the row data stored in info into the tables prepared above. This must come
            ' after the schema steps, since rows can only be placed into columns that exist.
            Me.GetSerializationData(info, context)
            ' Handlers are attached only after the contents are loaded. From then on, removing a
            ' table or a relation from either collection reruns InitVars.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached parent table. While the fields are current, this is the same object
        ''' as Tables("REG_PERSONA"). It is Nothing if deserialization found no such table or if the
        ''' table was removed. Browsable(False) hides it from property grids. Content visibility
        ''' tells a designer to persist what the table holds rather than the reference itself.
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
        ''' Returns the cached child table. A row added here is linked to a parent only through its
        ''' ID_OSNOV value, set directly or through the row's REG_PERSONARow property. Because the
        ''' relation has no constraint, a value with no matching parent is still accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property REG_PERSONA_IZM() As REG_PERSONA_IZMDataTable
            Get
                Return Me.tableREG_PERSONA_IZM
            End Get
        End Property
        
        ''' <summary>
        ''' Lets callers choose IncludeSchema or ExcludeSchema for this container; the accessors
        ''' only read and write the backing field. Unlike the hidden Tables and Relations
        ''' properties, BrowsableAttribute(True) and Visible serialization let designers show and
        ''' persist this setting.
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
        ''' Shadows the base property only to mark it Hidden for designer serialization, since
        ''' InitClass builds the tables whenever the object is constructed. It returns the base
        ''' collection itself, so a Remove made through it raises CollectionChanged, which
        ''' SchemaChanged turns into an InitVars call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden pass-through to the base relation collection, like Tables. Removing
        ''' REG_PERSONA_REG_PERSONA_IZM through it sets the relation field to Nothing. The row
        ''' helpers that look the relation up by name will then no longer find it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Base-class hook for initialising a derived set. It repeats the constructor's BeginInit,
        ''' InitClass and EndInit sequence, but unlike the public constructor it attaches no
        ''' schema-change handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the schema through the base DataSet.Clone; the copy holds no rows. The result is
        ''' then adjusted before it is returned: InitVars points the copy's table, column and
        ''' relation fields at objects the copy actually owns. The serialization mode is also
        ''' copied, because it is kept in a field of this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            Dim cln As REGPERSONA_MCOD1 = CType(MyBase.Clone,REGPERSONA_MCOD1)
            ' Without this call, the copy's typed properties would not be bound to the tables the
            ' copy actually holds, such as REG_PERSONA, REG_PERSONA_IZM and their columns.
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False stops designer code serialization from writing out the Tables
        ''' collection. The tables are built by InitClass every time the object is constructed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Same reasoning as ShouldSerializeTables: the single relation is created by InitClass, so
        ''' designer serialization skips the Relations collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Reads the container from XML when XmlSerializer handles it through IXmlSerializable. The
        ''' reader tells DetermineSchemaSerializationMode which mode the XML was written in. Both
        ''' branches follow the XML path of the deserialization constructor, except that here schema
        ''' and rows arrive together in one read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' With IncludeSchema, the XML carries its own schema, which replaces the one built at
            ' construction.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset discards the tables, columns and relation built by InitClass, so the
                ' incoming schema replaces them instead of clashing with them. Every cached field
                ' is stale from here until InitVars runs at the end of the branch.
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' ReadXml puts both the inline schema and the rows into the staging set. The typed
                ' wrappers added next start with no columns and receive structure and rows through
                ' Merge.
                ds.ReadXml(reader)
                If (Not (ds.Tables("REG_PERSONA")) Is Nothing) Then
                    MyBase.Tables.Add(New REG_PERSONADataTable(ds.Tables("REG_PERSONA")))
                End If
                If (Not (ds.Tables("REG_PERSONA_IZM")) Is Nothing) Then
                    MyBase.Tables.Add(New REG_PERSONA_IZMDataTable(ds.Tables("REG_PERSONA_IZM")))
                End If
                ' Container-level settings are taken from the staged XML, as in the
                ' deserialization constructor, so the read result keeps the writer's name,
                ' namespace and constraint settings.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Unlike the constructor's staging set, this one also holds rows, so this Merge
                ' copies data as well as structure. preserveChanges False makes no difference
                ' here, because the typed tables were just added empty. InitVars then binds all
                ' cached fields.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' ExcludeSchema branch: the XML carries data only, so it is read into the existing
                ' typed tables. The InitVars call after it brings the cached fields in line with
                ' whatever tables ReadXml left in place.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Returns this container's XSD as an XmlSchema object. It writes the schema into an
        ''' in-memory stream with WriteXmlSchema and parses it back. Both static schema providers
        ''' call this on a newly constructed container, so what they publish is the schema built by
        ''' InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            ' A Nothing encoding makes XmlTextWriter write UTF-8, which the XmlTextReader below
            ' reads back from the same stream without further settings.
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewind before reading. Writing leaves the stream position at the end, and reading
            ' from there would find no content at all.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Full refresh: rebinds the container's fields and also every table's column fields.
        ''' Clone, ReadXmlSerializable, the XML deserialization path and SchemaChanged all call this
        ''' form.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Refreshes the table and relation fields from the base collections by name. The string
        ''' indexers return Nothing for a missing name, so a missing table or relation leaves its
        ''' field Nothing. A table that is present must be of the typed class, or CType throws
        ''' InvalidCastException. Passing False skips each table's own InitVars, for tables whose
        ''' columns are already bound.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableREG_PERSONA = CType(MyBase.Tables("REG_PERSONA"),REG_PERSONADataTable)
            ' The table's InitVars runs only when requested and only when the table exists. A
            ' missing table therefore leaves its field Nothing and does not fail here.
            If (initTable = true) Then
                If (Not (Me.tableREG_PERSONA) Is Nothing) Then
                    Me.tableREG_PERSONA.InitVars
                End If
            End If
            ' The child table is handled the same way, independently of the parent. If REG_PERSONA
            ' is missing, REG_PERSONA_IZM is still bound when present.
            Me.tableREG_PERSONA_IZM = CType(MyBase.Tables("REG_PERSONA_IZM"),REG_PERSONA_IZMDataTable)
            If (initTable = true) Then
                If (Not (Me.tableREG_PERSONA_IZM) Is Nothing) Then
                    Me.tableREG_PERSONA_IZM.InitVars
                End If
            End If
            ' The relation is looked up by the name InitClass gave it. If that relation was
            ' removed or never restored, the field becomes Nothing, and the relation lookups
            ' inside the row classes find nothing either.
            Me.relationREG_PERSONA_REG_PERSONA_IZM = Me.Relations("REG_PERSONA_REG_PERSONA_IZM")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from scratch. It sets the container's name, namespace and settings,
        ''' creates and adds both typed tables with their columns and keys, and then creates the
        ''' relation. The order matters: a DataRelation can only be added once its parent and child
        ''' columns belong to tables in this set. Adding the relation before the tables would make
        ''' Relations.Add throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "REGPERSONA_MCOD1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/REGPERSONA_MCOD1.xsd"
            ' With EnforceConstraints True, the ID primary keys in both tables are checked as rows
            ' are added or edited, so a duplicate ID throws at once rather than being accepted.
            Me.EnforceConstraints = true
            ' The property setter only stores into the backing field. This line just confirms the
            ' field's initial value of IncludeSchema.
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' The parent table is created with its full column set. It must be added to Tables
            ' before the relation below refers to its IDColumn.
            Me.tableREG_PERSONA = New REG_PERSONADataTable()
            MyBase.Tables.Add(Me.tableREG_PERSONA)
            Me.tableREG_PERSONA_IZM = New REG_PERSONA_IZMDataTable()
            MyBase.Tables.Add(Me.tableREG_PERSONA_IZM)
            ' The relation links REG_PERSONA.ID (parent) to REG_PERSONA_IZM.ID_OSNOV (child); both
            ' columns are Long. The last argument, False, turns off createConstraints, so no
            ' unique or foreign key constraint is added. For example, a child row with ID_OSNOV 5
            ' is accepted even when no parent has ID 5, and that row's parent lookup then returns
            ' Nothing.
            Me.relationREG_PERSONA_REG_PERSONA_IZM = New System.Data.DataRelation("REG_PERSONA_REG_PERSONA_IZM", New System.Data.DataColumn() {Me.tableREG_PERSONA.IDColumn}, New System.Data.DataColumn() {Me.tableREG_PERSONA_IZM.ID_OSNOVColumn}, false)
            ' Adding through Me.Relations is the same as adding to the base collection, because
            ' the shadowing property returns MyBase.Relations.
            Me.Relations.Add(Me.relationREG_PERSONA_REG_PERSONA_IZM)
        End Sub
        
        ''' <summary>
        ''' Designer hook: returning False keeps a designer from serializing the REG_PERSONA
        ''' property, whose content is recreated by InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeREG_PERSONA() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Same designer hook for the REG_PERSONA_IZM property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeREG_PERSONA_IZM() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Handler for CollectionChanged on both Tables and Relations. Only the Remove action
        ''' reruns InitVars, which sets the field of a removed table or relation to Nothing. Add and
        ''' Refresh are ignored, so a table later added under one of the two names is not picked up
        ''' until something else calls InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Static schema provider named by XmlSchemaProvider on the container class. It adds the
        ''' full XSD of a newly constructed container to the caller's schema set. It then returns a
        ''' complex type whose content is one xs:any in the container's namespace, so the element
        ''' for this type may hold content declared in that namespace.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As REGPERSONA_MCOD1 = New REGPERSONA_MCOD1()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' Each call builds a fresh container just to produce its schema and adds that schema
            ' to xs.
            xs.Add(ds.GetSchemaSerializable)
            ' MinOccurs and MaxOccurs are left at their default of one, so the sequence expects
            ' exactly one element from the container's namespace.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
        
        ''' <summary>
        ''' Handler signature for the four typed row events of REG_PERSONADataTable. The event data
        ''' carries the row already cast to REG_PERSONARow and the DataRowAction reported by the
        ''' base event.
        ''' </summary>
        Public Delegate Sub REG_PERSONARowChangeEventHandler(ByVal sender As Object, ByVal e As REG_PERSONARowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for the typed row events of REG_PERSONA_IZMDataTable, carrying a
        ''' REG_PERSONA_IZMRow and its DataRowAction.
        ''' </summary>
        Public Delegate Sub REG_PERSONA_IZMRowChangeEventHandler(ByVal sender As Object, ByVal e As REG_PERSONA_IZMRowChangeEvent)
        
        ''' <summary>
        ''' Typed table for REG_PERSONA. InitClass binds the column fields when the table is built
        ''' new; InitVars binds them by name when the table is cloned, deserialized or merged into.
        ''' The typed properties, the row factory, FindByID and the typed events all depend on those
        ''' fields. IEnumerable over Rows allows For Each over the table directly.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class REG_PERSONADataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' One field per column, returned by the matching Column properties and used by
            ''' REG_PERSONARow to address cells. columnID holds the auto-increment primary key.
            ''' After InitVars, any field whose column name is missing from Columns is Nothing.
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
            ''' Public constructor for a standalone table. The table name is set before InitClass,
            ''' and it is the name under which the container's InitVars later finds this table.
            ''' BeginInit and EndInit wrap the creation of the columns, key and length limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "REG_PERSONA"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copy constructor used by the container's XML paths. It always copies the source's
            ''' name, prefix and minimum capacity. Case sensitivity, locale and namespace are copied
            ''' only where the source overrides its own DataSet's value, so values the source
            ''' inherited stay inherited here. No columns are created; Merge supplies them later.
            ''' The source must belong to a DataSet, since its DataSet property is read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which gives the culture name, so two
                ' CultureInfo objects for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor for a table serialized on its own or as part of a
            ''' binary-format container. The base restores columns and rows, and InitVars then binds
            ''' the column fields by name. The container's binary path relies on this when it passes
            ''' False to its own InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column accessors. Each returns the cached DataColumn, so callers can index rows or
            ''' build filters without repeating the string name. The value is whatever InitClass or
            ''' the latest InitVars stored, and may be Nothing after a merge that lacked that
            ''' column.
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
            
            ''' <summary>
            ''' Row count taken from Rows. It includes rows marked Deleted that are still waiting
            ''' for AcceptChanges. It excludes detached rows from NewREG_PERSONARow until they are
            ''' added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default indexer: table(0) returns the first row in collection order, cast to the
            ''' typed row. An index outside 0 to Count - 1 makes the base collection throw
            ''' IndexOutOfRangeException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As REG_PERSONARow
                Get
                    Return CType(Me.Rows(index),REG_PERSONARow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
            ''' events. The overrides further down raise them with the row already cast to
            ''' REG_PERSONARow.
            ''' </summary>
            Public Event REG_PERSONARowChanging As REG_PERSONARowChangeEventHandler
            
            Public Event REG_PERSONARowChanged As REG_PERSONARowChangeEventHandler
            
            Public Event REG_PERSONARowDeleting As REG_PERSONARowChangeEventHandler
            
            Public Event REG_PERSONARowDeleted As REG_PERSONARowChangeEventHandler
            
            ''' <summary>
            ''' Adds a detached row created by this table. Rows.Add throws if the row already
            ''' belongs to a table, or if its ID repeats an existing key while constraints are
            ''' enforced.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddREG_PERSONARow(ByVal row As REG_PERSONARow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The parameters follow column order after
            ''' ID, are packed into an object array, assigned through ItemArray and then added.
            ''' Passing Nothing for a String parameter leaves that cell DBNull, because ItemArray
            ''' skips Nothing entries. The Long, Date and Integer parameters can never be Nothing,
            ''' so their values are always stored; Nothing from VB arrives as zero or the default
            ''' Date.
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
                Dim rowREG_PERSONARow As REG_PERSONARow = CType(Me.NewRow,REG_PERSONARow)
                ' Slot 0 is the ID column. It is left Nothing, which ItemArray treats as keeping
                ' the current value, so the auto-increment number NewRow assigned is kept. With
                ' the default seed 0 and step 1, the first row this table creates gets ID 0, and
                ' the next gets ID 1.
                Dim columnValuesArray() As Object = New Object() {Nothing, SS, N_NAPR, DATE_NAPR, N_MZSR, FAM, IM, OT, W, DR, ADRES, SERIA_DOC, N_DOC, C_DOC, VIDAN_DOC, DOC_DATA, MO, SERIA_OMS, N_OMS, KOD_SMO, KOD_MKB, KOD_NOZOLOG, STATUS, STATUS_PRIKAZ, DATE_STATUS, MCOD, PCOD, FED, MUN, RABOTA, OBOSN, STANDART, PLAN_LECH}
                ' ItemArray checks each value against its column's type and MaxLength. A string
                ' that is too long, such as a two-character W, raises an exception before this
                ' method returns.
                rowREG_PERSONARow.ItemArray = columnValuesArray
                ' Rows.Add raises the changing and changed events with action Add, and then the
                ' typed REG_PERSONARowChanging and REG_PERSONARowChanged events. It also checks
                ' the ID primary key.
                Me.Rows.Add(rowREG_PERSONARow)
                Return rowREG_PERSONARow
            End Function
            
            ''' <summary>
            ''' Looks up a row by primary key through Rows.Find, which uses the key that Constraint1
            ''' defines in InitClass. Returns Nothing when no row has the given ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Long) As REG_PERSONARow
                Return CType(Me.Rows.Find(New Object() {ID}),REG_PERSONARow)
            End Function
            
            ''' <summary>
            ''' Lets For Each run over the table. The enumerator comes from Rows, so items are typed
            ''' as Object; at run time they are REG_PERSONARow, because NewRowFromBuilder creates
            ''' them as that class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' Copies the table's schema through the base Clone, which creates the new object
            ''' through CreateInstance. InitVars then binds the copy's column fields to the columns
            ''' the copy holds, so its typed properties refer to the copy and not to this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As REG_PERSONADataTable = CType(MyBase.Clone,REG_PERSONADataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Factory the base class uses when it needs a new empty table of this kind, for
            ''' example in Clone. Returning the typed class keeps the result castable to
            ''' REG_PERSONADataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New REG_PERSONADataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field by name from the current Columns collection. A missing
            ''' name leaves that field Nothing, and the typed row property using it then fails. Any
            ''' schema merged or read into this table should therefore keep these column names.
            ''' </summary>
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
            
            ''' <summary>
            ''' Creates the 33 columns in a fixed order, which the value array in AddREG_PERSONARow
            ''' depends on. It then makes ID the primary key and puts a MaxLength on every string
            ''' column. MappingType.Element makes WriteXml write each column as a child element of
            ''' the row element.
            ''' </summary>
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
                ' Constraint1 with isPrimaryKey True makes ID the table's primary key, which
                ' Rows.Find and FindByID need. The Unique and AllowDBNull settings below match
                ' what a primary key already requires.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnID}, true))
                ' ID numbers itself. AutoIncrement with the default seed 0 and step 1 hands out 0,
                ' 1, 2 in the order rows are created. ReadOnly blocks changes to the value once
                ' the row is in the table.
                Me.columnID.AutoIncrement = true
                Me.columnID.AllowDBNull = false
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
                ' Length caps on every string column; assigning a longer string throws
                ' ArgumentException. For example, W takes at most one character and C_DOC two,
                ' while OBOSN allows 400. Non-string columns get no cap, because MaxLength applies
                ' only to strings.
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
            
            ''' <summary>
            ''' Returns a new detached row with this table's schema, already cast to the typed
            ''' class. Its ID already holds the next auto-increment value. It does not appear in
            ''' Rows until it is passed to AddREG_PERSONARow or Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewREG_PERSONARow() As REG_PERSONARow
                Return CType(Me.NewRow,REG_PERSONARow)
            End Function
            
            ''' <summary>
            ''' Row factory called by the base NewRow and by loading code whenever this table makes
            ''' a row. Returning REG_PERSONARow is what makes the casts in NewREG_PERSONARow, Item
            ''' and AddREG_PERSONARow succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New REG_PERSONARow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class the row type it uses when allocating row arrays for this table,
            ''' so arrays it returns can be cast to REG_PERSONARow().
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(REG_PERSONARow)
            End Function
            
            ''' <summary>
            ''' Runs the base handler first, so plain RowChanged subscribers see the change before
            ''' typed subscribers. The typed event is raised only when it has subscribers.
            ''' REG_PERSONARowChangedEvent is the hidden delegate field VB creates for the event,
            ''' and checking it avoids building event data that nobody would receive.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.REG_PERSONARowChangedEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowChanged(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Same order for RowChanging, which fires before a change takes effect. An exception
            ''' thrown by either subscriber propagates to the code that made the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.REG_PERSONARowChangingEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowChanging(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted. By then the row's state is Deleted, so a typed
            ''' handler reading current values through the typed properties gets
            ''' DeletedRowInaccessibleException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.REG_PERSONARowDeletedEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowDeleted(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while a handler can still read the row's values through its
            ''' typed properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.REG_PERSONARowDeletingEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowDeleting(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from Rows outright, which differs from calling Delete on it. The row
            ''' becomes detached rather than marked Deleted, so GetChanges will not report it as a
            ''' deletion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveREG_PERSONARow(ByVal row As REG_PERSONARow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Static schema provider used when this table is serialized with XmlSerializer. It
            ''' adds the XSD of a newly constructed container to the caller's set. It returns a
            ''' complex type made of an optional, repeatable xs:any from the XML Schema namespace,
            ''' then one xs:any from the diffgram namespace, plus two fixed attributes naming the
            ''' container's namespace and this table class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As REGPERSONA_MCOD1 = New REGPERSONA_MCOD1()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows the schema part zero or more
                ' times. Decimal.MaxValue is how this object model represents an unbounded count.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The diffgram part is required: MinOccurs is 1 and MaxOccurs keeps its default of
                ' 1, so exactly one such element follows the optional schema content. Lax
                ' processing validates these elements only where a matching declaration is known.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes name the namespace of the table's content and the typed table
                ' class to rebuild. Under FixedValue, any other value for either attribute is
                ' invalid against the returned type.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "REG_PERSONADataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        ''' <summary>
        ''' Typed table for REG_PERSONA_IZM. It carries the same 32 non-ID columns as REG_PERSONA
        ''' plus ID_OSNOV, a Long placed right after ID. The container's relation compares ID_OSNOV
        ''' with REG_PERSONA.ID. Construction, binding, events and schema hooks follow the same
        ''' pattern as REG_PERSONADataTable.
        ''' </summary>
        <System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
         System.Serializable(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONA_IZMDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' This table's own auto-increment primary key, separate from the parent's numbering. A
            ''' child row's ID and its ID_OSNOV need not be equal.
            ''' </summary>
            Private columnID As System.Data.DataColumn
            
            ''' <summary>
            ''' Child column of the relation. It allows DBNull, and a row whose ID_OSNOV is DBNull
            ''' has no parent. No constraint limits its values to existing parent IDs.
            ''' </summary>
            Private columnID_OSNOV As System.Data.DataColumn
            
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
            ''' Builds a standalone REG_PERSONA_IZM table with its 34 columns and ID primary key.
            ''' The container adds it to Tables before creating the relation that uses its ID_OSNOV
            ''' column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "REG_PERSONA_IZM"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Same copy rules as the parent table's copy constructor: name, prefix and capacity
            ''' always, and case sensitivity, locale and namespace only where they differ from the
            ''' source DataSet. Columns are left for Merge.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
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
            
            ''' <summary>
            ''' Deserialization constructor. As in the parent table, InitVars binds the column
            ''' fields once the base has restored the table, which is why the container's binary
            ''' path can skip the per-table InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the relation's child column. The container's InitClass passes it to the
            ''' DataRelation, so it must not be Nothing at that moment; this table's own InitClass
            ''' creates it before the container reads it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ID_OSNOVColumn() As System.Data.DataColumn
                Get
                    Return Me.columnID_OSNOV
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
            
            ''' <summary>
            ''' Same count as Rows.Count. Child rows marked Deleted remain counted until changes are
            ''' accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows in collection order. An index out of range throws from the
            ''' base collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As REG_PERSONA_IZMRow
                Get
                    Return CType(Me.Rows(index),REG_PERSONA_IZMRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed events for child rows, raised by the overrides below after the base events.
            ''' </summary>
            Public Event REG_PERSONA_IZMRowChanging As REG_PERSONA_IZMRowChangeEventHandler
            
            Public Event REG_PERSONA_IZMRowChanged As REG_PERSONA_IZMRowChangeEventHandler
            
            Public Event REG_PERSONA_IZMRowDeleting As REG_PERSONA_IZMRowChangeEventHandler
            
            Public Event REG_PERSONA_IZMRowDeleted As REG_PERSONA_IZMRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a detached child row. Its ID_OSNOV is not checked against the parent table,
            ''' because the relation has no constraint.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddREG_PERSONA_IZMRow(ByVal row As REG_PERSONA_IZMRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates and adds a child row whose ID_OSNOV is taken from the given parent row. The
            ''' parent is read at index 0, its table's first column, which is ID in the schema built
            ''' by InitClass. A Nothing parent causes a NullReferenceException before anything is
            ''' added. The other parameters fill the remaining 32 columns in order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
                ' Array order: slot 0 is Nothing and keeps the generated ID, slot 1 takes the
                ' parent's first column as ID_OSNOV, and the rest follow column order. For a
                ' parent with ID 7, the new row gets ID_OSNOV 7 plus its own ID, which is 0 if it
                ' is the first row this table creates.
                Dim columnValuesArray() As Object = New Object() {Nothing, parentREG_PERSONARowByREG_PERSONA_REG_PERSONA_IZM(0), SS, N_NAPR, DATE_NAPR, N_MZSR, FAM, IM, OT, W, DR, ADRES, SERIA_DOC, N_DOC, C_DOC, VIDAN_DOC, DOC_DATA, MO, SERIA_OMS, N_OMS, KOD_SMO, KOD_MKB, KOD_NOZOLOG, STATUS, STATUS_PRIKAZ, DATE_STATUS, MCOD, PCOD, FED, MUN, RABOTA, OBOSN, STANDART, PLAN_LECH}
                rowREG_PERSONA_IZMRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowREG_PERSONA_IZMRow)
                Return rowREG_PERSONA_IZMRow
            End Function
            
            ''' <summary>
            ''' Primary-key lookup on this table's own ID, not on ID_OSNOV. Returns Nothing when no
            ''' row matches. To list the rows of one parent, use GetREG_PERSONA_IZMRows on that
            ''' parent row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Long) As REG_PERSONA_IZMRow
                Return CType(Me.Rows.Find(New Object() {ID}),REG_PERSONA_IZMRow)
            End Function
            
            ''' <summary>
            ''' For Each support over Rows. At run time the items are REG_PERSONA_IZMRow, since
            ''' NewRowFromBuilder creates them as that class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' Schema copy through the base Clone. InitVars then binds the copy's 34 column fields,
            ''' including ID_OSNOV, to the copy's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As REG_PERSONA_IZMDataTable = CType(MyBase.Clone,REG_PERSONA_IZMDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Returns a new empty typed child table when the base class needs a fresh instance, so
            ''' clones stay castable to REG_PERSONA_IZMDataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New REG_PERSONA_IZMDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the 34 column fields by name, ID_OSNOV included. If a merged schema lacks
            ''' ID_OSNOV, ID_OSNOVColumn returns Nothing, and the ID_OSNOV row property fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            
            ''' <summary>
            ''' Creates the columns in the order AddREG_PERSONA_IZMRow's value array expects, with
            ''' ID_OSNOV second. The key, auto-increment and MaxLength settings that follow match
            ''' the parent table's. ID_OSNOV gets no further setting, so it stays nullable and
            ''' unlimited.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnID = New System.Data.DataColumn("ID", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnID_OSNOV = New System.Data.DataColumn("ID_OSNOV", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID_OSNOV)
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
                ' ID is the primary key here too, numbered from 0 in steps of 1. The constraint
                ' shares the name Constraint1 with the parent's, which works because each table
                ' holds its own constraint collection.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnID}, true))
                Me.columnID.AutoIncrement = true
                Me.columnID.AllowDBNull = false
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
                ' Same string caps as the parent table, so a value that fits a REG_PERSONA cell
                ' also fits the matching cell here.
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
            Public Function NewREG_PERSONA_IZMRow() As REG_PERSONA_IZMRow
                ' Detached typed child row with a new ID and a DBNull ID_OSNOV. It has no parent
                ' until ID_OSNOV or REG_PERSONARow is set.
                Return CType(Me.NewRow,REG_PERSONA_IZMRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Row factory that makes every row this table creates a REG_PERSONA_IZMRow.
                Return New REG_PERSONA_IZMRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Row type the base class uses for row arrays of this table. This is what lets
                ' GetREG_PERSONA_IZMRows on a parent row cast the result of GetChildRows to
                ' REG_PERSONA_IZMRow().
                Return GetType(REG_PERSONA_IZMRow)
            End Function
            
            ''' <summary>
            ''' Typed changed event for child rows, raised after the base event. For a row already
            ''' in the table, it also fires when the REG_PERSONARow property assigns a new parent,
            ''' since that writes ID_OSNOV.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.REG_PERSONA_IZMRowChangedEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONA_IZMRowChanged(Me, New REG_PERSONA_IZMRowChangeEvent(CType(e.Row,REG_PERSONA_IZMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Changing event for child rows, raised after the base RowChanging and only when typed
            ''' subscribers exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.REG_PERSONA_IZMRowChangingEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONA_IZMRowChanging(Me, New REG_PERSONA_IZMRowChangeEvent(CType(e.Row,REG_PERSONA_IZMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after deletion. The row is in the Deleted state by then, so its current values
            ''' can no longer be read through the typed properties.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.REG_PERSONA_IZMRowDeletedEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONA_IZMRowDeleted(Me, New REG_PERSONA_IZMRowChangeEvent(CType(e.Row,REG_PERSONA_IZMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, while ID_OSNOV and the other cells can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.REG_PERSONA_IZMRowDeletingEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONA_IZMRowDeleting(Me, New REG_PERSONA_IZMRowChangeEvent(CType(e.Row,REG_PERSONA_IZMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the child row outright instead of marking it Deleted. The parent row is
            ''' unaffected, since the relation has no constraint.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveREG_PERSONA_IZMRow(ByVal row As REG_PERSONA_IZMRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for the child table, built like the parent table's. The only
            ''' difference is that tableTypeName is fixed to REG_PERSONA_IZMDataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As REGPERSONA_MCOD1 = New REGPERSONA_MCOD1()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "REG_PERSONA_IZMDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        ''' <summary>
        ''' Typed row of REG_PERSONA. Each property reads or writes one cell through the column
        ''' fields of the owning typed table. Nullable columns get an IsNull and SetNull pair.
        ''' Getters throw StrongTypingException rather than returning DBNull.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONARow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Owning table, stored once in the constructor. Every property goes through this
            ''' table's column fields, so if that table's InitVars leaves a field Nothing, the
            ''' matching property fails.
            ''' </summary>
            Private tableREG_PERSONA As REG_PERSONADataTable
            
            ''' <summary>
            ''' Called from the table's NewRowFromBuilder with the builder the base DataTable
            ''' supplies. Table is already set when MyBase.New returns, so the cast yields the typed
            ''' table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableREG_PERSONA = CType(Me.Table,REG_PERSONADataTable)
            End Sub
            
            ''' <summary>
            ''' No Try here, because ID cannot hold DBNull. A detached row accepts the assignment,
            ''' but once the row is in the table the column's ReadOnly flag makes the setter throw
            ''' ReadOnlyException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Long
                Get
                    Return CType(Me(Me.tableREG_PERSONA.IDColumn),Long)
                End Get
                Set
                    Me(Me.tableREG_PERSONA.IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The nullable getters all follow this pattern. For an empty cell the indexer returns
            ''' DBNull.Value, CType to String throws InvalidCastException, and the Catch rethrows it
            ''' as StrongTypingException naming the column and table, with the original as inner
            ''' exception. Call IsSSNull first to avoid the exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.SSColumn),String)
                    Catch e As System.InvalidCastException
                        ' Example: on a fresh row from NewREG_PERSONARow, SS is DBNull because the
                        ' column has no default value, so reading SS ends here with
                        ' StrongTypingException.
                        Throw New System.Data.StrongTypingException("The value for column 'SS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value passes through the base indexer, which checks the 14-character cap
                    ' on SS and raises the row-change events when the row is in the table.
                    Me(Me.tableREG_PERSONA.SSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Long column with the same DBNull guard. VB turns Nothing into 0 for a Long, so
            ''' assigning Nothing stores 0 and not DBNull; use SetN_NAPRNull to empty the cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_NAPR() As Long
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.N_NAPRColumn),Long)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'N_NAPR' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.N_NAPRColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date column. Assigning Nothing from VB gives Date's default value, which is stored
            ''' as an ordinary date; only SetDATE_NAPRNull empties the cell.
            ''' </summary>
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
            
            ''' <summary>
            ''' W is a String column limited to one character by InitClass. Assigning a
            ''' one-character string works, and a longer one throws ArgumentException from the base
            ''' indexer.
            ''' </summary>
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
            
            ''' <summary>
            ''' Integer column. As with the Long and Date columns, zero is a stored value and not an
            ''' empty cell; IsKOD_SMONull separates the two.
            ''' </summary>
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
            
            ''' <summary>
            ''' True when SS holds DBNull. Checking this before reading SS avoids the
            ''' StrongTypingException thrown by the getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.SSColumn)
            End Function
            
            ''' <summary>
            ''' Clears SS by storing System.Convert.DBNull, which is DBNull.Value. Like any
            ''' assignment, this raises the change events when the row is in the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSSNull()
                Me(Me.tableREG_PERSONA.SSColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' For value-typed columns this check is the only way to tell an empty cell from a
            ''' stored zero, because the property cannot return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_NAPRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.N_NAPRColumn)
            End Function
            
            ''' <summary>
            ''' Empties N_NAPR. Afterwards, reading N_NAPR throws until a value is assigned again.
            ''' </summary>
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
            
            ''' <summary>
            ''' Returns this row's child rows: rows of REG_PERSONA_IZM whose ID_OSNOV equals this
            ''' row's ID, found through the relation by name. With no match the result is an empty
            ''' array, not Nothing. The cast works because the child table's GetRowType makes the
            ''' base allocate arrays of REG_PERSONA_IZMRow. If the relation has been removed, the
            ''' lookup yields Nothing and GetChildRows throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function GetREG_PERSONA_IZMRows() As REG_PERSONA_IZMRow()
                Return CType(Me.GetChildRows(Me.Table.ChildRelations("REG_PERSONA_REG_PERSONA_IZM")),REG_PERSONA_IZMRow())
            End Function
        End Class
        
        ''' <summary>
        ''' Typed row of REG_PERSONA_IZM. It has the same typed properties and null helpers as
        ''' REG_PERSONARow, plus ID_OSNOV and a REG_PERSONARow property that reaches the parent
        ''' through the relation.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONA_IZMRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Owning child table, stored in the constructor. Every typed property here addresses
            ''' cells through its column fields.
            ''' </summary>
            Private tableREG_PERSONA_IZM As REG_PERSONA_IZMDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast relies on NewRowFromBuilder of REG_PERSONA_IZMDataTable being the code
                ' that creates this row.
                Me.tableREG_PERSONA_IZM = CType(Me.Table,REG_PERSONA_IZMDataTable)
            End Sub
            
            ''' <summary>
            ''' The child row's own primary key, auto-numbered and read-only once the row is in the
            ''' table. It is unrelated to ID_OSNOV.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Long
                Get
                    Return CType(Me(Me.tableREG_PERSONA_IZM.IDColumn),Long)
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Child key compared with REG_PERSONA.ID. Reading it on a row with no parent link
            ''' throws StrongTypingException, and IsID_OSNOVNull tells the two cases apart. Setting
            ''' it to 12 links the row to the parent whose ID is 12, if such a parent exists.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID_OSNOV() As Long
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.ID_OSNOVColumn),Long)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ID_OSNOV' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Long is accepted, because no foreign key constraint exists; a value
                    ' matching no parent makes the REG_PERSONARow property return Nothing.
                    Me(Me.tableREG_PERSONA_IZM.ID_OSNOVColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.SSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.SSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_NAPR() As Long
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.N_NAPRColumn),Long)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'N_NAPR' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.N_NAPRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_NAPR() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.DATE_NAPRColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DATE_NAPR' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.DATE_NAPRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_MZSR() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.N_MZSRColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'N_MZSR' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.N_MZSRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FAM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.FAMColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FAM' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.FAMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property IM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.IMColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'IM' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.IMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OT() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.OTColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OT' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.OTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property W() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.WColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'W' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.WColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DR() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.DRColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DR' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.DRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ADRES() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.ADRESColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ADRES' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.ADRESColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SERIA_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.SERIA_DOCColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SERIA_DOC' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.SERIA_DOCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.N_DOCColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'N_DOC' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.N_DOCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property C_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.C_DOCColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'C_DOC' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.C_DOCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property VIDAN_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.VIDAN_DOCColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'VIDAN_DOC' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.VIDAN_DOCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DOC_DATA() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.DOC_DATAColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DOC_DATA' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.DOC_DATAColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MO() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.MOColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MO' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.MOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SERIA_OMS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.SERIA_OMSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SERIA_OMS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.SERIA_OMSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_OMS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.N_OMSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'N_OMS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.N_OMSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_SMO() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.KOD_SMOColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KOD_SMO' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.KOD_SMOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_MKB() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.KOD_MKBColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KOD_MKB' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.KOD_MKBColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_NOZOLOG() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.KOD_NOZOLOGColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KOD_NOZOLOG' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.KOD_NOZOLOGColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.STATUSColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'STATUS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.STATUSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS_PRIKAZ() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.STATUS_PRIKAZColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'STATUS_PRIKAZ' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.STATUS_PRIKAZColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_STATUS() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.DATE_STATUSColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'DATE_STATUS' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.DATE_STATUSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.MCODColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MCOD' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.MCODColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.PCODColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PCOD' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.PCODColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FED() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.FEDColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'FED' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.FEDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MUN() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.MUNColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MUN' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.MUNColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RABOTA() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.RABOTAColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'RABOTA' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.RABOTAColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OBOSN() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.OBOSNColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OBOSN' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.OBOSNColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STANDART() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.STANDARTColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'STANDART' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.STANDARTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PLAN_LECH() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA_IZM.PLAN_LECHColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PLAN_LECH' in table 'REG_PERSONA_IZM' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA_IZM.PLAN_LECHColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reaches the parent row through the relation REG_PERSONA_REG_PERSONA_IZM, found by
            ''' name among the table's parent relations. The getter returns Nothing when ID_OSNOV is
            ''' DBNull or matches no parent ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property REG_PERSONARow() As REG_PERSONARow
                Get
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("REG_PERSONA_REG_PERSONA_IZM")),REG_PERSONARow)
                End Get
                Set
                    ' Assigning a parent copies its ID into ID_OSNOV, and assigning Nothing sets
                    ' ID_OSNOV to DBNull. The parent must belong to the REG_PERSONA table of the
                    ' same container, or SetParentRow rejects it.
                    Me.SetParentRow(value, Me.Table.ParentRelations("REG_PERSONA_REG_PERSONA_IZM"))
                End Set
            End Property
            
            ''' <summary>
            ''' True when the row has no parent key. A fresh row from NewREG_PERSONA_IZMRow is in
            ''' this state, since ID_OSNOV has no default.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsID_OSNOVNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.ID_OSNOVColumn)
            End Function
            
            ''' <summary>
            ''' Unlinks the row from its parent by clearing ID_OSNOV, with the same effect as
            ''' assigning Nothing to REG_PERSONARow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetID_OSNOVNull()
                Me(Me.tableREG_PERSONA_IZM.ID_OSNOVColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.SSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSSNull()
                Me(Me.tableREG_PERSONA_IZM.SSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_NAPRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.N_NAPRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_NAPRNull()
                Me(Me.tableREG_PERSONA_IZM.N_NAPRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_NAPRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.DATE_NAPRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_NAPRNull()
                Me(Me.tableREG_PERSONA_IZM.DATE_NAPRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_MZSRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.N_MZSRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_MZSRNull()
                Me(Me.tableREG_PERSONA_IZM.N_MZSRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFAMNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.FAMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFAMNull()
                Me(Me.tableREG_PERSONA_IZM.FAMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsIMNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.IMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIMNull()
                Me(Me.tableREG_PERSONA_IZM.IMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOTNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.OTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOTNull()
                Me(Me.tableREG_PERSONA_IZM.OTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.WColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWNull()
                Me(Me.tableREG_PERSONA_IZM.WColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.DRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDRNull()
                Me(Me.tableREG_PERSONA_IZM.DRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsADRESNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.ADRESColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetADRESNull()
                Me(Me.tableREG_PERSONA_IZM.ADRESColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSERIA_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.SERIA_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSERIA_DOCNull()
                Me(Me.tableREG_PERSONA_IZM.SERIA_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.N_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_DOCNull()
                Me(Me.tableREG_PERSONA_IZM.N_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsC_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.C_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetC_DOCNull()
                Me(Me.tableREG_PERSONA_IZM.C_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsVIDAN_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.VIDAN_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetVIDAN_DOCNull()
                Me(Me.tableREG_PERSONA_IZM.VIDAN_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDOC_DATANull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.DOC_DATAColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDOC_DATANull()
                Me(Me.tableREG_PERSONA_IZM.DOC_DATAColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMONull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.MOColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMONull()
                Me(Me.tableREG_PERSONA_IZM.MOColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSERIA_OMSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.SERIA_OMSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSERIA_OMSNull()
                Me(Me.tableREG_PERSONA_IZM.SERIA_OMSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_OMSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.N_OMSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_OMSNull()
                Me(Me.tableREG_PERSONA_IZM.N_OMSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_SMONull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.KOD_SMOColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_SMONull()
                Me(Me.tableREG_PERSONA_IZM.KOD_SMOColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_MKBNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.KOD_MKBColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_MKBNull()
                Me(Me.tableREG_PERSONA_IZM.KOD_MKBColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_NOZOLOGNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.KOD_NOZOLOGColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_NOZOLOGNull()
                Me(Me.tableREG_PERSONA_IZM.KOD_NOZOLOGColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.STATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUSNull()
                Me(Me.tableREG_PERSONA_IZM.STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUS_PRIKAZNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.STATUS_PRIKAZColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUS_PRIKAZNull()
                Me(Me.tableREG_PERSONA_IZM.STATUS_PRIKAZColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_STATUSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.DATE_STATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_STATUSNull()
                Me(Me.tableREG_PERSONA_IZM.DATE_STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMCODNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.MCODColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMCODNull()
                Me(Me.tableREG_PERSONA_IZM.MCODColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPCODNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.PCODColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPCODNull()
                Me(Me.tableREG_PERSONA_IZM.PCODColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFEDNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.FEDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFEDNull()
                Me(Me.tableREG_PERSONA_IZM.FEDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMUNNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.MUNColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMUNNull()
                Me(Me.tableREG_PERSONA_IZM.MUNColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsRABOTANull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.RABOTAColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRABOTANull()
                Me(Me.tableREG_PERSONA_IZM.RABOTAColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOBOSNNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.OBOSNColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOBOSNNull()
                Me(Me.tableREG_PERSONA_IZM.OBOSNColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTANDARTNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.STANDARTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTANDARTNull()
                Me(Me.tableREG_PERSONA_IZM.STANDARTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPLAN_LECHNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA_IZM.PLAN_LECHColumn)
            End Function
            
            ''' <summary>
            ''' Clears PLAN_LECH; zero would instead be kept as a stored value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPLAN_LECHNull()
                Me(Me.tableREG_PERSONA_IZM.PLAN_LECHColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        ''' <summary>
        ''' Event data for the typed events of REG_PERSONADataTable: the changed row, already cast,
        ''' and the DataRowAction from the base event. For example, Add when a row is added, Change
        ''' for an edit and Delete for a deletion.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONARowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As REG_PERSONARow
            
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both values as given. The table's overrides create a new instance for each
            ''' event they raise.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As REG_PERSONARow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The row the event refers to. After a deletion it is in the Deleted state, and its
            ''' typed value properties are unavailable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As REG_PERSONARow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The action reported by the base DataTable event, passed through unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Same carrier for the events of REG_PERSONA_IZMDataTable. Action may also be Commit or
        ''' Rollback when AcceptChanges or RejectChanges raises the change events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONA_IZMRowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As REG_PERSONA_IZMRow
            
            Private eventAction As System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the typed child row and its action. Each event raised by the table gets its
            ''' own instance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As REG_PERSONA_IZMRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The child row concerned, already typed, so a handler can read ID_OSNOV or
            ''' REG_PERSONARow directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As REG_PERSONA_IZMRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The base DataRowAction for this child-row event, passed through unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
