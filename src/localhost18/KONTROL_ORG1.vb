' Defines a typed DataSet holding one table, KONTROL_ORG, with four string columns, plus nested
' typed table, row and row-change event argument classes. The DataSet owns the table and caches a
' reference to it in tableKONTROL_ORG. The table caches its four DataColumn objects, and each row
' caches its owning table so its properties can index by those columns. Whenever the table
' collection is rebuilt, whether by binary or XML deserialization, cloning or removal of a table,
' InitVars re-points these cached references at the live objects; otherwise the typed accessors
' would read stale or Nothing fields. Schema-provider methods let XML serialization describe the
' DataSet and the table through the schema this class writes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost18
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("KONTROL_ORG1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class KONTROL_ORG1
        Inherits DataSet
        
        ''' <summary>
        ''' Cached typed reference to the table named "KONTROL_ORG" in MyBase.Tables. InitClass sets
        ''' it and InitVars re-reads it. It becomes Nothing if the collection holds no table of that
        ''' name.
        ''' </summary>
        Private tableKONTROL_ORG As KONTROL_ORGDataTable
        
        ''' <summary>
        ''' Backing value for the SchemaSerializationMode override. It starts as IncludeSchema, so a
        ''' new instance writes its schema alongside its data unless a caller changes the mode.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds the schema from scratch: InitClass creates and adds the table between BeginInit
        ''' and EndInit. The handlers are attached before EndInit so any later change to the table
        ''' or relation collections routes through SchemaChanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. Passing False to the base keeps it from building a schema
        ''' itself; this class then builds one according to the serialized format.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            ' Binary format: the base has already restored the tables as their runtime types, so
            ' only the table field is re-read. InitVars(False) skips re-caching columns because
            ' the table's own deserialization constructor does that. The early Return skips the
            ' XML path below.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' XML path: the schema arrives as a string stored under the key "XmlSchema".
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema, the schema is read into a plain DataSet first and the
            ' KONTROL_ORG table is rebuilt from it as the typed class, so later rows are typed.
            ' DataSet-level settings are copied before Merge brings in the columns. With any other
            ' mode, the schema is read straight into this instance.
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("KONTROL_ORG")) Is Nothing) Then
                    ' The copy constructor takes only table-level settings; the columns arrive
                    ' through the Merge below.
                    MyBase.Tables.Add(New KONTROL_ORGDataTable(ds.Tables("KONTROL_ORG")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' MissingSchemaAction.Add lets Merge create the columns missing from the freshly
                ' built typed table, along with any other tables the schema holds.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Re-caches the table and, through InitVars(True), its four columns, which now
                ' exist after Merge.
                Me.InitVars
            Else
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Restores the serialized row data once the schema is in place.
            Me.GetSerializationData(info, context)
            ' Handlers are attached last so the schema rebuild above does not run SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property KONTROL_ORG() As KONTROL_ORGDataTable
            Get
                ' May be Nothing after deserializing a schema that had no KONTROL_ORG table.
                Return Me.tableKONTROL_ORG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to hide it from designer serialization; it returns the
        ''' same collection as the base.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Override the DataSet base calls to build the derived schema. It repeats the same
        ''' InitClass setup as the public constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' InitVars re-reads the table and column references from the clone's own collections so
        ''' its typed accessors do not point at this instance's objects. The serialization mode is
        ''' copied explicitly because it lives in a field of this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataSet
            Dim cln As KONTROL_ORG1 = CType(MyBase.Clone,KONTROL_ORG1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False for tables and relations keeps the designer from serializing these
        ''' collections itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Reads this DataSet from XML along the same lines as the XML branch of the
        ''' deserialization constructor. On the IncludeSchema path, Reset first discards existing
        ''' tables and rows, and the typed table is rebuilt from the incoming schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ds.ReadXml(reader)
                If (Not (ds.Tables("KONTROL_ORG")) Is Nothing) Then
                    MyBase.Tables.Add(New KONTROL_ORGDataTable(ds.Tables("KONTROL_ORG")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' Other modes read into the existing schema without a Reset, then refresh the
                ' cached references.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Writes the current schema to an in-memory stream and parses it back as an XmlSchema. The
        ''' stream must be rewound to position 0, or Read would start at the end and find nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Default overload: re-caches both the table and its columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Looks the table up by name and casts it. A table with that name must be a
        ''' KONTROL_ORGDataTable, which is why the XML paths wrap the schema's table in the typed
        ''' class before adding it. If no such table exists, the field becomes Nothing and the
        ''' column step is skipped.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableKONTROL_ORG = CType(MyBase.Tables("KONTROL_ORG"),KONTROL_ORGDataTable)
            If (initTable = true) Then
                If (Not (Me.tableKONTROL_ORG) Is Nothing) Then
                    Me.tableKONTROL_ORG.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the DataSet name, XML namespace and constraint enforcement, then adds a freshly
        ''' built typed table. It runs inside BeginInit/EndInit from the constructor and from
        ''' InitializeDerivedDataSet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "KONTROL_ORG1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/KONTROL_ORG1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            Me.tableKONTROL_ORG = New KONTROL_ORGDataTable()
            MyBase.Tables.Add(Me.tableKONTROL_ORG)
        End Sub
        
        ''' <summary>
        ''' Returning False keeps designer serialization from writing the table property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeKONTROL_ORG() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Only removals matter, because a removed table can leave the cached field pointing at a
        ''' detached object. InitVars re-reads the field, which becomes Nothing if KONTROL_ORG
        ''' itself was removed. Additions are ignored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Schema provider named in XmlSchemaProviderAttribute. It adds a new instance's schema to
        ''' the set and describes this type as a sequence holding one any-element from that schema's
        ''' namespace, so the DataSet's XML is accepted as content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As KONTROL_ORG1 = New KONTROL_ORG1()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
        
        ''' <summary>
        ''' Signature shared by the table's four typed row events.
        ''' </summary>
        Public Delegate Sub KONTROL_ORGRowChangeEventHandler(ByVal sender As Object, ByVal e As KONTROL_ORGRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class KONTROL_ORGDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' The four column fields are cached by InitClass or InitVars; the row properties index
            ''' through them rather than by column name.
            ''' </summary>
            Private columnKONTR_NAME As DataColumn
            
            Private columnFO_NAME As DataColumn
            
            Private columnKONTR_OGRN As DataColumn
            
            Private columnFO_OGRN As DataColumn
            
            ''' <summary>
            ''' Names the table before InitClass adds the four columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "KONTROL_ORG"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Used when rebuilding from a schema. It copies name, prefix and capacity, but copies
            ''' case sensitivity, locale and namespace only when they differ from the source's
            ''' DataSet. For example, a source table with CaseSensitive True inside a DataSet with
            ''' False keeps True here. Otherwise these values follow this table's own DataSet.
            ''' Columns are not copied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each comparison reads table.DataSet, so the source table must belong to a
                ' DataSet.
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
            ''' Binary deserialization: the base restores columns and rows, then InitVars caches the
            ''' columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KONTR_NAMEColumn() As DataColumn
                Get
                    Return Me.columnKONTR_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FO_NAMEColumn() As DataColumn
                Get
                    Return Me.columnFO_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KONTR_OGRNColumn() As DataColumn
                Get
                    Return Me.columnKONTR_OGRN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FO_OGRNColumn() As DataColumn
                Get
                    Return Me.columnFO_OGRN
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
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
            ''' Casts the row at the given position; an index outside the row collection throws from
            ''' Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As KONTROL_ORGRow
                Get
                    Return CType(Me.Rows(index),KONTROL_ORGRow)
                End Get
            End Property
            
            Public Event KONTROL_ORGRowChanging As KONTROL_ORGRowChangeEventHandler
            
            Public Event KONTROL_ORGRowChanged As KONTROL_ORGRowChangeEventHandler
            
            Public Event KONTROL_ORGRowDeleting As KONTROL_ORGRowChangeEventHandler
            
            Public Event KONTROL_ORGRowDeleted As KONTROL_ORGRowChangeEventHandler
            
            ''' <summary>
            ''' The row must have been created by this table, for example through NewKONTROL_ORGRow;
            ''' Rows.Add rejects a row that belongs to another table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddKONTROL_ORGRow(ByVal row As KONTROL_ORGRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row with values in column order (KONTR_NAME, FO_NAME, KONTR_OGRN, FO_OGRN),
            ''' adds it and returns it. Assigning ItemArray checks each value against its column.
            ''' For example, a 16-character KONTR_OGRN exceeds MaxLength 15 and raises an error
            ''' before the row is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddKONTROL_ORGRow(ByVal KONTR_NAME As String, ByVal FO_NAME As String, ByVal KONTR_OGRN As String, ByVal FO_OGRN As String) As KONTROL_ORGRow
                Dim rowKONTROL_ORGRow As KONTROL_ORGRow = CType(Me.NewRow,KONTROL_ORGRow)
                Dim columnValuesArray() As Object = New Object() {KONTR_NAME, FO_NAME, KONTR_OGRN, FO_OGRN}
                rowKONTROL_ORGRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowKONTROL_ORGRow)
                Return rowKONTROL_ORGRow
            End Function
            
            ''' <summary>
            ''' Enumerates the untyped DataRow objects in Rows; callers cast each one to
            ''' KONTROL_ORGRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance, so the cast holds. InitVars
            ''' then caches the copy's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As KONTROL_ORGDataTable = CType(MyBase.Clone,KONTROL_ORGDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Makes base operations that create a new table of this type, such as Clone, produce
            ''' the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New KONTROL_ORGDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up the columns by name. A column missing from the collection leaves its field
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnKONTR_NAME = MyBase.Columns("KONTR_NAME")
                Me.columnFO_NAME = MyBase.Columns("FO_NAME")
                Me.columnKONTR_OGRN = MyBase.Columns("KONTR_OGRN")
                Me.columnFO_OGRN = MyBase.Columns("FO_OGRN")
            End Sub
            
            ''' <summary>
            ''' Creates the four string columns as XML elements with no expression, then sets length
            ''' limits: 50 characters for the two NAME columns and 15 for the two OGRN columns. No
            ''' column is a key or marked non-nullable, so any value may be DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnKONTR_NAME = New DataColumn("KONTR_NAME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKONTR_NAME)
                Me.columnFO_NAME = New DataColumn("FO_NAME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFO_NAME)
                Me.columnKONTR_OGRN = New DataColumn("KONTR_OGRN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKONTR_OGRN)
                Me.columnFO_OGRN = New DataColumn("FO_OGRN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFO_OGRN)
                Me.columnKONTR_NAME.MaxLength = 50
                Me.columnFO_NAME.MaxLength = 50
                Me.columnKONTR_OGRN.MaxLength = 15
                Me.columnFO_OGRN.MaxLength = 15
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It is not in Rows until it is
            ''' passed to AddKONTROL_ORGRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewKONTROL_ORGRow() As KONTROL_ORGRow
                Return CType(Me.NewRow,KONTROL_ORGRow)
            End Function
            
            ''' <summary>
            ''' Makes NewRow produce KONTROL_ORGRow instances, which lets the casts throughout this
            ''' class succeed. GetRowType reports the same type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New KONTROL_ORGRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(KONTROL_ORGRow)
            End Function
            
            ''' <summary>
            ''' Each of the four overrides runs the base handler first, so the standard DataTable
            ''' event fires before the typed event, which carries the same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent KONTROL_ORGRowChanged(Me, New KONTROL_ORGRowChangeEvent(CType(e.Row,KONTROL_ORGRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent KONTROL_ORGRowChanging(Me, New KONTROL_ORGRowChangeEvent(CType(e.Row,KONTROL_ORGRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent KONTROL_ORGRowDeleted(Me, New KONTROL_ORGRowChangeEvent(CType(e.Row,KONTROL_ORGRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent KONTROL_ORGRowDeleting(Me, New KONTROL_ORGRowChangeEvent(CType(e.Row,KONTROL_ORGRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely instead of marking it
            ''' Deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveKONTROL_ORGRow(ByVal row As KONTROL_ORGRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for the table alone. It adds the full DataSet schema and describes
            ''' the type as any number of elements from the XML Schema namespace, followed by one
            ''' required diffgram element. Fixed attributes name the namespace and the table type.
            ''' Each call builds a new KONTROL_ORG1 to obtain the schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As KONTROL_ORG1 = New KONTROL_ORG1()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema part optional and
                ' unbounded.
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
                attribute2.FixedValue = "KONTROL_ORGDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class KONTROL_ORGRow
            Inherits DataRow
            
            ''' <summary>
            ''' Owning table, cached at construction so each property can reach its column objects.
            ''' </summary>
            Private tableKONTROL_ORG As KONTROL_ORGDataTable
            
            ''' <summary>
            ''' The cast expects the builder to come from a KONTROL_ORGDataTable, which
            ''' NewRowFromBuilder supplies.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableKONTROL_ORG = CType(Me.Table,KONTROL_ORGDataTable)
            End Sub
            
            ''' <summary>
            ''' Reading DBNull fails the cast to String, and the failure is rethrown as
            ''' StrongTypingException, so check IsKONTR_NAMENull first. Setting a string longer than
            ''' 50 characters is rejected by the column's MaxLength.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KONTR_NAME() As String
                Get
                    Try 
                        Return CType(Me(Me.tableKONTROL_ORG.KONTR_NAMEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KONTR_NAME' in table 'KONTROL_ORG' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableKONTROL_ORG.KONTR_NAMEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same DBNull rule as KONTR_NAME; values are limited to 50 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FO_NAME() As String
                Get
                    Try 
                        Return CType(Me(Me.tableKONTROL_ORG.FO_NAMEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FO_NAME' in table 'KONTROL_ORG' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableKONTROL_ORG.FO_NAMEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same DBNull rule; values are limited to 15 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KONTR_OGRN() As String
                Get
                    Try 
                        Return CType(Me(Me.tableKONTROL_ORG.KONTR_OGRNColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KONTR_OGRN' in table 'KONTROL_ORG' is DBNull."& _ 
                                "", e)
                    End Try
                End Get
                Set
                    Me(Me.tableKONTROL_ORG.KONTR_OGRNColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same DBNull rule; values are limited to 15 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FO_OGRN() As String
                Get
                    Try 
                        Return CType(Me(Me.tableKONTROL_ORG.FO_OGRNColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FO_OGRN' in table 'KONTROL_ORG' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableKONTROL_ORG.FO_OGRNColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Is…Null and Set…Null pairs test for and store DBNull, since the typed getters
            ''' cannot return it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKONTR_NAMENull() As Boolean
                Return Me.IsNull(Me.tableKONTROL_ORG.KONTR_NAMEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKONTR_NAMENull()
                Me(Me.tableKONTROL_ORG.KONTR_NAMEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFO_NAMENull() As Boolean
                Return Me.IsNull(Me.tableKONTROL_ORG.FO_NAMEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFO_NAMENull()
                Me(Me.tableKONTROL_ORG.FO_NAMEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKONTR_OGRNNull() As Boolean
                Return Me.IsNull(Me.tableKONTROL_ORG.KONTR_OGRNColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKONTR_OGRNNull()
                Me(Me.tableKONTROL_ORG.KONTR_OGRNColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFO_OGRNNull() As Boolean
                Return Me.IsNull(Me.tableKONTROL_ORG.FO_OGRNColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFO_OGRNNull()
                Me(Me.tableKONTROL_ORG.FO_OGRNColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class KONTROL_ORGRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row and action captured when the event is raised; the row is a reference to the live
            ''' row in the table.
            ''' </summary>
            Private eventRow As KONTROL_ORGRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As KONTROL_ORGRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As KONTROL_ORGRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
    
End Namespace
