' Defines a typed in-memory dataset built around one table, NOZOLOG, with an integer ID column and
' two string columns limited to 1 and 40 characters, together with its typed row and row-event
' classes and the completion arguments for an asynchronous call that returns such a dataset. A new
' dataset builds its schema through InitClass. A deserialized one rebuilds it either from an
' embedded XML schema or from binary data. In every case InitVars then re-binds the cached table
' and column fields by name to whatever is actually in the Tables and Columns collections. Row
' properties read through those cached columns, so they depend on InitVars having run after any
' schema change.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost6
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("NOZOLOG1"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class NOZOLOG1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Cached typed reference to the table named NOZOLOG. InitVars re-reads it by name, so it
        ''' becomes Nothing if that table is removed or was absent from a deserialized schema.
        ''' </summary>
        Private tableNOZOLOG As NOZOLOGDataTable
        
        ''' <summary>
        ''' Backing value for the overridden SchemaSerializationMode. It starts as IncludeSchema,
        ''' and InitClass assigns the same value again.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket InitClass so the fixed schema is set up as one
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            ' From here on, any removal from Tables or Relations calls SchemaChanged, which
            ' re-binds the cached fields so they never point at a table that has left the dataset.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Passing False for constructSchema stops the base from building the schema itself, so
            ' this constructor must restore it below, by one of two paths.
            MyBase.New(info, context, false)
            ' Binary path: the base has already restored the tables, and each NOZOLOGDataTable's
            ' own serialization constructor binds its columns. That is why only the table field is
            ' re-read here, with InitVars(False).
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' XML path: the schema travels as text under the "XmlSchema" key, and the rows are
            ' loaded separately by GetSerializationData afterwards.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema, the schema is parsed into a plain DataSet first so the NOZOLOG
            ' table can be recreated as the typed class. With ExcludeSchema, the text is read
            ' straight into this instance.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("NOZOLOG")) Is Nothing) Then
                    ' The copy constructor creates the typed table with a name and properties but
                    ' no columns. The Merge call below adds the columns to it, matching the table
                    ' by name.
                    MyBase.Tables.Add(New NOZOLOGDataTable(ds.Tables("NOZOLOG")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges False and MissingSchemaAction.Add copies the
                ' remaining schema into this dataset: the NOZOLOG columns and any other tables in
                ' the parsed schema.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Now that columns exist, InitVars() binds both the table field and the table's
                ' column fields. Without this call the row accessors would read through Nothing
                ' columns.
                Me.InitVars
            Else
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is read only after the schema is in place, so values land in the columns
            ' just built.
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property NOZOLOG() As NOZOLOGDataTable
            Get
                ' Can return Nothing after deserialization when the incoming schema held no table
                ' named NOZOLOG.
                Return Me.tableNOZOLOG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
            Get
                ' Clone copies this value explicitly, because the base clone is not relied on to
                ' carry it over.
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed with Hidden visibility so designer serialization skips the collection. Callers
        ''' still get the base Tables unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' Rebuilds the same fixed schema as the public constructor, but without attaching the
            ' SchemaChanged handlers.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            ' The base clone returns a new NOZOLOG1 carrying a copy of the schema. Its cached
            ' fields must then be re-bound to its own tables, or they would stay Nothing.
            Dim cln As NOZOLOG1 = CType(MyBase.Clone,NOZOLOG1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning False keeps the Tables and Relations collections out of designer
            ' serialization. The schema comes from InitClass instead.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' Reset clears the current tables before the IncludeSchema read, so the XML replaces
            ' the schema rather than adding to it. The rest mirrors the XML path of the
            ' serialization constructor.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ' ReadXml on a plain DataSet takes both the inline schema and the data. Merge then
                ' brings both into this typed instance.
                ds.ReadXml(reader)
                If (Not (ds.Tables("NOZOLOG")) Is Nothing) Then
                    MyBase.Tables.Add(New NOZOLOGDataTable(ds.Tables("NOZOLOG")))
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
                ' ExcludeSchema: data is read into the existing typed schema, and InitVars
                ' re-binds the fields afterwards.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' The schema is written to memory and read back as an XmlSchema object.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinding to 0 is required because the writer leaves the position at the end.
            ' Without it, the reader would start there and find no schema.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            ' Shorthand that rebinds both the table field and the table's column fields.
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Looks the table up by name. The result is Nothing when no such table exists. If a
            ' table with that name exists but is not a NOZOLOGDataTable, the cast fails.
            Me.tableNOZOLOG = CType(MyBase.Tables("NOZOLOG"),NOZOLOGDataTable)
            If (initTable = true) Then
                If (Not (Me.tableNOZOLOG) Is Nothing) Then
                    ' Column binding is skipped when the table is missing, so a dataset without
                    ' NOZOLOG still initializes.
                    Me.tableNOZOLOG.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' These fixed values define the schema identity. Namespace is also used by
            ' GetTypedDataSetSchema and GetTypedTableSchema.
            Me.DataSetName = "NOZOLOG1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/NOZOLOG1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' Only a freshly built dataset gets its table here. Deserialized datasets get theirs
            ' from the incoming schema instead.
            Me.tableNOZOLOG = New NOZOLOGDataTable()
            MyBase.Tables.Add(Me.tableNOZOLOG)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeNOZOLOG() As Boolean
            ' Keeps the NOZOLOG property out of designer serialization, like the Tables
            ' collection.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Only removals matter. Adds and refreshes are ignored. For example, after
            ' Tables.Remove("NOZOLOG") the next InitVars call sets tableNOZOLOG to Nothing.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' A throwaway instance supplies the full dataset schema, which is added to the set.
            ' The returned type is just a sequence of one any element in the dataset's namespace,
            ' deferring to that schema.
            Dim ds As NOZOLOG1 = New NOZOLOG1()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
        
        Public Delegate Sub NOZOLOGRowChangeEventHandler(ByVal sender As Object, ByVal e As NOZOLOGRowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class NOZOLOGDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' The three column fields are set directly by InitClass on a new table, and re-read by
            ''' name in InitVars after cloning or deserialization.
            ''' </summary>
            Private columnID As System.Data.DataColumn
            
            Private columnKOD_NOZOLOG As System.Data.DataColumn
            
            Private columnNAME_NOZOLOG As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "NOZOLOG"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source table
                ' differs from its dataset. Otherwise this table keeps inheriting them from the
                ' dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString text rather than by object reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base restores the columns and rows. InitVars then points the typed column
                ' fields at the restored columns.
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
            Public ReadOnly Property KOD_NOZOLOGColumn() As System.Data.DataColumn
                Get
                    Return Me.columnKOD_NOZOLOG
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NAME_NOZOLOGColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNAME_NOZOLOG
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same value as Rows.Count. It includes rows marked deleted but not yet
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As NOZOLOGRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row a NOZOLOGRow. An
                    ' index outside 0 to Count minus 1 fails in the Rows lookup.
                    Return CType(Me.Rows(index),NOZOLOGRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the OnRow overrides below, after the matching
            ''' base events.
            ''' </summary>
            Public Event NOZOLOGRowChanging As NOZOLOGRowChangeEventHandler
            
            Public Event NOZOLOGRowChanged As NOZOLOGRowChangeEventHandler
            
            Public Event NOZOLOGRowDeleting As NOZOLOGRowChangeEventHandler
            
            Public Event NOZOLOGRowDeleted As NOZOLOGRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddNOZOLOGRow(ByVal row As NOZOLOGRow)
                ' The row must come from this table's NewNOZOLOGRow and not already belong to a
                ' table.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddNOZOLOGRow(ByVal ID As Integer, ByVal KOD_NOZOLOG As String, ByVal NAME_NOZOLOG As String) As NOZOLOGRow
                Dim rowNOZOLOGRow As NOZOLOGRow = CType(Me.NewRow,NOZOLOGRow)
                ' The array order must match the column order set in InitClass: ID, KOD_NOZOLOG,
                ' NAME_NOZOLOG. A KOD_NOZOLOG longer than 1 character, or a NAME_NOZOLOG longer
                ' than 40, is rejected by the column's MaxLength.
                rowNOZOLOGRow.ItemArray = New Object() {ID, KOD_NOZOLOG, NAME_NOZOLOG}
                ' Adding the row raises the RowChanging and RowChanged events, which surface as
                ' NOZOLOGRowChanging and NOZOLOGRowChanged.
                Me.Rows.Add(rowNOZOLOGRow)
                Return rowNOZOLOGRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Enumerates the rows as Object, so For Each over the table itself yields DataRow
                ' values that can be cast to NOZOLOGRow.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base clone calls CreateInstance and copies the columns. InitVars then binds
                ' this clone's own column fields.
                Dim cln As NOZOLOGDataTable = CType(MyBase.Clone,NOZOLOGDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Lets base operations such as Clone produce the typed table class rather than a
                ' plain DataTable.
                Return New NOZOLOGDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Looks each column up by name. A column missing from a deserialized or merged
                ' schema leaves its field Nothing, and the matching row property then fails.
                Me.columnID = MyBase.Columns("ID")
                Me.columnKOD_NOZOLOG = MyBase.Columns("KOD_NOZOLOG")
                Me.columnNAME_NOZOLOG = MyBase.Columns("NAME_NOZOLOG")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                ' No primary key is defined, and the columns keep the default that allows DBNull.
                ' That is why each row property has a matching Is...Null and Set...Null pair.
                Me.columnID = New System.Data.DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnKOD_NOZOLOG = New System.Data.DataColumn("KOD_NOZOLOG", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_NOZOLOG)
                Me.columnNAME_NOZOLOG = New System.Data.DataColumn("NAME_NOZOLOG", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME_NOZOLOG)
                ' Length limits enforced on assignment: 1 character for KOD_NOZOLOG and 40 for
                ' NAME_NOZOLOG.
                Me.columnKOD_NOZOLOG.MaxLength = 1
                Me.columnNAME_NOZOLOG.MaxLength = 40
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewNOZOLOGRow() As NOZOLOGRow
                ' Same as NewRow but typed. The row is detached until it is added with
                ' AddNOZOLOGRow.
                Return CType(Me.NewRow,NOZOLOGRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Every row the table creates, including those made by NewRow, deserialization and
                ' Merge, comes through here, which makes the NOZOLOGRow casts valid.
                Return New NOZOLOGRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(NOZOLOGRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base event is raised first. The typed event is raised only when the hidden
                ' backing field shows at least one subscriber, and it wraps the same row and
                ' action.
                MyBase.OnRowChanged(e)
                If (Not (Me.NOZOLOGRowChangedEvent) Is Nothing) Then
                    RaiseEvent NOZOLOGRowChanged(Me, New NOZOLOGRowChangeEvent(CType(e.Row,NOZOLOGRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base event goes first, as in OnRowChanged. A handler that throws here stops
                ' the change from being applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.NOZOLOGRowChangingEvent) Is Nothing) Then
                    RaiseEvent NOZOLOGRowChanging(Me, New NOZOLOGRowChangeEvent(CType(e.Row,NOZOLOGRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' By the time this is raised, the row is marked Deleted, so a handler can still
                ' hold the row object but cannot read its current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.NOZOLOGRowDeletedEvent) Is Nothing) Then
                    RaiseEvent NOZOLOGRowDeleted(Me, New NOZOLOGRowChangeEvent(CType(e.Row,NOZOLOGRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before a deletion takes effect, after the base OnRowDeleting.
                MyBase.OnRowDeleting(e)
                If (Not (Me.NOZOLOGRowDeletingEvent) Is Nothing) Then
                    RaiseEvent NOZOLOGRowDeleting(Me, New NOZOLOGRowChangeEvent(CType(e.Row,NOZOLOGRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveNOZOLOGRow(ByVal row As NOZOLOGRow)
                ' Removes the row from the collection outright, rather than leaving it marked
                ' Deleted as row.Delete would.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As NOZOLOG1 = New NOZOLOG1()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is the value the schema object model uses to express an
                ' unbounded maxOccurs.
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
                attribute2.FixedValue = "NOZOLOGDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class NOZOLOGRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Set once in the constructor from the owning table. It gives every property access to
            ''' the typed column fields.
            ''' </summary>
            Private tableNOZOLOG As NOZOLOGDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast holds because only NOZOLOGDataTable.NewRowFromBuilder constructs these
                ' rows.
                Me.tableNOZOLOG = CType(Me.Table,NOZOLOGDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Integer
                Get
                    Try 
                        ' Reading a DBNull ID makes the Integer conversion throw
                        ' InvalidCastException. That is rethrown as StrongTypingException, so
                        ' callers should check IsIDNull first.
                        Return CType(Me(Me.tableNOZOLOG.IDColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ID' in table 'NOZOLOG' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assignment goes through the column's type and validation rules and raises
                    ' the table's change events.
                    Me(Me.tableNOZOLOG.IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_NOZOLOG() As String
                Get
                    Try 
                        ' A conversion failure is reported as StrongTypingException, with the cast
                        ' error kept as the inner exception. Check IsKOD_NOZOLOGNull before
                        ' reading when DBNull is possible.
                        Return CType(Me(Me.tableNOZOLOG.KOD_NOZOLOGColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'KOD_NOZOLOG' in table 'NOZOLOG' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A value longer than the column's MaxLength of 1 is rejected here.
                    Me(Me.tableNOZOLOG.KOD_NOZOLOGColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NAME_NOZOLOG() As String
                Get
                    Try 
                        ' Wrapped the same way as the other properties. Check IsNAME_NOZOLOGNull
                        ' first when the value may be DBNull.
                        Return CType(Me(Me.tableNOZOLOG.NAME_NOZOLOGColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'NAME_NOZOLOG' in table 'NOZOLOG' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A value longer than the column's MaxLength of 40 is rejected here.
                    Me(Me.tableNOZOLOG.NAME_NOZOLOGColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsIDNull() As Boolean
                ' Use this before reading ID, because the getter cannot return a DBNull value.
                Return Me.IsNull(Me.tableNOZOLOG.IDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIDNull()
                ' Storing DBNull is allowed because the column keeps the default AllowDBNull
                ' setting.
                Me(Me.tableNOZOLOG.IDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_NOZOLOGNull() As Boolean
                Return Me.IsNull(Me.tableNOZOLOG.KOD_NOZOLOGColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_NOZOLOGNull()
                Me(Me.tableNOZOLOG.KOD_NOZOLOGColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsNAME_NOZOLOGNull() As Boolean
                Return Me.IsNull(Me.tableNOZOLOG.NAME_NOZOLOGColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNAME_NOZOLOGNull()
                Me(Me.tableNOZOLOG.NAME_NOZOLOGColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class NOZOLOGRowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Holds the row and action captured when the table raised the event. Both are
            ''' read-only afterwards.
            ''' </summary>
            Private eventRow As NOZOLOGRow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As NOZOLOGRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As NOZOLOGRow
                Get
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

Namespace localhost6
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CallNOZOLOGCompletedEventHandler(ByVal sender As Object, ByVal e As CallNOZOLOGCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CallNOZOLOGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The first element holds the dataset returned by the call. It is read only through
        ''' Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Error, cancellation and user state go to the base class, which Result consults before
        ''' touching results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As NOZOLOG1
            Get
                ' Throws when the call ended in error or was cancelled, so the cast below is
                ' reached only for a successful call.
                Me.RaiseExceptionIfNecessary
                ' Casts the first result element to the typed dataset.
                Return CType(Me.results(0),NOZOLOG1)
            End Get
        End Property
    End Class
End Namespace
