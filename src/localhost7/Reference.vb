' Defines a typed DataSet with one table, REG_PERSONA, plus the event-args types for two
' asynchronous call completions. The table has four length-limited string columns and an
' auto-incrementing Long ID that is its primary key. A new instance builds its schema in code
' through InitClass. The deserialization constructor and ReadXmlSerializable instead rebuild the
' schema from XML and merge the data in, then call InitVars to rebind the cached table and column
' fields. Typed rows read every value through those cached column fields, so any path that
' replaces tables or columns must end in InitVars, and a collection-change handler re-runs it when
' a table or relation is removed.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost7
    
    ''' <summary>
    ''' The XmlSchemaProvider attribute makes XML serialization call GetTypedDataSetSchema for the
    ''' schema instead of inferring one from public members; the single table is reached through the
    ''' typed REG_PERSONA property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("REGPERS_FIOSS1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class REGPERS_FIOSS1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Cached reference to the REG_PERSONA entry of MyBase.Tables; assigned by InitClass and
        ''' InitVars, and Nothing whenever no table of that name is present.
        ''' </summary>
        Private tableREG_PERSONA As REG_PERSONADataTable
        
        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode; the IncludeSchema default
        ''' means serialized output carries the schema that the deserialization paths below read
        ''' back.
        ''' </summary>
        Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket InitClass so the table and its primary key constraint
            ' are added as one initialization step.
            Me.BeginInit
            Me.InitClass
            ' The handler is attached only after InitClass has added the table, so building the
            ' schema never fires SchemaChanged; one delegate listens to both tables and relations.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. Passing False to the base constructor stops it from
        ''' building a schema itself, so this constructor restores the schema either from binary
        ''' data or from the schema string stored in info.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            ' In binary form the base constructor has already restored the tables, so only the
            ' cached table field is rebound; InitVars(False) skips rebinding the table's column
            ' fields.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' In XML form the schema travels as a string under the key XmlSchema; the rows are
            ' loaded later by GetSerializationData.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema the schema is parsed into a plain DataSet first, so the
            ' REG_PERSONA table can be swapped for a typed REG_PERSONADataTable before its columns
            ' are merged in.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("REG_PERSONA")) Is Nothing) Then
                    ' The typed table made here copies only table-level settings and has no
                    ' columns yet; they arrive through the Merge below. If the schema has no
                    ' REG_PERSONA table, none is added and the cached field ends up Nothing.
                    MyBase.Tables.Add(New REG_PERSONADataTable(ds.Tables("REG_PERSONA")))
                End If
                ' Dataset-level settings are taken from the parsed schema so this instance reports
                ' the same name, prefix, namespace, locale, case sensitivity and constraint
                ' enforcement.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges False and MissingSchemaAction.Add copies the parsed
                ' columns, constraints and any other tables into this instance; InitVars then
                ' binds the table and column fields to the merged result.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Loads the row data stored in info; it runs after the schema is in place so the rows
            ' go into the tables just built.
            Me.GetSerializationData(info, context)
            ' Attaching the handler last keeps the table additions made during restore from firing
            ' SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property REG_PERSONA() As REG_PERSONADataTable
            Get
                ' Returns the cached field, so the result is Nothing after the table is removed or
                ' when a deserialized schema lacked it.
                Return Me.tableREG_PERSONA
            End Get
        End Property
        
        ''' <summary>
        ''' The override only stores the mode; the base serialization code reads it to decide
        ''' whether the schema is written along with the data.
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
        ''' Shadows the base collection only to hide it from designer serialization; it returns the
        ''' same underlying collection.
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
        
        ''' <summary>
        ''' Base-class hook for building a derived schema; it runs InitClass like the public
        ''' constructor, but does not wire the change handler.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            ' InitVars rebinds the clone's fields to the tables the clone itself holds.
            ' SchemaSerializationMode lives in a private field here, so it is copied by hand.
            Dim cln As REGPERS_FIOSS1 = CType(MyBase.Clone,REGPERS_FIOSS1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' False keeps designers from persisting the Tables collection, which InitClass recreates
        ''' anyway.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Same as ShouldSerializeTables, for the Relations collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' XML read entry point. In IncludeSchema mode, Reset discards the current schema and data,
        ''' and the incoming schema and rows go into a plain DataSet. The typed table is then
        ''' rebuilt from that DataSet the same way as in the deserialization constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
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
                Me.InitVars
            Else
                ' Otherwise the XML is read into the existing typed schema, and the fields are
                ' rebound afterwards in case the read changed the tables.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' The schema is written to a memory stream and parsed back as an XmlSchema object.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Rewinding is required: after writing, the position sits at the end and the reader
            ' would find no content.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableREG_PERSONA = CType(MyBase.Tables("REG_PERSONA"),REG_PERSONADataTable)
            If (initTable = true) Then
                If (Not (Me.tableREG_PERSONA) Is Nothing) Then
                    Me.tableREG_PERSONA.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "REGPERS_FIOSS1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/REGPERS_FIOSS1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableREG_PERSONA = New REG_PERSONADataTable()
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
            Dim ds As REGPERS_FIOSS1 = New REGPERS_FIOSS1()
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
        Public Delegate Sub REG_PERSONARowChangeEventHandler(ByVal sender As Object, ByVal e As REG_PERSONARowChangeEvent)
        
        ''' <summary>
        ''' Caches its five columns in fields and exposes rows as REG_PERSONARow through an indexer,
        ''' an enumerator, add, remove and find helpers, and typed change events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class REG_PERSONADataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields are assigned by InitClass when the table builds its own schema, and
            ''' reassigned by InitVars after cloning, merging or deserialization.
            ''' </summary>
            Private columnSS As System.Data.DataColumn
            
            Private columnFAM As System.Data.DataColumn
            
            Private columnIM As System.Data.DataColumn
            
            Private columnOT As System.Data.DataColumn
            
            Private columnID As System.Data.DataColumn
            
            ''' <summary>
            ''' Builds a complete table with its own columns and primary key constraint.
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
            ''' Copies only table-level settings from a schema-only table, never its columns; the
            ''' caller later supplies them through Merge. The source table must belong to a DataSet,
            ''' because its settings are compared with its parent's.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, locale (compared by culture name) and namespace are copied
                ' only when they differ from the parent DataSet, so values the source merely
                ' inherited are not pinned on the new table.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SSColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSS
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
            Public ReadOnly Property IDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked deleted but not yet accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes into Rows; an out-of-range index throws from the underlying collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As REG_PERSONARow
                Get
                    Return CType(Me.Rows(index),REG_PERSONARow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised by the On... overrides below after
            ''' the base handlers have run.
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
            Public Overloads Function AddREG_PERSONARow(ByVal SS As String, ByVal FAM As String, ByVal IM As String, ByVal OT As String) As REG_PERSONARow
                Dim rowREG_PERSONARow As REG_PERSONARow = CType(Me.NewRow,REG_PERSONARow)
                ' The order matches the column order set by InitClass. The fifth slot is Nothing,
                ' so ID is left to auto-increment; with the default seed and step, the first two
                ' rows added to an empty table get 0 and 1.
                Dim columnValuesArray() As Object = New Object() {SS, FAM, IM, OT, Nothing}
                rowREG_PERSONARow.ItemArray = columnValuesArray
                Me.Rows.Add(rowREG_PERSONARow)
                Return rowREG_PERSONARow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Long) As REG_PERSONARow
                ' Rows.Find works because Constraint1 is the primary key on ID; it returns Nothing
                ' when no row has that ID.
                Return CType(Me.Rows.Find(New Object() {ID}),REG_PERSONARow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Enumerates Rows, so For Each yields each row as an Object that callers cast to
                ' REG_PERSONARow.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' Base Clone copies the schema into a new instance made by CreateInstance;
                ' InitVars binds the copy's fields to its own columns, not this table's.
                Dim cln As REG_PERSONADataTable = CType(MyBase.Clone,REG_PERSONADataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Lets base operations such as Clone produce a REG_PERSONADataTable rather than a
                ' plain DataTable.
                Return New REG_PERSONADataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnSS = MyBase.Columns("SS")
                Me.columnFAM = MyBase.Columns("FAM")
                Me.columnIM = MyBase.Columns("IM")
                Me.columnOT = MyBase.Columns("OT")
                Me.columnID = MyBase.Columns("ID")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnSS = New System.Data.DataColumn("SS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSS)
                Me.columnFAM = New System.Data.DataColumn("FAM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFAM)
                Me.columnIM = New System.Data.DataColumn("IM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIM)
                Me.columnOT = New System.Data.DataColumn("OT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOT)
                Me.columnID = New System.Data.DataColumn("ID", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                ' The True argument makes this unique constraint the primary key, which FindByID
                ' depends on.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnID}, true))
                ' MaxLength is checked on assignment: a 15-character SS value or a 41-character
                ' FAM, IM or OT value is rejected with an exception, while 14 and 40 characters
                ' pass.
                Me.columnSS.MaxLength = 14
                Me.columnFAM.MaxLength = 40
                Me.columnIM.MaxLength = 40
                Me.columnOT.MaxLength = 40
                ' ID is generated, required and unique; ReadOnly stops it being changed once the
                ' row is in the table.
                Me.columnID.AutoIncrement = true
                Me.columnID.AllowDBNull = false
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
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
                If (Not (Me.REG_PERSONARowChangedEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowChanged(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.REG_PERSONARowChangingEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowChanging(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.REG_PERSONARowDeletedEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowDeleted(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.REG_PERSONARowDeletingEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowDeleting(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveREG_PERSONARow(ByVal row As REG_PERSONARow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As REGPERS_FIOSS1 = New REGPERS_FIOSS1()
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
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
                attribute2.FixedValue = "REG_PERSONADataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        ''' <summary>
        ''' Each property reads or writes through the column cached on the owning table.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONARow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Owning table, captured once when the builder creates the row.
            ''' </summary>
            Private tableREG_PERSONA As REG_PERSONADataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableREG_PERSONA = CType(Me.Table,REG_PERSONADataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SS() As String
                Get
                    ' A DBNull value makes the String cast throw InvalidCastException, which is
                    ' rethrown as StrongTypingException; call IsSSNull first when the column may
                    ' be empty.
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.SSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.SSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FAM() As String
                Get
                    ' Same DBNull handling as SS; check IsFAMNull before reading.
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
                    ' Same DBNull handling as SS; check IsIMNull before reading.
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
                    ' Same DBNull handling as SS; check IsOTNull before reading.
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
            Public Property ID() As Long
                Get
                    ' No DBNull handling is needed here because the ID column disallows nulls and
                    ' auto-increments.
                    Return CType(Me(Me.tableREG_PERSONA.IDColumn),Long)
                End Get
                Set
                    Me(Me.tableREG_PERSONA.IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSSNull() As Boolean
                ' Null checks and setters exist only for the four string columns; ID has none
                ' because it cannot hold DBNull.
                Return Me.IsNull(Me.tableREG_PERSONA.SSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSSNull()
                ' Stores DBNull.Value, which IsSSNull then reports as True and which makes the SS
                ' getter throw.
                Me(Me.tableREG_PERSONA.SSColumn) = System.Convert.DBNull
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
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONARowChangeEvent
            Inherits System.EventArgs
            
            ''' <summary>
            ''' Row and action are captured when the event is raised and exposed read-only.
            ''' </summary>
            Private eventRow As REG_PERSONARow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As REG_PERSONARow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As REG_PERSONARow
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

Namespace localhost7
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub REGPERSONA_GETCompletedEventHandler(ByVal sender As Object, ByVal e As REGPERSONA_GETCompletedEventArgs)
    
    ''' <summary>
    ''' Completion arguments for the asynchronous REGPERSONA_GET call; the Friend constructor
    ''' receives the raw results array along with the error, cancel flag and user state.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class REGPERSONA_GETCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the completed call; only element 0 is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As REGPERSONA1
            Get
                ' RaiseExceptionIfNecessary throws if the call failed or was cancelled, so a value
                ' is returned only after a successful completion, cast from element 0.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),REGPERSONA1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub REGPERSONA_MOCompletedEventHandler(ByVal sender As Object, ByVal e As REGPERSONA_MOCompletedEventArgs)
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class REGPERSONA_MOCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the completed REGPERSONA_MO call; only element 0 is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As REGPERSONA_MO1
            Get
                ' Same guard as the GET variant: a failed or cancelled call throws here before
                ' element 0 is cast.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),REGPERSONA_MO1)
            End Get
        End Property
    End Class
    
End Namespace
