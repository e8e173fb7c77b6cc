Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost16
    
    ''' <summary>
    ''' Typed DataSet holding one table, STATUS_HISTORY, with four columns. The tableSTATUS_HISTORY
    ''' field caches that table and must be rebound through InitVars whenever the table set is
    ''' rebuilt: after deserialization, cloning, reading XML or removing a table. XmlSchemaProvider
    ''' points XmlSerializer at GetTypedDataSetSchema to describe this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("STATUS_HISTORY1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class STATUS_HISTORY1
        Inherits DataSet
        
        ''' <summary>
        ''' Typed reference to the single table. InitClass sets it at construction, and InitVars
        ''' resets it later by looking the table up by name, so it is Nothing while no table named
        ''' STATUS_HISTORY is present.
        ''' </summary>
        Private tableSTATUS_HISTORY As STATUS_HISTORYDataTable
        
        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema,
        ''' and InitClass assigns the same value again.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds the fixed schema between BeginInit and EndInit, then hooks SchemaChanged to both
        ''' the table and relation collections so that later removals rebind the cached table field.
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
        ''' Passing false tells the base DataSet not to build the schema, so this constructor
        ''' restores it along one of three paths. In binary format the base has already restored the
        ''' tables. With IncludeSchema a scratch DataSet reads the schema text and is merged in.
        ''' Otherwise the schema text is read straight into this instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            ' Binary path: InitVars(false) skips the table's own InitVars because the table's
            ' serialization constructor already runs it.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema arrives as XSD text stored under the key XmlSchema. GetValue throws a
            ' SerializationException if the key is absent.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' The typed table copies only naming, locale and capacity settings from the
                ' scratch table. Its columns arrive through the Merge below, where
                ' MissingSchemaAction.Add creates them.
                If (Not (ds.Tables("STATUS_HISTORY")) Is Nothing) Then
                    MyBase.Tables.Add(New STATUS_HISTORYDataTable(ds.Tables("STATUS_HISTORY")))
                End If
                ' InitClass never runs on this path, so dataset-level settings come from the
                ' schema text. A schema written with a different name or namespace keeps it.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge must come before InitVars: InitVars binds the table field and the column
                ' fields by name, and the columns exist only once Merge has added them.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' ExcludeSchema path: the schema text is read directly into this instance rather
                ' than through a scratch DataSet.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is restored only after the schema is in place, since the serialized rows
            ' are loaded into the tables built above.
            Me.GetSerializationData(info, context)
            ' As in the default constructor, from here on any removal from Tables or Relations
            ' makes SchemaChanged rebind the cached table field.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached field instead of looking the table up by name. It is Nothing if the
        ''' table has been removed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property STATUS_HISTORY() As STATUS_HISTORYDataTable
            Get
                Return Me.tableSTATUS_HISTORY
            End Get
        End Property
        
        ''' <summary>
        ''' Overridden so that the mode lives in this class's own field. Clone copies the value to
        ''' the clone explicitly.
        ''' </summary>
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
        ''' Shadowed to hide the collection from designer serialization; it still returns the same
        ''' base collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' Shadowed for the same reason as Tables; it still returns the base relation collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Hook the base DataSet calls to let a derived instance build its schema. It reuses
        ''' InitClass, so the result matches the default constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base Clone copies the schema into a new STATUS_HISTORY1 without rows. InitVars then
        ''' points the clone's cached fields at the clone's own tables rather than at this
        ''' instance's tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataSet
            Dim cln As STATUS_HISTORY1 = CType(MyBase.Clone,STATUS_HISTORY1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' False keeps the designer from persisting the Tables collection; InitClass rebuilds it
        ''' instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' False keeps the designer from persisting relations; this schema defines none in
        ''' InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' With IncludeSchema, Reset first discards the table built by the constructor, and its
        ''' removal makes SchemaChanged set the cached field to Nothing. The XML, schema and data
        ''' together, then loads into a scratch DataSet, whose table is recreated as a typed table
        ''' and merged in. Otherwise the XML is read into the existing fixed schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ds.ReadXml(reader)
                If (Not (ds.Tables("STATUS_HISTORY")) Is Nothing) Then
                    MyBase.Tables.Add(New STATUS_HISTORYDataTable(ds.Tables("STATUS_HISTORY")))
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
                ' Reads rows into the schema InitClass already built; InitVars afterwards rebinds
                ' the fields.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Round-trips the schema through memory. WriteXmlSchema writes XSD into the stream, and
        ''' Position is reset to 0 so that XmlSchema.Read starts at the beginning rather than at the
        ''' end of the stream. A Nothing encoding makes the writer use UTF-8.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Default rebinding, which also refreshes the table's column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Looks up the table named STATUS_HISTORY. The CType throws InvalidCastException if a
        ''' plain DataTable with that name is present. initTable is false only in the binary
        ''' deserialization path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' When no table with that name exists, the field becomes Nothing and the column
            ' rebinding below is skipped.
            Me.tableSTATUS_HISTORY = CType(MyBase.Tables("STATUS_HISTORY"),STATUS_HISTORYDataTable)
            If (initTable = true) Then
                If (Not (Me.tableSTATUS_HISTORY) Is Nothing) Then
                    Me.tableSTATUS_HISTORY.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Defines the fixed schema: name, namespace, constraint enforcement and serialization
        ''' mode. It then creates and adds the one typed table. Both callers run it between
        ''' BeginInit and EndInit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "STATUS_HISTORY1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/STATUS_HISTORY1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableSTATUS_HISTORY = New STATUS_HISTORYDataTable()
            MyBase.Tables.Add(Me.tableSTATUS_HISTORY)
        End Sub
        
        ''' <summary>
        ''' Found by name through the ShouldSerialize convention. False keeps the designer from
        ''' persisting the STATUS_HISTORY property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeSTATUS_HISTORY() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Only removals matter here. After a table or relation is removed, InitVars looks
        ''' STATUS_HISTORY up again, so the field becomes Nothing instead of holding a table that
        ''' has left the set. Additions are ignored; the code paths that add tables call InitVars
        ''' themselves.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' The XmlSchemaProvider attribute on the class names this method. It builds a throwaway
        ''' instance to add its XSD to xs. The element is then described as a sequence holding one
        ''' wildcard in the dataset's namespace, with default processing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As STATUS_HISTORY1 = New STATUS_HISTORY1()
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
        ''' Handler signature shared by the four typed row events the table raises.
        ''' </summary>
        Public Delegate Sub STATUS_HISTORYRowChangeEventHandler(ByVal sender As Object, ByVal e As STATUS_HISTORYRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class STATUS_HISTORYDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column references used by every row accessor. InitClass sets them when the table
            ''' builds its own schema; InitVars sets them when the columns come from
            ''' deserialization, Merge or Clone. They must be bound before any typed row property is
            ''' read.
            ''' </summary>
            Private columnID As DataColumn
            
            Private columnID_PACIENT As DataColumn
            
            Private columnSTATUS_H As DataColumn
            
            Private columnDATE_STATUS_H As DataColumn
            
            ''' <summary>
            ''' Sets the fixed table name, then builds the four columns and the key constraint.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "STATUS_HISTORY"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies name, prefix and capacity from table. Case sensitivity, locale and namespace
            ''' are copied only when the source overrides its DataSet's values, so inherited
            ''' settings follow whichever DataSet this table joins. Locales are compared by their
            ''' name strings. No columns are created here. table must belong to a DataSet because
            ''' table.DataSet is dereferenced.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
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
            ''' The base restores columns and rows, and InitVars then binds the column fields by
            ''' name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IDColumn() As DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ID_PACIENTColumn() As DataColumn
                Get
                    Return Me.columnID_PACIENT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUS_HColumn() As DataColumn
                Get
                    Return Me.columnSTATUS_H
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_STATUS_HColumn() As DataColumn
                Get
                    Return Me.columnDATE_STATUS_H
                End Get
            End Property
            
            ''' <summary>
            ''' Same value as Rows.Count; Browsable(false) hides it from property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer; an index outside 0 to Count-1 makes the Rows collection throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As STATUS_HISTORYRow
                Get
                    Return CType(Me.Rows(index),STATUS_HISTORYRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised by the OnRow overrides below after
            ''' the base event has fired.
            ''' </summary>
            Public Event STATUS_HISTORYRowChanging As STATUS_HISTORYRowChangeEventHandler
            
            Public Event STATUS_HISTORYRowChanged As STATUS_HISTORYRowChangeEventHandler
            
            Public Event STATUS_HISTORYRowDeleting As STATUS_HISTORYRowChangeEventHandler
            
            Public Event STATUS_HISTORYRowDeleted As STATUS_HISTORYRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be a detached row created by this table, for example through
            ''' NewSTATUS_HISTORYRow. Adding it checks the unique key on ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddSTATUS_HISTORYRow(ByVal row As STATUS_HISTORYRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned by position in the column order InitClass uses: ID, ID_PACIENT,
            ''' STATUS_H, DATE_STATUS_H. For example, (5, 12, 2, d) gives a row with ID 5 and
            ''' ID_PACIENT 12. A second row with ID 5 then fails with ConstraintException while
            ''' constraints are enforced.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddSTATUS_HISTORYRow(ByVal ID As Integer, ByVal ID_PACIENT As Integer, ByVal STATUS_H As Integer, ByVal DATE_STATUS_H As Date) As STATUS_HISTORYRow
                Dim rowSTATUS_HISTORYRow As STATUS_HISTORYRow = CType(Me.NewRow,STATUS_HISTORYRow)
                Dim columnValuesArray() As Object = New Object() {ID, ID_PACIENT, STATUS_H, DATE_STATUS_H}
                rowSTATUS_HISTORYRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowSTATUS_HISTORYRow)
                Return rowSTATUS_HISTORYRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works because Constraint1 registers ID as the primary key. The method
            ''' returns Nothing when no row has that ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Integer) As STATUS_HISTORYRow
                Return CType(Me.Rows.Find(New Object() {ID}),STATUS_HISTORYRow)
            End Function
            
            ''' <summary>
            ''' Enumerates Rows, so For Each yields each row as Object that can be cast to
            ''' STATUS_HISTORYRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base Clone copies columns but not these cached fields, so InitVars binds them to
            ''' the clone's own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As STATUS_HISTORYDataTable = CType(MyBase.Clone,STATUS_HISTORYDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Makes base operations that need a fresh table of this type, such as Clone, create
            ''' the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New STATUS_HISTORYDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the fields by column name. A column that is missing leaves its field Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnID = MyBase.Columns("ID")
                Me.columnID_PACIENT = MyBase.Columns("ID_PACIENT")
                Me.columnSTATUS_H = MyBase.Columns("STATUS_H")
                Me.columnDATE_STATUS_H = MyBase.Columns("DATE_STATUS_H")
            End Sub
            
            ''' <summary>
            ''' The true argument makes Constraint1 the table's primary key, which FindByID relies
            ''' on. ID is also marked non-null and unique.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnID = New DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnID_PACIENT = New DataColumn("ID_PACIENT", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID_PACIENT)
                Me.columnSTATUS_H = New DataColumn("STATUS_H", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS_H)
                Me.columnDATE_STATUS_H = New DataColumn("DATE_STATUS_H", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_STATUS_H)
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
                Me.columnID.AllowDBNull = false
                Me.columnID.Unique = true
            End Sub
            
            ''' <summary>
            ''' The new row is detached and joins the table only through AddSTATUS_HISTORYRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewSTATUS_HISTORYRow() As STATUS_HISTORYRow
                Return CType(Me.NewRow,STATUS_HISTORYRow)
            End Function
            
            ''' <summary>
            ''' Makes NewRow produce STATUS_HISTORYRow instances, which is what lets the CType casts
            ''' to the typed row succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New STATUS_HISTORYRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it creates, matching NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(STATUS_HISTORYRow)
            End Function
            
            ''' <summary>
            ''' Checking the event's hidden backing field first means no argument object is built
            ''' when nobody is listening. The three overrides below follow the same pattern.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.STATUS_HISTORYRowChangedEvent) Is Nothing) Then
                    RaiseEvent STATUS_HISTORYRowChanged(Me, New STATUS_HISTORYRowChangeEvent(CType(e.Row,STATUS_HISTORYRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.STATUS_HISTORYRowChangingEvent) Is Nothing) Then
                    RaiseEvent STATUS_HISTORYRowChanging(Me, New STATUS_HISTORYRowChangeEvent(CType(e.Row,STATUS_HISTORYRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.STATUS_HISTORYRowDeletedEvent) Is Nothing) Then
                    RaiseEvent STATUS_HISTORYRowDeleted(Me, New STATUS_HISTORYRowChangeEvent(CType(e.Row,STATUS_HISTORYRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.STATUS_HISTORYRowDeletingEvent) Is Nothing) Then
                    RaiseEvent STATUS_HISTORYRowDeleting(Me, New STATUS_HISTORYRowChangeEvent(CType(e.Row,STATUS_HISTORYRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection at once, unlike Delete, which only
            ''' marks it as deleted until changes are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveSTATUS_HISTORYRow(ByVal row As STATUS_HISTORYRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Describes the table's XML content as a sequence of two wildcards. The first is any
            ''' number of elements in the XML Schema namespace, processed laxly, which covers an
            ''' inline schema. The second is exactly one DiffGram element carrying the rows. Fixed
            ''' attributes record the dataset's namespace and the table class name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As STATUS_HISTORY1 = New STATUS_HISTORY1()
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
                attribute2.FixedValue = "STATUS_HISTORYDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class STATUS_HISTORYRow
            Inherits DataRow
            
            ''' <summary>
            ''' Owning table, cast once at construction so that the accessors reach the column
            ''' objects without recasting Table.
            ''' </summary>
            Private tableSTATUS_HISTORY As STATUS_HISTORYDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableSTATUS_HISTORY = CType(Me.Table,STATUS_HISTORYDataTable)
            End Sub
            
            ''' <summary>
            ''' No DBNull wrapping here, because InitClass declares ID non-null. The other getters
            ''' convert a failed cast on DBNull into StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Integer
                Get
                    Return CType(Me(Me.tableSTATUS_HISTORY.IDColumn),Integer)
                End Get
                Set
                    Me(Me.tableSTATUS_HISTORY.IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading DBNull makes the Integer cast throw InvalidCastException, which is rethrown
            ''' as StrongTypingException. Check IsID_PACIENTNull before reading.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID_PACIENT() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSTATUS_HISTORY.ID_PACIENTColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ID_PACIENT' in table 'STATUS_HISTORY' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSTATUS_HISTORY.ID_PACIENTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same DBNull handling as ID_PACIENT; check IsSTATUS_HNull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS_H() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableSTATUS_HISTORY.STATUS_HColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'STATUS_H' in table 'STATUS_HISTORY' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSTATUS_HISTORY.STATUS_HColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same DBNull handling, here with a Date cast; check IsDATE_STATUS_HNull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_STATUS_H() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableSTATUS_HISTORY.DATE_STATUS_HColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_STATUS_H' in table 'STATUS_HISTORY' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSTATUS_HISTORY.DATE_STATUS_HColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when the cell holds DBNull, which the typed ID_PACIENT getter cannot return.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsID_PACIENTNull() As Boolean
                Return Me.IsNull(Me.tableSTATUS_HISTORY.ID_PACIENTColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull directly, since the Integer property cannot hold a null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetID_PACIENTNull()
                Me(Me.tableSTATUS_HISTORY.ID_PACIENTColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for STATUS_H, used before reading the typed property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUS_HNull() As Boolean
                Return Me.IsNull(Me.tableSTATUS_HISTORY.STATUS_HColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull, since the Integer property cannot represent it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUS_HNull()
                Me(Me.tableSTATUS_HISTORY.STATUS_HColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for DATE_STATUS_H, used before reading the typed property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_STATUS_HNull() As Boolean
                Return Me.IsNull(Me.tableSTATUS_HISTORY.DATE_STATUS_HColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull, since the Date property cannot represent it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_STATUS_HNull()
                Me(Me.tableSTATUS_HISTORY.DATE_STATUS_HColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class STATUS_HISTORYRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row and action captured when a typed row event is raised, passed on to handlers
            ''' unchanged.
            ''' </summary>
            Private eventRow As STATUS_HISTORYRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As STATUS_HISTORYRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As STATUS_HISTORYRow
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub STATUS_HISTORY_GETCompletedEventHandler(ByVal sender As Object, ByVal e As STATUS_HISTORY_GETCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class STATUS_HISTORY_GETCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values of the completed call; element 0 holds the dataset.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' RaiseExceptionIfNecessary throws first if the call failed or was cancelled, so results
        ''' is read only after a successful call.
        ''' </summary>
        Public ReadOnly Property Result() As STATUS_HISTORY1
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),STATUS_HISTORY1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub STATUS_HISTORY_UPCompletedEventHandler(ByVal sender As Object, ByVal e As STATUS_HISTORY_UPCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class STATUS_HISTORY_UPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values of the completed call; element 0 holds the dataset.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same as the other Result: exceptions or cancellation surface before results is touched.
        ''' </summary>
        Public ReadOnly Property Result() As STATUS_HISTORY1
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),STATUS_HISTORY1)
            End Get
        End Property
    End Class
End Namespace
